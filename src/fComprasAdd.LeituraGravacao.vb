' Imports a received electronic invoice XML into the purchase-entry form and then records the
' purchase in the database. Processa_Xml validates and reads the XML, matches each item to a
' registered product, and fills grdProdutos and grdVencimentos before totals are recalculated. It
' also uploads the file to a web service. Grava_Registro runs Confere_Dados (which calls
' Procura_NF_Ja_Gravada) and then writes the supplier if new, the invoice header, the items with
' stock movements, product prices, payables and supplier product-code links. All database work
' goes through the shared vlADOCom, whose FindRow, UpdateRow, GetRowID and vIDNew must be used in
' that order for each row.
Partial Public Class fComprasAdd

    Private Sub Processa_Xml(ByVal varArquivoXml As String)
        Dim vProdutoCod As String, vProdutoxCod As String, varProdutoXml As String
        Dim strMsg As String = ""

        ' The form is reset before validation, so an invalid file still leaves the screen empty
        ' rather than showing data from a previous import.
        Call Limpa_Tela()

        ' A rejected file stops the import here, before varNfe is replaced or any grid is touched.
        If cXML.Confere_DFe(varArquivoXml, strMsg) = False Then
            mPNAlert.ShowAlert("Arquivo xml inválido.", mPNAlert.PNAlertType.Warning)
            Exit Sub
        End If

        ' The Next button stays disabled until the whole import, including the upload, has
        ' finished.
        btnProximoInicio.Enabled = False
        lblXml.Text = varArquivoXml

        Application.DoEvents()
        varNfe = New NFe_VeltaTia
        ' varNfe is a form-level field that Grava_Registro later reads for the supplier data, so
        ' it must hold the last imported document.
        varNfe.LeiaXML(varArquivoXml)

        txtNotaFiscal.Text = varNfe.NFeIDE.NumeroNFe

        txtCPF.Text = varNfe.NFeEmitente.CNPJ
        ' Procura_ClienteCNPJ looks up the issuer by the CNPJ just placed in txtCPF and sets
        ' LblNovo. "Novo" means no registered supplier matched, so the name shown comes from the
        ' XML.
        Call Procura_ClienteCNPJ()

        If LblNovo.Text = "Novo" Then
            lblFornecedor.Text = varNfe.NFeEmitente.Nome & " - (" & varNfe.NFeEmitente.NomeFantasia & ")"
        End If

        lblChaveXml.Text = varNfe.NFeIDE.ChaveDocumento

        lblTotalInicio.Text = varNfe.NFeTotalizador.ValorTotalNota
        dtpEmissao.Value = CDate(varNfe.NFeIDE.DataHoraEmissao)
        ' Receipt date cannot be set earlier than the emission date.
        dtpRecebimento.MinDate = dtpEmissao.Value

        lblStatus.Text = varNfe.NFeIDE.ChaveDocumento

        lblStatus.Text = varNfe.NFeIDE.NumeroNFe & "  -  " & varArquivoXml

        Application.DoEvents()
        lblUF.Text = varNfe.NFeEmitente.UF

        Dim i As Integer
        ' Each XML item becomes grid row i. Later lines address the row by the same index i, so
        ' rows must be added in this loop and in this order.
        For i = 0 To varNfe.NFeProdutos.Count - 1
            lblStatus.Text = varNfe.NFeProdutos(i).Descricao
            Application.DoEvents()

            Dim _XmlDescricao As String = ""
            Dim _XmlCodigoBarras As String = ""

            _XmlDescricao = varNfe.NFeProdutos(i).Descricao

            vProdutoxCod = varNfe.NFeProdutos(i).CodigoProduto
            ' The supplier's own product code is translated to the internal product code through
            ' the supplier-product link table that Grava_Registro fills at the end.
            vProdutoCod = Procura_Prod_Forn(vProdutoxCod)

            'Para que a linha não fique com fundo vermelho na exibição
            'se o produto não estiver cadastrado
            grdProdutos.Rows.Add()
            ' Under Mono a grid on a tab not yet shown gets no current cell from Rows.Add.
            If IsNothing(grdProdutos.CurrentRow) Then grdProdutos.CurrentCell = grdProdutos.Rows(0).Cells(1)
            ' Moves the selection one row up from the current row whenever that row is not the
            ' first.
            If grdProdutos.CurrentRow.Index <> 0 Then grdProdutos.CurrentCell = grdProdutos.Rows(grdProdutos.CurrentRow.Index - 1).Cells(1)
            '---------------------------------------

            _XmlCodigoBarras = varNfe.NFeProdutos(i).CodigoBarras
            'Salva o Código do Fornecedor, vamos fazer uma 
            'triagem primeiro, conferindo e trocando se necessário para código de barras.
            grdProdutos.Rows.Item(i).Cells("colbCodigoProduto").Value = vProdutoCod
            ' Procura_Produto fills row i from the product register. An empty colbDescricao
            ' afterwards means no product matched the code.
            Procura_Produto(vProdutoCod, i)

            grdProdutos.Rows.Item(i).Cells("colbDescricaoXml").Value = _XmlDescricao
            grdProdutos.Rows.Item(i).Cells("colbCodigoFornecedor").Value = vProdutoxCod

            grdProdutos.Refresh()

            ' If the code found no product, the XML barcode is tried as a second lookup key.
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue = "" Then

                If _XmlCodigoBarras <> "" Then
                    grdProdutos.Rows.Item(i).Cells("colbCodigoProduto").Value = Procura_CodigoBarras(_XmlCodigoBarras)
                    vProdutoCod = grdProdutos.Rows.Item(i).Cells("colbCodigoProduto").FormattedValue
                    Procura_Produto(vProdutoCod, i)
                End If

                ' If both lookups fail, the XML description is shown in firebrick italics to mark
                ' the item as unregistered. A row with a description is still saved by
                ' Grava_Registro, using whatever code is in colbCodigoProduto.
                If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue = "" Then
                    grdProdutos.Rows.Item(i).Cells("colbDescricao").Value = _XmlDescricao
                    grdProdutos.Rows.Item(i).Cells("colbDescricao").Style.ForeColor = Color.Firebrick
                    grdProdutos.Rows.Item(i).Cells("colbDescricao").Style.Font = New Font("Segoe UI", 10.0!, FontStyle.Italic)
                Else
                    grdProdutos.Rows.Item(i).Cells("colbDescricaoProd").Value = grdProdutos.Rows.Item(i).Cells("colbDescricao").Value
                End If
            Else
                grdProdutos.Rows.Item(i).Cells("colbDescricaoProd").Value = grdProdutos.Rows.Item(i).Cells("colbDescricao").Value
                If _XmlCodigoBarras <> "" Then
                    varProdutoXml = Procura_CodigoBarras(_XmlCodigoBarras)
                    ' The XML barcode replaces the registered one only when the registered barcode
                    ' is non-empty and differs from it. It is then highlighted so the user sees
                    ' the change.
                    If _XmlCodigoBarras <> grdProdutos.Rows.Item(i).Cells("colbCodigoBarras").FormattedValue And grdProdutos.Rows(i).Cells("colbCodigoBarras").FormattedValue <> "" Then
                        grdProdutos.Rows.Item(i).Cells("colbCodigoBarras").Value = _XmlCodigoBarras
                        grdProdutos.Rows.Item(i).Cells("colbCodigoBarras").Style.ForeColor = Color.Firebrick
                        grdProdutos.Rows.Item(i).Cells("colbCodigoBarras").Style.Font = New Font("Segoe UI", 10.0!, FontStyle.Italic)
                    End If
                End If
            End If

            ' When no barcode came from the register, the XML barcode is used as is, even if it is
            ' empty.
            If grdProdutos.Rows(i).Cells("colbCodigoBarras").FormattedValue = "" Then grdProdutos.Rows.Item(i).Cells("colbCodigoBarras").Value = varNfe.NFeProdutos(i).CodigoBarras

            grdProdutos.Rows.Item(i).Cells("colbCFOP").Value = varNfe.NFeProdutos(i).CFOP
            grdProdutos.Rows.Item(i).Cells("colbNCM_XML").Value = varNfe.NFeProdutos(i).NCM
            grdProdutos.Rows.Item(i).Cells("colbQuantidade").Value = varNfe.NFeProdutos(i).Quantidade
            grdProdutos.Rows.Item(i).Cells("colbUnidade").Value = varNfe.NFeProdutos(i).Unidade
            grdProdutos.Rows.Item(i).Cells("colbValorUnitario").Value = varNfe.NFeProdutos(i).ValorUnitario
            grdProdutos.Rows.Item(i).Cells("colbSubtotal").Value = varNfe.NFeProdutos(i).ValorTotal
            ' Subtotal is net of discount when the discount is numeric, e.g. ValorTotal 100 and
            ' Desconto 5 give 95. Otherwise the gross ValorTotal set above stays.
            If IsNumeric(varNfe.NFeProdutos(i).Desconto) Then
                grdProdutos.Rows.Item(i).Cells("colbDesconto").Value = varNfe.NFeProdutos(i).Desconto
                grdProdutos.Rows.Item(i).Cells("colbSubtotal").Value = varNfe.NFeProdutos(i).ValorTotal - varNfe.NFeProdutos(i).Desconto
            End If
            grdProdutos.Rows.Item(i).Cells("colbDespesa").Value = varNfe.NFeProdutos(i).OutrasDespesas

            If IsNumeric(varNfe.NFeProdutos(i).Frete) Then grdProdutos.Rows.Item(i).Cells("colbFrete").Value = varNfe.NFeProdutos(i).Frete

            'Coloquei 1 para não conversão, por enquanto.
            grdProdutos.Rows.Item(i).Cells("colbQtdEmb").Value = "1"
            ' With the pack quantity fixed at 1, the total quantity equals the invoiced quantity,
            ' e.g. 12 * 1 = 12.
            grdProdutos.Rows.Item(i).Cells("colbQtdTotal").Value = grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue * 1

            grdProdutos.Rows.Item(i).Cells("colbCST_ICMS").Value = varNfe.NFeProdutos(i).CST
            grdProdutos.Rows.Item(i).Cells("colbCSTICMSDesc").Value = ""

            grdProdutos.Rows.Item(i).Cells("colbPercIPI").Value = varNfe.NFeProdutos(i).AliqIPI
            grdProdutos.Rows.Item(i).Cells("colbValorIPI").Value = varNfe.NFeProdutos(i).ValorIPI

            grdProdutos.Rows.Item(i).Cells("colbCST_PIS").Value = varNfe.NFeProdutos(i).CSTPIS
            grdProdutos.Rows.Item(i).Cells("colbValorICMSST").Value = varNfe.NFeProdutos(i).ICMS_ST_ValorICMS

            ' The normal ICMS rate is copied only when the CST ends in "00". Other tax situations
            ' leave the cell empty.
            If cFormat.Rigth(varNfe.NFeProdutos(i).CST, 2) = "00" Then
                grdProdutos.Rows.Item(i).Cells("colbPercICMSNormal").Value = varNfe.NFeProdutos(i).ICMS_Normal_Perc
            End If

            ' Called once per item after the row is filled, so it can work on the row just
            ' completed.
            Call Procura_DescPIS()

        Next
        ' A trailing empty row is appended. Grava_Registro skips it because its description is
        ' empty.
        grdProdutos.Rows.Add()

        ' Installments are rebuilt from the XML only, so any manually entered ones are discarded.
        grdVencimentos.Rows.Clear()

        Dim i_Mov As Integer

        For i_Mov = 0 To varNfe.NFeDuplicatas.Count - 1
            lblStatus.Text = varNfe.NFeDuplicatas(i_Mov).ToString
            Application.DoEvents()

            Dim vlCodigo_Mov As String = ""
            Dim vlDataVenc_Mov As String = ""
            Dim vlValor_Mov As String = ""

            ' The document number combines invoice number and installment number, e.g. invoice 123
            ' and installment 001 give "NFe.123/001".
            vlCodigo_Mov = "NFe." & varNfe.NFeIDE.NumeroNFe & "/" & varNfe.NFeDuplicatas(i_Mov).NumeroDupli
            vlDataVenc_Mov = varNfe.NFeDuplicatas(i_Mov).DataVenc
            vlValor_Mov = varNfe.NFeDuplicatas(i_Mov).ValorDupli

            grdVencimentos.Rows.Add(vlCodigo_Mov, vlDataVenc_Mov, vlValor_Mov)

        Next

        ' Totals are recalculated only after both grids are filled.
        Call Calcula_Total(True)

        ' Any exception from the upload is caught and ignored, so the import still completes and
        ' the buttons below are re-enabled.
        Try
            Call Meuxml_EnviaXML(varArquivoXml)
        Catch ex As Exception

        End Try
        lblStatus.Text = ""
        btnProximoInicio.Enabled = True
        btnDesfazer.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns True only when a purchase with the same supplier code and invoice number already
    ''' exists in fiscalc. Missing supplier or invoice number returns False without querying.
    ''' </summary>
    Private Function Procura_NF_Ja_Gravada() As Boolean
        Dim vRow As DataRow
        Procura_NF_Ja_Gravada = False
        If lblFornecedor.Text = "" Then
            Exit Function
        End If

        If txtNotaFiscal.Text = "" Then
            Exit Function
        End If

        ' Single quotes are doubled so the typed values stay inside the filter literals.
        vRow = vlADOCom.FindRow("fiscalc", "TipoOperacao = 'Compra' and CodigoParticipante = '" & Replace(txtCodigoFornec.Text, "'", "''") & "' and NumeroNFe = '" & Replace(txtNotaFiscal.Text, "'", "''") & "' ;")
        ' vIDNew false means FindRow located an existing row, which is treated as a duplicate
        ' invoice.
        If Not vlADOCom.vIDNew Then
            Procura_NF_Ja_Gravada = True
            lblStatus.Text = "Esta nota fiscal já foi gravada anteriormente."
            mPNAlert.ShowAlert("Esta nota fiscal já foi gravada.", mPNAlert.PNAlertType.Warning)
            Exit Function
        End If

    End Function

    ''' <summary>
    ''' Sends the raw XML file, Base64-encoded inside a JSON body, by POST and shows the service's
    ''' reply in the status label. Errors are not handled here, so Processa_Xml wraps the call.
    ''' </summary>
    Public Sub Meuxml_EnviaXML(ByVal varArquivoXML As String)
        lblStatus.Text = "Comunicando xmlrecebimento.example..."
        Application.DoEvents()

        Dim xmlAbertoPDF = System.IO.File.ReadAllBytes(varArquivoXML)
        Dim xmlPDFBase64 As String = Convert.ToBase64String(xmlAbertoPDF)

        Dim chamadaWSAPI As New mWebRequest.cConsomeWSAPI
        Dim varRetorno As String

        chamadaWSAPI.URLWSDL = "http://xmlrecebimento.example/RecebeXML"

        chamadaWSAPI.AddJSon("Senha", "<SENHA_DO_SERVICO>")
        chamadaWSAPI.AddJSon("ArquivoXML", xmlPDFBase64)
        chamadaWSAPI.AddJSon("GravarDFe", "1")
        chamadaWSAPI.AddJSon("Origem", "PI2")

        ' The body must be built after all AddJSon calls, since GetJSonStr serializes only the
        ' fields added so far.
        chamadaWSAPI.ConteudoBody = chamadaWSAPI.GetJSonStr

        varRetorno = chamadaWSAPI.SendRequestPOST("application/json", 10000)
        lblStatus.Text = "xmlrecebimento.example : " & varRetorno

    End Sub

    Private Sub Carrega_CboPagamento()

    End Sub

    ''' <summary>
    ''' Returns True only if every check passes. Each failure alerts the user and returns False, and
    ''' the duplicate check runs last so it queries only when the form is otherwise complete.
    ''' </summary>
    Private Function Confere_Dados() As Boolean
        Dim varFormaPgto As String

        Confere_Dados = False

        'Fornecedor deve estar preenchido.
        If lblFornecedor.Text = "" Then
            mPNAlert.ShowAlert("Selecione o fornecedor.", mPNAlert.PNAlertType.Error)
            Exit Function
        End If

        ' A payment form is required only when grdVencimentos has more than one row.
        If grdVencimentos.Rows.Count > 1 Then
            varFormaPgto = cCombobox.GetTexto(cboFormaPgto)

            If varFormaPgto = "" Then
                mPNAlert.ShowAlert("Selecione a forma de pagamento.", mPNAlert.PNAlertType.Warning)
                cboFormaPgto.Select()
                Exit Function
            End If

        End If

        If Procura_NF_Ja_Gravada() Then
            Exit Function
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns False without writing anything when Confere_Dados fails. Otherwise it writes in a
    ''' fixed order, because later steps use the ids and codes produced by earlier ones.
    ''' </summary>
    Private Function Grava_Registro() As Boolean
        Dim varRow As DataRow, rowID As Integer, rowItemID As Integer
        Dim xQuantidadePromocao As Double
        Dim vProdutoxCod As String
        Dim i As Integer

        If Confere_Dados() = False Then Exit Function

        ' For an unregistered supplier, a clients row is created from the XML issuer data before
        ' the invoice, because the invoice header stores the supplier code.
        If LblNovo.Text = "Novo" Then
            varRow = vlADOCom.FindRow("clientes", "Id = 'New'")
            varRow.Item("Ativo") = 1
            varRow.Item("Nome") = varNfe.NFeEmitente.Nome
            varRow.Item("NomeFantasia") = varNfe.NFeEmitente.NomeFantasia
            varRow.Item("Numero") = varNfe.NFeEmitente.End_Numero
            varRow.Item("Complemento") = varNfe.NFeEmitente.End_Complemento
            varRow.Item("Bairro") = varNfe.NFeEmitente.End_Bairro
            varRow.Item("Municipio") = varNfe.NFeEmitente.Municipio
            varRow.Item("UF") = varNfe.NFeEmitente.UF
            varRow.Item("CEP") = varNfe.NFeEmitente.CEP
            varRow.Item("CPF") = varNfe.NFeEmitente.CNPJ
            varRow.Item("InscricaoMunicipal") = varNfe.NFeEmitente.InscricaoMunicipal
            varRow.Item("InscricaoEstadual") = varNfe.NFeEmitente.InscricaoEstadual
            varRow.Item("Telefone") = varNfe.NFeEmitente.Telefone
            varRow.Item("E_mail") = varNfe.NFeEmitente.E_mail
            vlADOCom.UpdateRow()

            vlADOCom.SetCodigo("Codigo", "000000")
            ' The new supplier's code is taken from the id of the row just saved and written to
            ' txtCodigoFornec, which all later steps use as the participant code.
            txtCodigoFornec.Text = cFormat.Digito6(vlADOCom.GetRowID)
        End If

        varRow = vlADOCom.FindRow("fiscalc", "Id = 'New'")
        ' Header fields are filled only when FindRow reports a new row. UpdateRow and GetRowID
        ' still run, giving rowID for the items and payables.
        If vlADOCom.vIDNew Then
            varRow.Item("CodigoLoja") = vLoja
            varRow.Item("Emitente") = "0"
            varRow.Item("TipoES") = "E"
            varRow.Item("TipoOperacao") = cCombobox.GetValue(cboEntrada)
            varRow.Item("CodigoOperacao") = ""
            varRow.Item("ParticipaDRE") = "0"
            varRow.Item("SituacaoNF") = "0"
            varRow.Item("CodigoParticipante") = txtCodigoFornec.Text
            varRow.Item("NomeParticipante") = lblFornecedor.Text
            varRow.Item("DataEmissao") = dtpEmissao.Value
            varRow.Item("DataEntrada") = dtpRecebimento.Value
            varRow.Item("NumeroNFe") = txtNotaFiscal.Text
            varRow.Item("ChaveNFe") = lblChaveXml.Text

            varRow.Item("BaseCalculoICMS") = lblBaseICMS.Text
            varRow.Item("ValorICMS") = lblTotICMS.Text
            varRow.Item("BaseCalculoST") = lblBaseST.Text
            varRow.Item("ValorST") = lblTotST.Text

            varRow.Item("ValorProdutos") = lblTotalProdutos.Text
            varRow.Item("FreteCC") = "0" 'Frete por conta de terceiro
            varRow.Item("ValorFrete") = lblFrete.Text
            varRow.Item("ValorSeguro") = "0"
            varRow.Item("DespesaCC") = "1" 'Despesa por conta de terceiro
            varRow.Item("ValorDespesas") = lblDespesas.Text
            varRow.Item("ValorDespesasCC") = "0"
            varRow.Item("ValorIPI") = lblTotIPI.Text
            varRow.Item("ValorDesconto") = lblDescontos.Text
            varRow.Item("TotalNotaFiscal") = lblTotalFinal.Text
            varRow.Item("ValorPIS") = lblPIS.Text
            varRow.Item("ValorCofins") = lblCofins.Text
        End If

        vlADOCom.UpdateRow()
        rowID = vlADOCom.GetRowID

        ' Rows without a description are skipped, including the trailing empty row. Item numbers
        ' follow the grid index, so a skipped row leaves a gap in the numbering.
        For i = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString = "" Then Continue For

            varRow = vlADOCom.FindRow("fiscali", "Id = 'New'")
            varRow.Item("Id_Referencia") = "NFC-" & rowID
            varRow.Item("Item") = i + 1
            varRow.Item("TipoES") = "E"
            varRow.Item("MovimentaEstoque") = "1"

            varRow.Item("CodigoProduto") = grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue.ToString

            varRow.Item("CodigoBarras") = grdProdutos.Rows(i).Cells("colbCodigoBarras").FormattedValue.ToString
            varRow.Item("Descricao") = grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString
            ' grdTributacao and grdPrecoVenda are read with the same index i, so they must have
            ' their rows in the same order as grdProdutos.
            varRow.Item("NCM_Fornecedor") = grdTributacao.Rows(i).Cells("coltNCM_XML").FormattedValue.ToString
            varRow.Item("GrupoFiscal") = ""
            varRow.Item("CFOP") = grdTributacao.Rows(i).Cells("coltCFOP").FormattedValue.ToString

            varRow.Item("Quantidade") = grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString
            varRow.Item("Unidade") = grdProdutos.Rows(i).Cells("colbUnidade").FormattedValue.ToString
            varRow.Item("QuantidadeEmbalagem") = grdProdutos.Rows(i).Cells("colbQtdEmb").FormattedValue.ToString
            ' The quantity used for stock is invoiced quantity times pack quantity, e.g. 10 * 6 =
            ' 60.
            xQuantidadePromocao = varRow.Item("Quantidade") * varRow.Item("QuantidadeEmbalagem")

            varRow.Item("ValorUnitario") = grdTributacao.Rows(i).Cells("coltValorUnitario").FormattedValue.ToString

            If IsNumeric(grdTributacao.Rows(i).Cells("coltpDespesaCC").FormattedValue.ToString) Then varRow.Item("DespesasCC") = grdTributacao.Rows(i).Cells("coltpDespesaCC").FormattedValue.ToString
            varRow.Item("CustoNotaFiscal") = grdPrecoVenda.Rows(i).Cells("colfCustoTotal").FormattedValue.ToString
            varRow.Item("Subtotal") = grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue.ToString

            If grdPrecoVenda.Rows(i).Cells("colfPrecoGravar").FormattedValue.ToString <> "" Then
                varRow.Item("PGravar") = grdPrecoVenda.Rows(i).Cells("colfPrecoGravar").FormattedValue.ToString
            End If
            If IsNumeric(grdPrecoVenda.Rows(i).Cells("colfSugestao").FormattedValue.ToString) Then varRow.Item("Sugestao") = grdPrecoVenda.Rows(i).Cells("colfSugestao").FormattedValue.ToString

            varRow.Item("CST_ICMS") = grdTributacao.Rows(i).Cells("coltCST_ICMSXml").FormattedValue.ToString
            If IsNumeric(grdTributacao.Rows(i).Cells("coltBaseICMSNormal").FormattedValue) Then
                varRow.Item("Base_ICMS_Normal") = grdTributacao.Rows(i).Cells("coltBaseICMSNormal").FormattedValue.ToString

                If IsNumeric(grdTributacao.Rows(i).Cells("coltPercICMSNormal").FormattedValue) Then varRow.Item("PICMS_Normal") = grdTributacao.Rows(i).Cells("coltPercICMSNormal").FormattedValue.ToString
                If IsNumeric(grdTributacao.Rows(i).Cells("coltValorICMSNormal").FormattedValue) Then varRow.Item("ICMS_Normal") = grdTributacao.Rows(i).Cells("coltValorICMSNormal").FormattedValue.ToString

            End If

            If IsNumeric(grdTributacao.Rows(i).Cells("coltBaseICMSST").FormattedValue) Then
                varRow.Item("Base_ICMS_ST") = grdTributacao.Rows(i).Cells("coltBaseICMSST").FormattedValue.ToString
                varRow.Item("PICMS_ST") = grdTributacao.Rows(i).Cells("coltPercICMSST").FormattedValue.ToString
                varRow.Item("ICMS_ST") = grdTributacao.Rows(i).Cells("coltValorICMSST").FormattedValue.ToString
            End If

            varRow.Item("CST_PIS") = grdTributacao.Rows(i).Cells("coltCST_PIS").FormattedValue.ToString

            If IsNumeric(grdTributacao.Rows(i).Cells("coltValorPIS").FormattedValue) Then varRow.Item("ValorPIS") = grdTributacao.Rows(i).Cells("coltValorPIS").FormattedValue.ToString
            If IsNumeric(grdTributacao.Rows(i).Cells("coltValorCofins").FormattedValue) Then varRow.Item("ValorCofins") = grdTributacao.Rows(i).Cells("coltValorCofins").FormattedValue.ToString

            If IsNumeric(grdTributacao.Rows(i).Cells("coltPercIPI").FormattedValue) Then
                varRow.Item("PIPI") = grdTributacao.Rows(i).Cells("coltPercIPI").FormattedValue.ToString
                varRow.Item("ValorIPI") = grdTributacao.Rows(i).Cells("coltValorIPI").FormattedValue.ToString
            End If

            vlADOCom.UpdateRow()
            ' The item's own row id is needed for the "NFI-" reference of the stock movement
            ' below.
            rowItemID = vlADOCom.GetRowID()

            ' Stock is moved in with the invoice cost when CustoNotaFiscal is numeric, otherwise
            ' with the unit value.
            cBDEstoque.Produtos_MovEstoque(vlADOCom, "NFI-" & rowItemID, dtpRecebimento.Value, vLoja, varRow.Item("CodigoProduto"), xQuantidadePromocao, "E", cCombobox.GetValue(cboEntrada), "", If(IsNumeric(varRow.Item("CustoNotaFiscal")), varRow.Item("CustoNotaFiscal"), varRow.Item("ValorUnitario")))

        Next

        'Produto Loja
        For i = 0 To grdPrecoVenda.Rows.Count - 1
            ' Prices are updated only for registered items that have a price to record. Margin and
            ' NCM are overwritten only when their check boxes are ticked.
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString = "" Then Continue For
            If grdPrecoVenda.Rows(i).Cells("colfPrecoGravar").FormattedValue.ToString = "" Then Continue For

            ' Looks up the product by the internal code in the grid, with single quotes doubled as
            ' in the other filters.
            varRow = vlADOCom.FindRow("produtos", "CodigoProduto = '" & Replace(grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue.ToString, "'", "''") & "'")

            If chkMargem.Checked And IsNumeric(grdPrecoVenda.Rows(i).Cells("colfMargem").FormattedValue.ToString) Then varRow.Item("Margem") = grdPrecoVenda.Rows(i).Cells("colfMargem").FormattedValue.ToString
            If chkNCM.Checked Then varRow.Item("NCM_SH") = cFormat.NCM(grdTributacao.Rows(i).Cells("coltNCM_XML").FormattedValue)

            varRow.Item("PrecoVenda") = grdPrecoVenda.Rows(i).Cells("colfPrecoGravar").FormattedValue.ToString
            varRow.Item("MCusto_NotaFiscalGeral") = grdPrecoVenda.Rows(i).Cells("colfCustoMedio").FormattedValue
            varRow.Item("UCusto_NotaFiscalGeral") = grdPrecoVenda.Rows(i).Cells("colfCustoTotal").FormattedValue
            vlADOCom.UpdateRow()
        Next

        'Vencimentos..
        If grdVencimentos.Rows.Count <> 0 And lblFornecedor.Text <> "" Then
            For i = 0 To grdVencimentos.Rows.Count - 1

                Dim conta As New cContasRP.Conta
                conta.CodigoLoja = mVariaveisG.vgEmpresaCodigo
                conta.Id_Referencia = "OFC-" & rowID

                conta.CodigoParticipante = txtCodigoFornec.Text
                conta.TipoCobranca = cCombobox.GetValue(cboFormaPgto)
                conta.TipoRP = "P"
                conta.Situacao = "00"
                conta.NumeroDocumento = grdVencimentos.Rows(i).Cells("colrBoleto").FormattedValue.ToString
                ' CDate and CDbl raise an exception on a non-date or non-numeric cell. That ends
                ' the save after the earlier rows were already written.
                conta.Vencimento = CDate(grdVencimentos.Rows(i).Cells("colrVencimento").FormattedValue.ToString)
                conta.ValorParcela = CDbl(grdVencimentos.Rows(i).Cells("colrValor").FormattedValue.ToString)
                conta.Parcela = i + 1
                conta.TotalParcelas = grdVencimentos.Rows.Count
                conta.ContaOrigem = txtNotaFiscal.Text

                ' Chart-of-accounts and cost-center codes are set only when their description
                ' labels show that a valid code was chosen.
                If lblPlanoContas.Text <> "" Then conta.CPlanoContas = txtPlanoContas.Text
                If lblCentroCusto.Text <> "" Then conta.CCentroCusto = txtCentroCusto.Text

                cContasRP.Grava_Conta(conta, vlADOCom)
            Next
        End If

        For i = 0 To grdProdutos.Rows.Count - 1

            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString = "" Then Continue For

            ' The link key is the supplier's product code, or the internal code when none came
            ' from the XML. Processa_Xml uses these links to match items on the next import from
            ' this supplier.
            If grdProdutos.Rows(i).Cells("colbCodigoFornecedor").FormattedValue.ToString <> "" Then
                vProdutoxCod = grdProdutos.Rows(i).Cells("colbCodigoFornecedor").FormattedValue.ToString
            Else
                vProdutoxCod = grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue.ToString
            End If

            ' Looks up the link by supplier code and supplier product code, with single quotes
            ' doubled. Its fields are then set and saved, so a later import of the same code from
            ' this supplier maps to the internal code stored here.
            varRow = vlADOCom.FindRow("produtos_fornecedores", "CodigoFornecedor = '" & Replace(txtCodigoFornec.Text, "'", "''") & "' And CodigoProdutoFornecedor = '" & Replace(vProdutoxCod, "'", "''") & "'")
            varRow.Item("CNPJ_Fornecedor") = cFormat.Format_CPFCNPJ(txtCPF.Text, False)
            varRow.Item("CodigoFornecedor") = txtCodigoFornec.Text
            varRow.Item("CodigoProdutoFornecedor") = vProdutoxCod
            varRow.Item("CodigoProduto") = grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue.ToString
            vlADOCom.UpdateRow()
        Next

        Grava_Registro = True

    End Function

End Class
