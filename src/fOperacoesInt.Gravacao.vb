' Saves the screen's internal operation, with its header in opinternac and its items in
' opinternai, and hooks in payments, a tele receivable, stock movements and follow-up tasks; it
' also runs the buttons that pick the operation kind, save, print or issue an NFC-e.
' Grava_Registro is the single save path: the save button, Imprimir, Grava_Estorno and the NFC-e
' flow all call it. It reads the kind from LblOperacao.Text and the already-saved state from
' LblGravado.Visible. vlADOCom holds the current row, so each write must go FindRow, then item
' assignments, then UpdateRow, then GetRowID. varImprimindoNFCe is raised only around the NFC-e
' flow's save, so an operation already stored as VND can pass.
Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

#Region "Grava Registro"

    ''' <summary>
    ''' Returns True when the operation is stored or may be treated as stored, and False after
    ''' showing an alert or after Confere_Dados fails; callers clear or print only on True.
    ''' </summary>
    Function Grava_Registro() As Boolean
        ' A screen already saved as Venda or Pedido is not written again, and True lets callers go
        ' on, e.g. Imprimir printing a saved Pedido.
        If LblGravado.Visible Then
            If LblOperacao.Text = "Venda" Or LblOperacao.Text = "Pedido" Then
                Return True
            End If
        End If

        ' The previous type code is read only when vRowNew reports an existing row; for a new
        ' operation antCodTipoOp stays empty, so none of the kind-change refusals below can fire.
        Dim rwADOOp1 As DataRow = vlADOCom.FindRow("opinternac", "Id = '" & lblIdOp.Text & "'")
        Dim antCodTipoOp As String = ""
        If vlADOCom.vRowNew = vRowRet.Existe Then
            antCodTipoOp = rwADOOp1.Item("CodigoTipoOp")
        End If

        ' A stored VND is final: only the NFC-e flow may pass, and it then gets True without
        ' anything being rewritten.
        If antCodTipoOp = "VND" Then
            If varImprimindoNFCe = True Then
                Return True
            Else
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Venda.")
                Return False
            End If
        End If

        If Confere_Dados() = False Then
            Return False
        End If

        ' The code is reset to "-" before the kind is matched, so a label text that matches none
        ' of the five kinds below is saved as "-".
        rwADOOp1 = vlADOCom.FindRow("opinternac", "Id = '" & lblIdOp.Text & "'")
        rwADOOp1.Item("CodigoTipoOp") = "-"
        ' Pré-Venda and Orçamento refuse a header stored as VND, VDR or EST, Venda Reserva refuses
        ' only VND and EST so a reservation can be saved again, and Pedido and Estorno overwrite
        ' any code.
        If LblOperacao.Text = "Pré-Venda" Then
            If antCodTipoOp = "VND" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Venda.")
                Return False
            End If
            If antCodTipoOp = "VDR" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Reserva.")
                Return False
            End If
            If antCodTipoOp = "EST" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Estorno.")
                Return False
            End If
            rwADOOp1.Item("CodigoTipoOp") = "PRE"
        End If
        If LblOperacao.Text = "Orçamento" Then
            If antCodTipoOp = "VND" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Venda.")
                Return False
            End If
            If antCodTipoOp = "VDR" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Reserva.")
                Return False
            End If
            If antCodTipoOp = "EST" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Estorno.")
                Return False
            End If
            rwADOOp1.Item("CodigoTipoOp") = "ORC"
        End If
        If LblOperacao.Text = "Venda Reserva" Then
            If antCodTipoOp = "VND" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Venda.")
                Return False
            End If
            If antCodTipoOp = "EST" Then
                mPNAlert.ShowAlert("Edição não permitida", mPNAlert.PNAlertType.Warning, "Operação já gravada como Estorno.")
                Return False
            End If
            rwADOOp1.Item("CodigoTipoOp") = "VDR"
        End If
        If LblOperacao.Text = "Pedido" Then
            rwADOOp1.Item("CodigoTipoOp") = "VND"
        End If
        If LblOperacao.Text = "Estorno" Then
            rwADOOp1.Item("CodigoTipoOp") = "EST"
        End If

        ' Kept apart because rwADOOp1 is reused for item rows, and the stock rules in the loop
        ' need the header's final code.
        Dim CodTipoOp As String = rwADOOp1.Item("CodigoTipoOp")

        rwADOOp1.Item("CodigoLoja") = vgEmpresaCodigo
        rwADOOp1.Item("CodigoVendedor") = txtVendedor.Text
        rwADOOp1.Item("CodigoCliente") = txtCodigoCliente.Text
        rwADOOp1.Item("NomeCliente") = lblCliente.Text
        rwADOOp1.Item("DataOperacao") = Date.Now
        rwADOOp1.Item("TotalBruto") = cFormat.Moeda(lblSubTotal.Text, "0", -1)
        rwADOOp1.Item("TotalLiquido") = cFormat.Moeda(lblTotalLiquido.Text, "0", -1)
        rwADOOp1.Item("Desconto_RS") = cFormat.Moeda(txtDescontoRS.Text, "0", -1)
        rwADOOp1.Item("Desconto_Perc") = cFormat.Moeda(txtDscntPrcnt.Text, "0", -1)
        rwADOOp1.Item("ValorTele") = cFormat.Moeda(mForms.cCombobox.GetTexto(cboTele), "0", -1)
        rwADOOp1.Item("Situacao") = "1"
        rwADOOp1.Item("Observacao") = txtObservacao.Text
        ' The flag follows the raw grid row count, so rows skipped below for a blank product code
        ' still count as products.
        If grdProdutos.Rows.Count > 0 Then
            rwADOOp1.Item("PossuiProdutos") = 1
        End If
        If grdProdutos.Rows.Count = 0 Then
            rwADOOp1.Item("PossuiProdutos") = 0
        End If

        ' UpdateRow writes the header, then GetRowID gives its Id, which builds every reference
        ' below; e.g. Id 57 gives "OPC-57" for payments and items and "Ped.57" as the document.
        vlADOCom.UpdateRow(Nothing)
        Dim idOp As Integer
        idOp = vlADOCom.GetRowID()

        ' Payments are saved for every kind except Venda Reserva, before the fee receivable: their
        ' undo of an earlier recording cancels the reference's open receivables. For a Pedido the
        ' document origin is set first.
        If LblOperacao.Text <> "Venda Reserva" Then
            If LblOperacao.Text = "Pedido" Then
                fPagamentos.lblDocOrigem.Text = "Ped." & idOp
            End If
            fPagamentos.Grava_PagamentosMFP("OPC-" & idOp)
        End If

        'Salva Telemacketing - CtasaReceber
        If (cFormat.Moeda(mForms.cCombobox.GetTexto(cboTele), "0,00", -1) * 1) > 0 And LblOperacao.Text = "Pedido" Then
            ' A single installment, due one day after the save, is created only for a Pedido whose
            ' tele value is above zero, and it is tied to the same "OPC-" reference as the
            ' payments.
            Dim rwCtaRPTele = New cContasRP.Conta
            rwCtaRPTele.Id_Referencia = "OPC-" & idOp
            rwCtaRPTele.CodigoParticipante = txtCodigoCliente.Text
            rwCtaRPTele.NumeroDocumento = "Ped." & idOp
            rwCtaRPTele.TipoRP = "R"
            rwCtaRPTele.Parcela = 1
            ' The responsible person is filled only when lblVendedor shows a name, yet the value
            ' comes from txtVendedor.
            If lblVendedor.Text <> "" Then rwCtaRPTele.CResponsavel = txtVendedor.Text
            rwCtaRPTele.CPlanoContas = "088"
            rwCtaRPTele.Observacao = txtObservacao.Text
            rwCtaRPTele.Vencimento = Date.Now.AddDays(1)
            rwCtaRPTele.ValorParcela = mForms.cCombobox.GetTexto(cboTele)

            cContasRP.Grava_Conta(rwCtaRPTele, vlADOCom)
        End If

        ' Holds the grid position of the last saved item, so the delete after the loop removes
        ' stored items left over from a longer earlier grid.
        Dim ultIdItem As Integer = 0
        Dim linha As Integer
        For linha = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(linha).Cells("colbCodigoProduto").FormattedValue = "" Then Continue For
            ' Items are keyed by reference plus grid position (linha + 1), so a re-save rewrites
            ' rows by position, not by product; a skipped blank row leaves its number unused.
            rwADOOp1 = vlADOCom.FindRow("opinternai", "Id_Referencia = 'OPC-" & idOp & "' And Item = '" & (linha + 1) & "'")

            rwADOOp1.Item("Id_Referencia") = "OPC-" & idOp
            rwADOOp1.Item("ProdutoServico") = "P"
            rwADOOp1.Item("Item") = linha + 1
            rwADOOp1.Item("CodigoProduto") = grdProdutos.Rows(linha).Cells("colbCodigoProduto").FormattedValue
            rwADOOp1.Item("DescricaoProduto") = grdProdutos.Rows(linha).Cells("colbDescricao").FormattedValue
            rwADOOp1.Item("Unidade") = grdProdutos.Rows(linha).Cells("colbUnidade").FormattedValue
            rwADOOp1.Item("Quantidade") = grdProdutos.Rows(linha).Cells("colbQuantidade").FormattedValue
            rwADOOp1.Item("ValorUnitario") = grdProdutos.Rows(linha).Cells("colbValorUnitario").FormattedValue
            If IsNumeric(grdProdutos.Rows(linha).Cells("colbDesconto").FormattedValue) = True Then rwADOOp1.Item("Desconto_Perc") = grdProdutos.Rows(linha).Cells("colbDesconto").FormattedValue
            rwADOOp1.Item("SubTotal") = grdProdutos.Rows(linha).Cells("colbSubTotal").FormattedValue
            rwADOOp1.Item("CodigoVendedor") = grdProdutos.Rows(linha).Cells("colbCodVendedor").FormattedValue
            rwADOOp1.Item("CodigoTecnico") = grdProdutos.Rows(linha).Cells("colbCodTecnico").FormattedValue

            ' The check-box cell's Value is stored as "1" or "0" text.
            If grdProdutos.Rows(linha).Cells("colbItemAdicional").Value = True Then
                rwADOOp1.Item("ItemAdicional") = "1"
            Else
                rwADOOp1.Item("ItemAdicional") = "0"
            End If

            ' The movement is the new return minus what was already recorded, e.g. Retorno 5 with
            ' RetornoGravado 3 enters 2, and a first return with RetornoGravado blank, set to "0",
            ' enters all 5; a negative difference goes through the same call as an "E" with a
            ' negative quantity.
            Dim varRetornoMov As Double = 0
            'Se foi passado um valor para o retorno (independentemente se Positivo ou Negativo), salva registro retorno
            If IsNumeric(grdProdutos.Rows(linha).Cells("colbRetorno").FormattedValue) = True Then
                rwADOOp1.Item("Retorno") = (grdProdutos.Rows(linha).Cells("colbRetorno").FormattedValue * 1)

                'Atualiza coluna RetornoGravado, quando ele ainda não existir, isto é, quando não tiver valor
                If IsNumeric(grdProdutos.Rows(linha).Cells("colbRetornoGravado").FormattedValue) = False Then
                    grdProdutos.Rows(linha).Cells("colbRetornoGravado").Value = "0"
                End If
                Dim varRetorno As Double = ((grdProdutos.Rows(linha).Cells("colbRetorno").FormattedValue * 1) - (grdProdutos.Rows(linha).Cells("colbRetornoGravado").FormattedValue * 1))
                varRetornoMov = varRetorno
            End If

            ' The item is written before its movements, because GetRowID supplies the Id that
            ' forms the "VDI-" reference.
            vlADOCom.UpdateRow(Nothing)
            Dim idOpI As Integer
            idOpI = vlADOCom.GetRowID()

            If varRetornoMov <> 0 Then
                Dim idOpRet As Integer = idOpI
                ' The return movement goes through a separate cBancoDados, keeping it apart
                ' from vlADOCom.
                Dim ADOCom2 = New cBancoDados(vlADOCom)
                cBDEstoque.Produtos_MovEstoque(ADOCom2, "VDI-" & idOpRet, Date.Now, "000001", rwADOOp1.Item("CodigoProduto"), varRetornoMov,
                                               "E", "Retorno", LblOperacao.Text & " " & txtObservacao.Text, 0)
            End If

            ' Stock goes out ("S") for every item of a VND on each save that reaches this point,
            ' but for a VDR only while LblGravado is hidden, i.e. on the first save, so re-saving
            ' a reservation does not move stock again.
            Dim temMovEst As Boolean = False
            If CodTipoOp = "VND" Then temMovEst = True
            If CodTipoOp = "VDR" And LblGravado.Visible = False Then temMovEst = True
            If temMovEst = True Then
                cBDEstoque.Produtos_MovEstoque(vlADOCom, "VDI-" & idOpI, Date.Now, "000001", rwADOOp1.Item("CodigoProduto"), rwADOOp1.Item("Quantidade"), "S", "Venda", LblOperacao.Text & " " & txtObservacao.Text, 0)
            End If

            ' A numeric recurrence on a Pedido item becomes an open task that many days ahead,
            ' e.g. 30 gives a reminder 30 days after the save, linked to the item's "VDI-"
            ' reference.
            If LblOperacao.Text = "Pedido" Then
                If IsNumeric(grdProdutos.Rows(linha).Cells("colRecorrencia").FormattedValue) = True Then
                    Dim rwTar = New cTarefas.Cartao
                    rwTar.Id_Referencia = "VDI-" & idOpI
                    rwTar.LembrarEm = Date.Now.AddDays(grdProdutos.Rows(linha).Cells("colRecorrencia").FormattedValue)
                    rwTar.Fase = "Aberta"
                    rwTar.Titulo = "Venda Recorrente"
                    rwTar.Descricao = "Entrar em contato com : " & txtCodigoCliente.Text & " - " & lblCliente.Text & " referente a " & LblOperacao.Text & " de : " & rwADOOp1.Item("CodigoProduto") & " - " & rwADOOp1.Item("DescricaoProduto") & " (" & lblVendedor.Text & ")"

                    cTarefas.Grava_Tarefa(rwTar, vlADOCom)
                End If
            End If

            ultIdItem = (linha + 1)
        Next

        ' Removes items numbered above the last saved position; e.g. the grid shrinks from 5 to 3
        ' filled rows, so stored items 4 and 5 are deleted.
        vlADOCom.Comando_SQL("Delete from opinternai Where Item > '" & ultIdItem & "' And Id_Referencia = 'OPC-" & idOp & "'", False)

        ' The label now holds the stored Id, so the next save finds and updates this same header
        ' instead of creating one.
        lblIdOp.Text = idOp
        Return True

    End Function

    ''' <summary>
    ''' Marks every row as fully returned by copying its quantity into Retorno, then saves as
    ''' Estorno; with quantity 4 and 1 already recorded, the save enters a return of 3.
    ''' </summary>
    Function Grava_Estorno() As Boolean
        'Verifica os itens trazidos, e atualiza a coluna de RetornoGravado com o mesmo valor da quantidade
        'ou seja, essa ação marca que todos os itens retornaram OK.
        For linha = 0 To grdProdutos.Rows.Count - 1
            grdProdutos.Rows(linha).Cells("colbRetorno").Value = grdProdutos.Rows(linha).Cells("colbQuantidade").FormattedValue
        Next

        ' The label is switched before saving so Grava_Registro stores EST; it still reads
        ' "Estorno" even when the save fails.
        LblOperacao.Text = "Estorno"

        Dim varGrava As Boolean = Grava_Registro()
        If varGrava = True Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region "Botões Telas"

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        Grava_Click()
    End Sub

    ''' <summary>
    ''' The screen is cleared only after a successful save, and a failed save keeps the entered data
    ''' with whatever alert Grava_Registro showed.
    ''' </summary>
    Private Sub Grava_Click()
        If Grava_Registro() = True Then
            mPNAlert.ShowAlert("Gravado com Sucesso!", mPNAlert.PNAlertType.Success, "")

            Limpa_Tela()
        End If
    End Sub

    Private Sub btnAddCliente_Click(sender As Object, e As EventArgs) Handles btnAddCliente.Click
        cForms.openChildForm(fClientesCad)
    End Sub

    ''' <summary>
    ''' When the label still reads Estorno after Limpa_Tela, the form is put back into Pré-Venda
    ''' through that button's handler.
    ''' </summary>
    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
        If LblOperacao.Text = "Estorno" Then
            btnACadastro.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' In Orçamento mode Gravar is disabled, so a quote is stored only through Imprimir; a saved
    ''' screen is cleared first so the new kind starts from a fresh operation.
    ''' </summary>
    Private Sub btnAOrcamento_Click(sender As Object, e As EventArgs) Handles btnAOrcamento.Click
        If LblGravado.Visible = True Then
            Limpa_Tela()
        End If
        LblOperacao.Text = "Orçamento"
        LblOperacao.ForeColor = Color.SteelBlue
        btnGravar.Text = "Orçamento"
        btnGravar.Enabled = False
        btnImprimir.Text = "Imprimir"
        btnImprimir.Enabled = True
        ' The default observation comes from configuration, with "Validade: 15 dias" as the
        ' fallback text.
        txtObservacao.Text = Config_VeltaTia2("Orcamento.Observacao", "Validade: 15 dias", False, False)
    End Sub

    ''' <summary>
    ''' Pré-Venda is the opposite of Orçamento: saving goes through Gravar and Imprimir stays
    ''' disabled.
    ''' </summary>
    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        If LblGravado.Visible = True Then
            Limpa_Tela()
        End If
        LblOperacao.Text = "Pré-Venda"
        LblOperacao.ForeColor = Color.SeaGreen
        btnGravar.Text = "Pré-Venda"
        btnGravar.Enabled = True
        btnImprimir.Text = "Imprimir"
        btnImprimir.Enabled = False
        txtObservacao.Text = ""
    End Sub

    Private Sub btnAConsOpInterna_Click(sender As Object, e As EventArgs) Handles btnAConsOpInterna.Click
        cForms.openChildForm(fConsultaOperacoes)
    End Sub

    ''' <summary>
    ''' The button text picks the path: "NFC-e" issues the invoice, and "Imprimir" prints a saved
    ''' Pedido as it is, or saves, prints and clears in every other case.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        If btnImprimir.Text = "NFC-e" Then
            Imprime_NFCe_Click()
        End If
        If btnImprimir.Text = "Imprimir" Then
            If LblGravado.Visible = True And LblOperacao.Text = "Pedido" Then
                Imprime_Operacao()
            Else
                Dim varGrava As Boolean = Grava_Registro()
                If varGrava = True Then
                    mPNAlert.ShowAlert("Gravado com Sucesso!", mPNAlert.PNAlertType.Success, "")
                    Imprime_Operacao()

                    Limpa_Tela()
                End If
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' The Orçamento template is the default, with Pedido and Venda Reserva picking their own; the
    ''' whole form goes into the template as JSON and the grid as a table, and the filled HTML is
    ''' then opened as a PDF.
    ''' </summary>
    Private Sub Imprime_OperacaoPDF3()
        Dim varArquivo As String = App_Path() & "\Relatorios\Operacoes\PDF2-OrcamentoA4.html"
        If LblOperacao.Text = "Pedido" Then
            varArquivo = App_Path() & "\Relatorios\Operacoes\PDF3-PedidoA4.html"
        End If
        If LblOperacao.Text = "Venda Reserva" Then
            varArquivo = App_Path() & "\Relatorios\Operacoes\PDF3-VendaReservaA4.html"
        End If

        Dim objMod As New cPDF

        objMod.JSonObj = cForms.Form2JSon(Me)
        objMod.DatatableObj.Add(cForms.GridviewToDataTable(grdProdutos, -1))

        objMod.Imprime_HTML(varArquivo)
        objMod.PDFOpen(objMod.HTMLMascara, True)
    End Sub

    ''' <summary>
    ''' Pedido and Venda Reserva go to the template-based printout, while every other kind uses the
    ''' Orçamento template only when that file exists and otherwise prints nothing.
    ''' </summary>
    Private Sub Imprime_Operacao()
        Dim varImpressora As String = Config_VeltaTia2("ImpressoraPadrao-A4", "", True, False)

        Dim varArquivo As String = App_Path() & "\Relatorios\Operacoes\PDF2-OrcamentoA4.html"
        If LblOperacao.Text = "Pedido" Then
            Imprime_OperacaoPDF3()
            Exit Sub
        End If
        If LblOperacao.Text = "Venda Reserva" Then
            Imprime_OperacaoPDF3()
            Exit Sub
        End If

        If System.IO.File.Exists(varArquivo) Then
            Dim obj As New Veltatia_PDF_Form
            obj.GeraPDF(Me, varArquivo)

            obj.PDF_Open(varArquivo)
        End If
    End Sub

    ''' <summary>
    ''' The button is disabled for the whole flow so a second click cannot start another issue while
    ''' one is running, and data are checked before anything is saved.
    ''' </summary>
    Private Sub Imprime_NFCe_Click()
        btnImprimir.Enabled = False

        Dim idSuc As Integer = 0
        'Verifica se os dados básicos estão corretos.
        Dim OBJ As NFe_VeltaTia = DFe_PreencheDados()
        Dim varRetDados As String = ""
        If OBJ.Verifica_Dados(varRetDados, Nothing) = False Then
            MsgBox(varRetDados, vbInformation, "Aviso")
            btnImprimir.Enabled = True
            Exit Sub
        End If

        ' Lets Grava_Registro accept an operation already stored as VND, so an NFC-e can be issued
        ' for it.
        varImprimindoNFCe = True

        'Grava Registro
        Dim varGrava As Boolean = Grava_Registro()
        If varGrava = True Then
            ' The document data are rebuilt after the save, which may have set lblIdOp to a new
            ' Id.
            OBJ = DFe_PreencheDados()

            Dim varRefAssociado As String = ""
            ' An empty lblIdOp leaves no reference, so no linked records are renamed below.
            If lblIdOp.Text <> "" Then varRefAssociado = "OPC-" & lblIdOp.Text


            'Grava NFe - DFe_VeltaTia 
            If OBJ.Grava_DFe(vgADOComLoc, idSuc, varRefAssociado, False) = True Then
                If varRefAssociado <> "" Then
                    ' After the invoice is stored, the payments, cash entries and receivables of
                    ' the operation take "NFCe-<number>" as their document, replacing "Ped." or
                    ' any earlier value.
                    vlADOCom.Comando_SQL("Update pagamentos set DocumentoOrigem = 'NFCe-" & OBJ.NFeIDE.NumeroNFe & "' where Id_Referencia = '" & varRefAssociado & "'", False)
                    vlADOCom.Comando_SQL("Update caixa_demonstrativo set NumeroDocumento = 'NFCe-" & OBJ.NFeIDE.NumeroNFe & "' where Id_Referencia = '" & varRefAssociado & "'", False)
                    vlADOCom.Comando_SQL("Update contas_rp set NumeroDocumento = 'NFCe-" & OBJ.NFeIDE.NumeroNFe & "' where Id_Referencia = '" & varRefAssociado & "'", False)
                End If

                Imprime_NFCe(OBJ)

                Limpa_Tela()
            End If
        End If


        ' Reached after both a failed and a successful save, so the flag drops and the button
        ' comes back on either way.
        varImprimindoNFCe = False
        btnImprimir.Enabled = True
    End Sub

End Class
