' Builds an electronic invoice object from this form's fields and grids, transmits it and reacts
' to the returned status, then records the matching business operation. DFe_PreencheDados returns
' the filled object, or Nothing when the operation has no purpose code. Imprime_NFe turns that
' object into XML, sends it, opens and e-mails the PDF when it is authorized, and saves the
' returned status. GravaOperacaoVenda records a sale by driving the fOperacoesInt form, then links
' the invoice row to that sale. GravaOperacaoEstorno writes a return straight to the tables:
' header, items, stock entries and a credit payment, all keyed by "OPC-" plus the header row id.
Partial Public Class fEmissaoNFe
    Inherits Form

#Region "Veltatia"

    Private Function DFe_PreencheDados() As NFe_VeltaTia
        Dim vcDFe As New NFe_VeltaTia
        vcDFe.MargemEsquerda = -1
        vcDFe.NFeIDE.NumeroNFe = "+"
        vcDFe.NFeIDE.SerieNFe = varSerieDFe
        ' The code is drawn at random between 1 and 99999999 and padded to eight digits, so 4521
        ' becomes "00004521".
        vcDFe.NFeIDE.CodigoNF = Format(cFuncoes.Randomize(1, 99999999), "00000000")
        vcDFe.NFeIDE.DataHoraSaida = Date.Now
        ' Index 0 of the hour combo keeps the current moment; any other index joins the picker's
        ' date with the chosen hour text into one date-time.
        If cboHora.SelectedIndex <> 0 Then
            vcDFe.NFeIDE.DataHoraSaida = CDate(dtDataSaida.Value.ToShortDateString & " " & mForms.cCombobox.GetTexto(cboHora))
        End If

        Dim wkCHAVE As String = Config_VeltaTia2("NFe-ChaveAcesso")
        vcDFe.Conector.ChaveMigrateComunicacao = wkCHAVE
        vcDFe.NFeIDE._CodigoOperacao = txtOpFiscal.Text
        vcDFe.NFeIDE._DestinatarioId = txtCodigoCliente.Text
        vcDFe.NFeIDE.NaturezaOp = txtOperacao.Text
        vcDFe.NFeIDE.InformacoesComplementares = txtObservacao.Text
        If lblVendedor.Text <> "" Then vcDFe.NFeIDE.InformacoesComplementares &= " Vd.: " & lblVendedor.Text
        vcDFe.NFeIDE.IndPagamento = mForms.cCombobox.GetValue(cboTipoPagamento)
        vcDFe.NFeIDE.TipoDoc = "55" 'TIPO DOCUMENTO "NFe"
        If cFormat.Left(lblTipoES.Text, 1) = "E" Then
            vcDFe.NFeIDE.TipoES = "0"
        Else
            vcDFe.NFeIDE.TipoES = "1"
        End If
        vcDFe.NFeIDE.FinalidadeNFe = vcOperacao.Finalidade '(1-NFe normal; 2-complementar; 3-de ajuste; 4-devolução)
        ' Callers must check for Nothing, since no invoice is built without a purpose code.
        If vcDFe.NFeIDE.FinalidadeNFe = "" Then mPNAlert.ShowAlert("Erro na info fin NFe", PNAlertType.Error) : Return Nothing
        If mForms.cCombobox.GetTexto(cboReferenciamento) <> "Nenhum" Then
            vcDFe.NFeIDE.Referencia_TipoDoc = mForms.cCombobox.GetTexto(cboReferenciamento)
            vcDFe.NFeIDE.Referencia_Numero = txtChaveDFe.Text
        End If
        'Dados do Emitente
        vcDFe.NFeIDE.DataHoraEmissao = Date.Now
        vcDFe.NFeEmitente = vgEmpresaDados
        ' When no logo file exists, a blank 300x174 image is saved in its place so the file exists
        ' for later runs; any error while saving is ignored.
        If cFile.Exists(App_Path() & "\Relatorios\Logo-NFe.png") Then
            vcDFe.PathLogoCliente = App_Path() & "\Relatorios\Logo-NFe.png"
        Else
            Try
                Using BitMap As New Bitmap(300, 174)
                    BitMap.Save(App_Path() & "\Relatorios\Logo-NFe.png")
                End Using
            Catch ex As Exception

            End Try
        End If
        'Dados do Destinatario
        ' With no client chosen the document goes on without one, and Verifica_Dados refuses it.
        If IsNothing(varDestinatario) Then varDestinatario = New NFeDestinatario
        vcDFe.NFeDestinatario = varDestinatario
        ' A recipient state that differs from the issuer's sets operation type "2"; otherwise the
        ' object's own default is kept.
        If varDestinatario.UF <> vcDFe.NFeEmitente.UF Then vcDFe.NFeIDE.TipoOperacao = "2"
        ' The typed CPF replaces the recipient's document only when Confere_CPF_CNPJ accepts it.
        If Confere_CPF_CNPJ(txtCPF.Text) Then vcDFe.NFeDestinatario.CPF = txtCPF.Text
        'Dados do(s) Produto(s)
        For i As Integer = 0 To grdProdutos.Rows.Count - 1
            ' Grid rows with a blank description are skipped, so empty trailing rows never become
            ' items.
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString = "" Then Continue For
            Dim vcProds As New NFeProduto
            vcProds.TipoItem = "0" 'Item Revenda
            vcProds.CodigoProduto = grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue.ToString
            vcProds.Descricao = grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString
            vcProds.CFOP = grdProdutos.Rows(i).Cells("colbCFOP").FormattedValue.ToString
            If Somente_Numero(vcProds.CFOP) = "" Then vcProds.CFOP = txtOpFiscal.Text
            vcProds.CST = grdProdutos.Rows(i).Cells("colbCST").FormattedValue.ToString
            ' For recipients that do not pay ICMS, CST "0101" is sent as "0102"; every other CST
            ' passes through unchanged.
            If Not varDestinatario.ContribuinteICMS Then If vcProds.CST = "0101" Then vcProds.CST = "0102"
            vcProds.NCM = grdProdutos.Rows(i).Cells("colbNCM").FormattedValue.ToString
            vcProds.NCMDescricao = grdProdutos.Rows(i).Cells("colbNCMDesc").FormattedValue.ToString
            vcProds.Unidade = grdProdutos.Rows(i).Cells("colbUnidade").FormattedValue.ToString
            vcProds.Quantidade = grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString
            ' A unit price that is not numeric is sent as "0,00", which also keeps the CDbl in the
            ' discount line from failing.
            vcProds.ValorUnitario = If(IsNumeric(grdProdutos.Rows(i).Cells("colbValorUnitario").FormattedValue.ToString), grdProdutos.Rows(i).Cells("colbValorUnitario").FormattedValue.ToString, "0,00")
            vcProds.ValorTotal = grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue.ToString
            ' The item discount is the gap between quantity times unit price and the grid
            ' subtotal: 3 x 10,00 = 30,00 against a subtotal of 27,00 gives 3,00.
            vcProds.Desconto = Moeda(CDbl(Moeda(CDbl(vcProds.Quantidade) * CDbl(vcProds.ValorUnitario))) - CDbl(vcProds.ValorTotal))
            vcProds.ICMS_Normal_BasePerc = grdProdutos.Rows(i).Cells("colbPercBaseICMS").FormattedValue.ToString
            vcProds.ICMS_Normal_Perc = grdProdutos.Rows(i).Cells("colbAliquotaICMS").FormattedValue.ToString
            If IsNumeric(vcProds.ICMS_Normal_BasePerc) And IsNumeric(vcProds.ICMS_Normal_Perc) Then
                ' Base = base percent of the item total, tax = rate on that base: 100% of 200,00
                ' gives a base of 200,00, and 18% of it gives 36,00.
                vcProds.ICMS_Normal_BaseValor = Moeda(CDbl(vcProds.ICMS_Normal_BasePerc) * CDbl(vcProds.ValorTotal) / 100)
                vcProds.ICMS_Normal_ValorICMS = Moeda(CDbl(vcProds.ICMS_Normal_BaseValor) * CDbl(vcProds.ICMS_Normal_Perc) / 100)
            Else
                vcProds.ICMS_Normal_BasePerc = "0"
                vcProds.ICMS_Normal_Perc = "0"
                vcProds.ICMS_Normal_BaseValor = "0"
                vcProds.ICMS_Normal_ValorICMS = "0"
            End If
            ' Numeric grid values for base, rate and tax then override the computed ones, so these
            ' lines must stay after the calculation.
            If IsNumeric(grdProdutos.Rows(i).Cells("colbBaseICMS").FormattedValue.ToString) Then vcProds.ICMS_Normal_BaseValor = Moeda(CStr(grdProdutos.Rows(i).Cells("colbBaseICMS").FormattedValue))
            If IsNumeric(grdProdutos.Rows(i).Cells("colbAliquotaICMS").FormattedValue.ToString) Then vcProds.ICMS_Normal_Perc = CStr(grdProdutos.Rows(i).Cells("colbAliquotaICMS").FormattedValue)
            If IsNumeric(grdProdutos.Rows(i).Cells("colbValorICMS").FormattedValue.ToString) Then vcProds.ICMS_Normal_ValorICMS = Moeda(CStr(grdProdutos.Rows(i).Cells("colbValorICMS").FormattedValue))
            vcProds.ICMS_ST_BaseValor = grdProdutos.Rows(i).Cells("colbBaseICMSST").FormattedValue.ToString
            vcProds.ICMS_ST_Perc = grdProdutos.Rows(i).Cells("colbAliquotaICMSST").FormattedValue.ToString
            vcProds.ICMS_ST_ValorICMS = grdProdutos.Rows(i).Cells("colbValorICMSST").FormattedValue.ToString
            vcProds.MVA = grdProdutos.Rows(i).Cells("colbMVA").FormattedValue.ToString
            vcProds.ICMS_ST_Perc = grdProdutos.Rows(i).Cells("colbAliquotaICMSST").FormattedValue.ToString
            vcProds.CSTPIS = grdProdutos.Rows(i).Cells("colbCSTPIS").FormattedValue.ToString
            vcProds.Frete = grdProdutos.Rows(i).Cells("colbFrete").FormattedValue.ToString
            vcProds.OutrasDespesas = grdProdutos.Rows(i).Cells("colbOutrasDesp").FormattedValue.ToString
            vcProds.ValorIPI = grdProdutos.Rows(i).Cells("colbIPI").FormattedValue.ToString
            vcDFe.NFeProdutos.Add(vcProds)
        Next
        ' The discount box is reset to "0" when not numeric so the CDbl in the totals cannot fail.
        If Not IsNumeric(txtDescontoRS.Text) Then txtDescontoRS.Text = "0"
        If IsNumeric(txtFrete.Text) Then vcDFe.NFeTotalizador.ValorFrete = Moeda(txtFrete.Text) Else vcDFe.NFeTotalizador.ValorFrete = "0"
        If IsNumeric(txtOutrasDespesas.Text) Then vcDFe.NFeTotalizador.ValorOutrasDespesas = Moeda(txtOutrasDespesas.Text) Else vcDFe.NFeTotalizador.ValorOutrasDespesas = "0"
        '--- Totais
        vcDFe.NFeTotalizador.ValorDesconto = CDbl(txtDescontoRS.Text) * 1
        vcDFe.NFeTotalizador.ValorTotalNota = lblTotalLiquido.Text
        '------------
        vcDFe.NFeTransportador.ModoFrete = mForms.cCombobox.GetValue(cboFrete)
        vcDFe.NFeTransportador.Nome = txtTransNome.Text
        vcDFe.NFeTransportador.CNPJ = txtTransCNPJ.Text
        vcDFe.NFeTransportador.Placa = txtPlaca.Text
        ' A volume row is added only if at least one of its four cells has text; the four values
        ' are joined only to test for emptiness.
        For ivol As Integer = 0 To grdVolumes.Rows.Count - 1
            Dim tmp As DataGridViewRow = grdVolumes.Rows(ivol)
            Dim tmpStr As String = tmp.Cells("cVolVolume").FormattedValue
            tmpStr = tmpStr & tmp.Cells("cVolEspecie").FormattedValue
            tmpStr = tmpStr & tmp.Cells("cVolPesoLiquido").FormattedValue
            tmpStr = tmpStr & tmp.Cells("cVolPesoBruto").FormattedValue
            If tmpStr = "" Then Continue For
            Dim vcVol As New NFeVolume
            vcVol.qVol = tmp.Cells("cVolVolume").FormattedValue
            vcVol.Especie = tmp.Cells("cVolEspecie").FormattedValue
            vcVol.PesoL = tmp.Cells("cVolPesoLiquido").FormattedValue
            vcVol.PesoB = tmp.Cells("cVolPesoBruto").FormattedValue
            vcDFe.NFeVolumes.Add(vcVol)
        Next
        Return vcDFe
    End Function
    ''' <summary>
    ''' Returns True once the XML is generated, whatever the transmission outcome; False only when
    ''' generation fails, after showing the reason Gera_DFe_XML put in wkInfoAdicional.
    ''' </summary>
    Private Function Imprime_NFe(ByRef varNFe As NFe_VeltaTia) As Boolean
        Dim wkInfoAdicional As String = "", wkJSON As New XDocument
        If varNFe.Gera_DFe_XML("C:\PNXML\DFe.xml", wkInfoAdicional, wkJSON) Then
            ' An observation of "TESTE" stops right after XML generation: nothing is sent and no
            ' status is saved.
            If txtObservacao.Text.ToUpper = "TESTE" Then
                MsgBox("Modo TESTE", vbInformation, "Modo TESTE")
                Return True
            End If
            ' Argument 3 asks the connector to send and manage the document, per the inline note.
            varNFe.Conector.Envia_DFe(3) 'Enviar e Gerencia
            ' "00" from the web service means the call itself went through; the document's own
            ' situation code is then checked separately.
            If varNFe.Conector.Retorno_WS_Codigo = "00" Then
                If varNFe.Conector.Retorno_Situacao_Codigo = "100" Then
                    varNFe.LeiaXML()
                    varNFe.PathLogoCliente = App_Path() & "\Relatorios\Logo-NFe.png"
                    varNFe.GeraNFePDF2(App_Path() & "\Relatorios\Fiscal\Nfe-M1.pdf")
                    Dim wkFormVisu As New Veltatia_PDF_Form
                    wkFormVisu.PDF_Open(varNFe.Conector.Path_DocumentoPDF)
                    If varNFe.NFeDestinatario.E_mail <> "" Then varNFe.Enviar_Email()
                    ShowAlert("Impresso com sucesso.", PNAlertType.Success)
                ElseIf varNFe.Conector.Retorno_Situacao_Codigo = "204" Then
                    ' InStr is 1-based, and "[chNFe:" is 7 characters long, so Mid at wkIn + 7
                    ' starts at the first character of the key and takes the 44 after it.
                    Dim wkIn As Integer = InStr(varNFe.Conector.Retorno_Situacao_Mensagem, "[chNFe:") 'Duplicidade de .., Nota Fiscal No. , Serie .., com diferenca na Chave de Acesso [chNFe:NNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNNN] [nRec:NNNNNNNNNNNNNNN]
                    If wkIn > 0 Then
                        Dim wkKey As String = Somente_Numero(Mid(varNFe.Conector.Retorno_Situacao_Mensagem, wkIn + 7, 44))
                        ' The already existing document is fetched by that key; this call reports
                        ' "01" when it succeeds, not "00".
                        varNFe.Conector.Solicita_DFe(wkKey)
                        If varNFe.Conector.Retorno_WS_Codigo = "01" Then
                            varNFe.LeiaXML()
                            varNFe.GeraNFePDF2(App_Path() & "\Relatorios\Fiscal\Nfe-M1.pdf")
                            Dim wkFormVisu As New Veltatia_PDF_Form
                            wkFormVisu.PDF_Open(varNFe.Conector.Path_DocumentoPDF)
                            If varNFe.NFeDestinatario.E_mail <> "" Then varNFe.Enviar_Email()
                            ShowAlert("Autorizado.", PNAlertType.Warning, "Com duplicidade.")
                        End If
                    End If
                Else
                    ShowAlert(varNFe.Conector.Retorno_Situacao_Mensagem, PNAlertType.Warning)
                End If
            Else
                ShowAlert(varNFe.Conector.Retorno_Situacao_Mensagem, PNAlertType.Warning)
            End If
            ' The returned status is saved on every path that reached the transmission, including
            ' rejections.
            varNFe.Grava_AtualizacaoSefaz(vgADOComLoc)
            Return True
        Else
            ' In test mode the XML is generated once more with a fourth argument of False before
            ' the message is shown.
            If LblModoteste.Visible Then varNFe.Gera_DFe_XML("C:\PNXML\DFe.xml", wkInfoAdicional, wkJSON, False)
            MsgBox(wkInfoAdicional, vbInformation, "Aviso")
        End If
        Return False
    End Function
    ''' <summary>
    ''' Opens fOperacoesInt, loads the sale either by the invoice id or by this form's operation id,
    ''' and saves it through that form's own sell and save actions.
    ''' </summary>
    Private Function GravaOperacaoVenda(varIdDFe As String) As Boolean
        Call mForms.cForms.openChildForm(fOperacoesInt)
        ' DoEvents lets the child form finish opening before its controls are filled.
        Application.DoEvents()
        ' Origin "VDR" or no operation id means the sale is found through the invoice; otherwise
        ' the known operation is reloaded.
        If lblOpOrig.Text = "VDR" Or lblIdOp.Text = "" Then
            fOperacoesInt.Procura_DFe(varIdDFe)
        Else
            fOperacoesInt.lblIdOp.Text = Me.lblIdOp.Text
            fOperacoesInt.Procura_Operacao()
        End If

        fOperacoesInt.txtVendedor.Text = txtVendedor.Text
        fOperacoesInt.lblVendedor.Text = lblVendedor.Text
        fOperacoesInt.Vender_Click(fOperacoesInt.btnAVender)
        Dim wkRet As Boolean = fOperacoesInt.Grava_Registro()
        If lblIdOp.Text = "" Then Me.lblIdOp.Text = fOperacoesInt.lblIdOp.Text
        ' The global receives the child's id before the error check, so it may be empty when
        ' saving fails.
        varIDOperacaoGravadaNow = fOperacoesInt.lblIdOp.Text
        If fOperacoesInt.lblIdOp.Text = "" Or Not wkRet Then
            ShowAlert("Erro ao gravar venda.", PNAlertType.Error)
            fOperacoesInt.Close()
            Return False
        End If
        Dim wkId As Integer = fOperacoesInt.lblIdOp.Text
        fOperacoesInt.Close()
        ' The invoice row is pointed at the sale as "OPC-<id>"; backslashes are doubled and single
        ' quotes doubled in the id before it goes into the SQL text.
        vlADOCom.Comando_SQL("Update dfec Set Id_Referencia = 'OPC-" & wkId & "' Where Id = '" & Replace(Replace(varIdDFe, "\", "\\"), "'", "''") & "' ")
        Return True
    End Function
    ''' <summary>
    ''' Always returns True; nothing in the method reports a failure.
    ''' </summary>
    Function GravaOperacaoEstorno() As Boolean
        Dim f0 As DataRow
        'Grava opinter2
        f0 = vlADOCom.FindRow("opinternac", "Id = '+'")
        f0.Item("CodigoLoja") = vgEmpresaCodigo
        f0.Item("CodigoTipoOp") = "EST"
        Dim wkTabela As String = f0.Item("CodigoTipoOp")
        f0.Item("CodigoVendedor") = txtVendedor.Text
        f0.Item("CodigoCliente") = txtCodigoCliente.Text
        f0.Item("NomeCliente") = lblCliente.Text
        f0.Item("DataOperacao") = Date.Now
        f0.Item("TotalBruto") = Moeda(lblSubTotal.Text, "0")
        f0.Item("TotalLiquido") = Moeda(lblTotalLiquido.Text, "0")
        f0.Item("Desconto_RS") = Moeda(txtDescontoRS.Text, "0")
        f0.Item("Desconto_Perc") = Moeda(txtDscntPrcnt.Text, "0")
        f0.Item("Situacao") = "1"
        f0.Item("Observacao") = txtObservacao.Text
        vlADOCom.UpdateRow()
        ' The row id read after saving the header keys every item and the payment as "OPC-<id>".
        Dim wkId As Integer = vlADOCom.GetRowID
        'Grava opinter1
        vlADOCom.UpdateRow()
        Dim wkITEM As Integer = 0
        For i As Integer = 0 To grdProdutos.Rows.Count - 1
            'Itens de Servico/Produto
            If grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue = "" Then Continue For
            ' Item numbers follow the grid row index plus one, so skipped rows leave gaps in the
            ' numbering.
            f0 = vlADOCom.FindRow("opinternai", "Id_Referencia = 'OPC-" & wkId & "' And Item = '" & i + 1 & "'")
            f0.Item("Id_Referencia") = "OPC-" & wkId
            f0.Item("ProdutoServico") = "P"
            f0.Item("Item") = i + 1
            f0.Item("CodigoProduto") = grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue
            f0.Item("DescricaoProduto") = grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue
            f0.Item("Unidade") = grdProdutos.Rows(i).Cells("colbUnidade").FormattedValue
            f0.Item("Quantidade") = grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue
            f0.Item("ValorUnitario") = grdProdutos.Rows(i).Cells("colbValorUnitario").FormattedValue
            If IsNumeric(grdProdutos.Rows(i).Cells("colbDesconto").FormattedValue) Then f0.Item("Desconto_Perc") = grdProdutos.Rows(i).Cells("colbDesconto").FormattedValue
            f0.Item("SubTotal") = grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue
            vlADOCom.UpdateRow()
            Dim wkIdItem As Integer = vlADOCom.GetRowID
            ' Each saved item puts its quantity back into stock as an "E" movement marked
            ' "Estorno", referenced by "VDI-" plus the item row id.
            cBDEstoque.Produtos_MovEstoque(vlADOCom, "VDI-" & wkIdItem, Date.Now, vgEmpresaCodigo, f0.Item("CodigoProduto"), f0.Item("Quantidade"), "E", "Estorno", lblOperacao.Text & " " & txtObservacao.Text)
            wkITEM = i + 1
        Next
        ' Items numbered beyond the last one written are deleted, removing leftovers from an
        ' earlier save under the same reference.
        vlADOCom.Comando_SQL("Delete from opinternai Where Item > '" & wkITEM & "' And Id_Referencia = 'OPC-" & wkId & "'")
        'Grava Pagamento
        Dim wkPag As New cCaixa.Pagamento
        wkPag.Id_Referencia = "OPC-" & wkId
        wkPag.CodigoCaixa = "001"
        wkPag.Complemento = txtCodigoCliente.Text & " - " & Me.lblCliente.Text
        wkPag.OrigemPagamento = "Estorno"
        wkPag.CodigoPagamento = "Vale"
        wkPag.DescricaoPagamento = "Vale Crédito"
        wkPag.Valor = Moeda(lblTotalLiquido.Text, "0")
        wkPag.TipoES = "S"
        cCaixa.LancaPagamento(wkPag, vlADOCom)
        Return True
    End Function
    ''' <summary>
    ''' Prints a credit voucher by feeding the whole form, as JSON plus the document number, into an
    ''' HTML template, then opening and printing the result.
    ''' </summary>
    Private Sub Imprime_ValeCredito(varNumeroNFe As String)
        Dim wkPDF As New cPDF
        wkPDF.JSonObj = mForms.cForms.Form2JSon(Me)
        wkPDF.JSonObj.AddJSon("NumeroDocumento", varNumeroNFe)
        wkPDF.HTMLMascara = App_Path() & "\Relatorios\Operacoes\PDF3-ValeCredito48.html"
        wkPDF.Imprime_HTML()
        wkPDF.PDFOpen(wkPDF.HTMLMascara)
        ' The value returned by PDFPrint is shown as the alert's detail text.
        ShowAlert("Impressão", PNAlertType.Info, wkPDF.PDFPrint(wkPDF.HTMLMascara))
    End Sub
#End Region

    Private Sub btnAConsEmissoes_Click(sender As Object, e As EventArgs) Handles btnAConsEmissoes.Click
        Call mForms.cForms.openChildForm(fConsultaEmissao)
    End Sub

    Private Sub cboReferenciamento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReferenciamento.SelectedIndexChanged
        ' Any choice other than the first enables the reference key; the first clears and locks it
        ' so an old key is not carried into the invoice.
        If cboReferenciamento.SelectedIndex <> 0 Then
            txtChaveDFe.Enabled = True
        Else
            txtChaveDFe.Text = ""
            txtChaveDFe.Enabled = False
        End If
    End Sub
End Class
