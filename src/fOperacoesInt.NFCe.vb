' Turns the sale on this form into a consumer electronic fiscal document, sends it for
' authorization, prints the receipt and stores the document rows, and also handles the product
' grid's editing, deletion, hotkeys and button states. DFe_PreencheDados reads the grid, labels
' and text boxes into an NFe_VeltaTia object. Imprime_NFCe then takes that object, writes its XML,
' sends it, reads the reply codes and prints only when authorized. Grava_DFeXXXXX writes a header
' row and one item row per filled grid line. The grid handlers share the rule that a row with an
' empty description counts as no item.
Imports System.Data.OleDb
Imports System.Math
Imports MessagingToolkit.QRCode.Codec
Imports SolviVo.mFuncoes
Imports NFe.classes
Imports NFe.classes.Protocolo
Imports NFe.classes.RetornoUtilNFe
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports NFe.classes.Informacoes.Destinatario
Imports NFe.classes.Informacoes.Emitente

Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

#Region "Nota Fiscal de Consumidor Eletronica"


    ''' <summary>
    ''' Builds the document object entirely from current form state: the series field, the seller
    ''' label, the observation box, the customer fields, every filled grid row and the total labels.
    ''' Nothing is sent or stored here, so the caller must pass the result to Imprime_NFCe.
    ''' </summary>
    Private Function DFe_PreencheDados() As NFe_VeltaTia
        Dim varNFCe As New NFe_VeltaTia
        'Preencher dados primários da NFCe/NFe
        varNFCe.MargemEsquerda = -1
        varNFCe.NFeIDE.NumeroNFe = "+"
        varNFCe.NFeIDE.SerieNFe = varSerieDFe
        ' The random code is zero-padded to eight digits, so 4321 becomes "00004321".
        varNFCe.NFeIDE.CodigoNF = Format(cFuncoes.Randomize(1, 99999999), "00000000")
        Dim varToken As String = Config_VeltaTia2("NFe-ChaveAcesso", "", False, False)
        varNFCe.Conector.ChaveMigrateComunicacao = varToken
        varNFCe.NFeIDE.NaturezaOp = "Venda de Mercadorias"
        varNFCe.NFeIDE.InformacoesComplementares = txtObservacao.Text  'observação 
        varNFCe.NFeIDE.IndPagamento = "0"
        varNFCe.NFeIDE.TipoDoc = "65"
        varNFCe.NFeIDE.TipoES = "1"
        varNFCe.NFeIDE.FinalidadeNFe = "1"
        varNFCe.NFeIDE.DataHoraEmissao = DateTime.Now
        ' Replaces the value set a few lines up, so the final text is the seller line followed by
        ' the observation on a new line.
        varNFCe.NFeIDE.InformacoesComplementares = "At : " & lblVendedor.Text & vbNewLine & txtObservacao.Text

        'Informações do Emitente
        varNFCe.NFeEmitente = vgEmpresaDados
        Dim varTipoCabechalho As NFe_VeltaTia.TipoCabechalhoNFCe
        If File.Exists(App_Path() & "\Relatorios\imagens\Rel-NFCe.jpg") Then
            varNFCe.PathLogoCliente = App_Path() & "\Relatorios\imagens\Rel-NFCe.jpg"
            varTipoCabechalho = NFe_VeltaTia.TipoCabechalhoNFCe.LogoEsquerdo
        End If
        ' Checked after the left-logo image, so when both images exist the centered logo path and
        ' header type win.
        If File.Exists(App_Path() & "\Relatorios\imagens\Rel-NFCeC.jpg") Then
            varNFCe.PathLogoCliente = App_Path() & "\Relatorios\imagens\Rel-NFCeC.jpg"
            varTipoCabechalho = NFe_VeltaTia.TipoCabechalhoNFCe.LogoCenter
        End If

        'Informações do Destinatário
        If Not IsNothing(varDestinatario) Then
            varNFCe.NFeDestinatario = varDestinatario
        Else
            'Se o documento não for encontrado pelo loadcliente, setar um com as informações na tela
            varNFCe.NFeDestinatario = New NFeDestinatario
        End If
        ' The CPF box is applied only when Confere_CPF_CNPJ accepts it; otherwise the recipient
        ' keeps whatever CPF it already had.
        If Confere_CPF_CNPJ(txtCPF.Text) Then
            varNFCe.NFeDestinatario.CPF = txtCPF.Text
        End If

        'Itens produtos / serviço
        For i = 0 To grdProdutos.Rows.Count - 1
            ' Rows with a blank description, such as the grid's empty new row, produce no item, so
            ' item count can be smaller than row count.
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString() = "" Then Continue For
            Dim ProdutoItem As New NFeProduto
            ProdutoItem.TipoItem = "0"
            ProdutoItem.CodigoProduto = grdProdutos.Rows(i).Cells("colbCodigoProduto").FormattedValue.ToString 'C_Prod
            ProdutoItem.Descricao = grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString 'X_Prod
            ProdutoItem.CFOP = grdProdutos.Rows(i).Cells("colbCFOP").FormattedValue.ToString 'cFOP
            ProdutoItem.CST = grdProdutos.Rows(i).Cells("colbCST").FormattedValue.ToString  'c_CST
            ProdutoItem.NCM = grdProdutos.Rows(i).Cells("colbNCM").FormattedValue.ToString  'C_NCM
            ' A missing NCM description does not drop the item: the user is warned and the item
            ' goes out with an all-zero NCM.
            If grdProdutos.Rows(i).Cells("colbNCMDesc").FormattedValue = "" Then
                ShowAlert("Problemas com NCM", mPNAlert.PNAlertType.Warning, ProdutoItem.CodigoProduto & vbNewLine & ProdutoItem.Descricao)
                ProdutoItem.NCM = "00000000"
            End If
            ProdutoItem.Unidade = grdProdutos.Rows(i).Cells("colbUnidade").FormattedValue.ToString  'UCom
            ProdutoItem.Quantidade = grdProdutos.Rows(i).Cells("colbQuantidade").FormattedValue.ToString  'QtdeCom
            ProdutoItem.ValorUnitario = grdProdutos.Rows(i).Cells("colbValorUnitario").FormattedValue.ToString 'ValUnitCom
            ProdutoItem.ValorTotal = grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue.ToString  'ValTotalCom
            ' Discount is what the line total falls short of list price: quantity 3 at unit 10,00
            ' with subtotal 27,00 gives 30,00 − 27,00 = 3,00, passed through Moeda.
            ProdutoItem.Desconto = Moeda(ProdutoItem.Quantidade * ProdutoItem.ValorUnitario - ProdutoItem.ValorTotal, "", -1)
            ProdutoItem.ICMS_Normal_BasePerc = grdProdutos.Rows(i).Cells("colbBaseICMS").FormattedValue.ToString  'vBase 
            ProdutoItem.ICMS_Normal_Perc = grdProdutos.Rows(i).Cells("colbAliquotaICMS").FormattedValue.ToString  'Perc Aliq_ICMS 'Alíquota do imposto. Informar o valor 18 para formatar o percentual de 18%.
            ' Base value is the base percentage of the line total and ICMS is the rate applied to
            ' that base: base 100 on total 50,00 gives 50,00, and rate 18 gives 9,00. If either
            ' grid value is not numeric, all four ICMS fields are forced to "0".
            If IsNumeric(ProdutoItem.ICMS_Normal_BasePerc) And IsNumeric(ProdutoItem.ICMS_Normal_Perc) Then
                ProdutoItem.ICMS_Normal_BaseValor = Moeda(ProdutoItem.ICMS_Normal_BasePerc * ProdutoItem.ValorTotal / 100, "", -1)   'vBase_ICMS
                ProdutoItem.ICMS_Normal_ValorICMS = Moeda(ProdutoItem.ICMS_Normal_BaseValor * ProdutoItem.ICMS_Normal_Perc / 100, "", -1)   'vICMS
            Else
                ProdutoItem.ICMS_Normal_BasePerc = "0"  'vBase 
                ProdutoItem.ICMS_Normal_Perc = "0" 'Perc Aliq_ICMS 'Alíquota do imposto. Informar o valor 18 para formatar o percentual de 18%.
                ProdutoItem.ICMS_Normal_BaseValor = "0"  'vBase_ICMS
                ProdutoItem.ICMS_Normal_ValorICMS = "0"  'vICMS
            End If
            ProdutoItem.MVA = grdProdutos.Rows(i).Cells("colbMVA").FormattedValue.ToString  'MVA
            ProdutoItem.ICMS_ST_Perc = grdProdutos.Rows(i).Cells("colbAliquotaICMSST").FormattedValue.ToString  'Perc 
            ProdutoItem.CSTPIS = grdProdutos.Rows(i).Cells("colbCSTPIS").FormattedValue.ToString  'CStPIS
            varNFCe.NFeProdutos.Add(ProdutoItem)
        Next

        varNFCe.NFeTotalizador.ValorFrete = "0"
        ' An empty discount box (a sale with no discount) counts as no discount.
        varNFCe.NFeTotalizador.ValorDesconto = If(IsNumeric(txtDescontoRS.Text), txtDescontoRS.Text * 1, 0)
        ' The note total is taken from the net-total label as displayed, not recomputed from the
        ' items.
        varNFCe.NFeTotalizador.ValorTotalNota = lblTotalLiquido.Text  'Valor total da NFe

        Return varNFCe
    End Function

    ''' <summary>
    ''' Returns True only when the reply ends in authorization, either directly or through the
    ''' duplicate-recovery path. The object is passed ByRef and is updated by LeiaXML and by the PDF
    ''' calls.
    ''' </summary>
    Private Function Imprime_NFCe(ByRef varNFCe As NFe_VeltaTia) As Boolean
        ' The folder must exist before the XML is written to C:\PNXML\DFe.xml below.
        MKDirSub("C:\PNXML", False)
        Dim ErrorMsg As String = ""
        Dim varAutorizado As Boolean = False
        Dim varDocDFe As New XDocument
        ' If XML generation fails, the error text is shown and nothing is sent, printed or
        ' recorded.
        If varNFCe.Gera_DFe_XML("C:\PNXML\DFe.xml", ErrorMsg, varDocDFe, True) Then
            varNFCe.Conector.Envia_DFe(3, Nothing)
            ' Two reply levels are checked: the web-service code must be "00" before the situation
            ' code is looked at; any other service code just shows the situation message.
            If varNFCe.Conector.Retorno_WS_Codigo = "00" Then
                If varNFCe.Conector.Retorno_Situacao_Codigo = "100" Then
                    varNFCe.LeiaXML("")
                    varNFCe.NFeDestinatario._Codigo = txtCodigoCliente.Text
                    ShowAlert("Autorizado.", mPNAlert.PNAlertType.Success, "")
                    varAutorizado = True
                ElseIf varNFCe.Conector.Retorno_Situacao_Codigo = "204" Then
                    'Duplicidade de NF-e consultar e resgatar DFe
                    Dim vPostInstr As Integer = InStr(varNFCe.Conector.Retorno_Situacao_Mensagem, "[chNFe:") 'Indo para o final, pegar NSU
                    If vPostInstr > 0 Then
                        ' The 44 characters after the marker are the access key.
                        Dim vChave As String = Somente_Numero(Mid(varNFCe.Conector.Retorno_Situacao_Mensagem, vPostInstr + 7, 44), "")
                        varNFCe.Conector.Solicita_DFe(vChave)
                        ' The recovered document counts as authorized only when this request
                        ' returns "01". Otherwise varAutorizado stays False and no alert is shown
                        ' for this path.
                        If varNFCe.Conector.Retorno_WS_Codigo = "01" Then
                            varNFCe.LeiaXML("")
                            ShowAlert("Autorizado.", mPNAlert.PNAlertType.Warning, "Com duplicidade.")
                            varAutorizado = True
                        End If
                    End If
                Else
                    ShowAlert(varNFCe.Conector.Retorno_Situacao_Mensagem, mPNAlert.PNAlertType.Warning, "")
                End If
            Else
                ShowAlert(varNFCe.Conector.Retorno_Situacao_Mensagem, mPNAlert.PNAlertType.Warning, "")
            End If
            ' The receipt is drawn and printed only for an authorized document. The result is
            ' recorded for every reply, a rejection included, and the function returns whether the
            ' document was authorized.
            If varAutorizado Then
                ' Receipts with more than 12 items use GeraNFCePDF with the left-logo header.
                ' Those with 12 or fewer use GeraNFCePDF2.
                If varNFCe.NFeProdutos.Count > 12 Then
                    varNFCe.GeraNFCePDF(NFe_VeltaTia.TipoCabechalhoNFCe.LogoEsquerdo, False)
                Else
                    varNFCe.GeraNFCePDF2("")
                End If

                Dim varPdf_Print As New Veltatia_PDF_Form
                ' Prints whatever file Conector.Path_DocumentoPDF names at this point.
                varPdf_Print.PDF_Print(varNFCe.Conector.Path_DocumentoPDF, "")
            End If
            varNFCe.Grava_AtualizacaoSefaz(vgADOComLoc)
            Return varAutorizado
        Else
            MsgBox(ErrorMsg, MsgBoxStyle.Information, "Aviso")
            Return False
        End If
    End Function
#End Region

    ''' <summary>
    ''' Deletion is blocked entirely while the product-code column is read-only. A blank row only
    ''' disables the delete button. A filled row needs a Yes to a prompt whose default button is No.
    ''' </summary>
    Private Sub Excluir_ItemGrdProdutos()
        If grdProdutos.Columns("colbCodigoProduto").ReadOnly = True Then Exit Sub
        Dim varRowIndex As Integer = grdProdutos.CurrentRow.Index
        If grdProdutos.Rows(varRowIndex).Cells("colbDescricao").FormattedValue <> "" Then
            Dim vResult As MsgBoxResult
            vResult = MsgBox("Confirma excluir item : " & vbNewLine & grdProdutos.Rows(varRowIndex).Cells("colbDescricao").FormattedValue & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirmação")
            If vResult = MsgBoxResult.No Then Exit Sub
        Else
            btnExcluirProduto.Enabled = False
            Exit Sub
        End If
        ' Any exception from the removal is ignored, and totals are recalculated either way.
        Try
            grdProdutos.Rows.Remove(grdProdutos.CurrentRow)
        Catch ex As Exception
        End Try
        Calcula_Total()
    End Sub

    ''' <summary>
    ''' Also attached to the editing text box of the code column, so Delete, F5 and F6 keep working
    ''' while that cell is in edit mode.
    ''' </summary>
    Private Sub grdProdutos_KeyDown(sender As Object, e As KeyEventArgs) Handles grdProdutos.KeyDown
        If e.KeyCode = Keys.Delete Then  'delete's
            Excluir_ItemGrdProdutos()
        End If
        If e.KeyCode = Keys.F5 Then  'gravar
            If btnGravar.Enabled Then Grava_Click()
        End If
        If e.KeyCode = Keys.F6 Then  'Imprimir
            ' F6 issues the document only while the print button is enabled and its caption reads
            ' "NFC-e".
            If btnImprimir.Text = "NFC-e" And btnImprimir.Enabled Then Imprime_NFCe_Click()
        End If
    End Sub

    ''' <summary>
    ''' The grid reuses its editing control between cells, so each handler is removed before being
    ''' added to avoid stacking duplicates. The value filter is removed again for columns that are
    ''' not numeric.
    ''' </summary>
    Private Sub grdProdutos_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles grdProdutos.EditingControlShowing
        Dim varColIndex As Integer = sender.CurrentCell.ColumnIndex
        Dim varTitulo As String = sender.Columns(varColIndex).Name
        If varTitulo = "colbCodigoProduto" Then
            ' Assumes these columns edit through a TextBox; any other editing control would make
            ' the CType cast throw.
            Dim tContro As TextBox = CType(e.Control, TextBox)
            RemoveHandler tContro.KeyPress, AddressOf txtEventosKey_Keypress
            AddHandler tContro.KeyPress, AddressOf txtEventosKey_Keypress
            RemoveHandler tContro.KeyDown, AddressOf grdProdutos_KeyDown
            AddHandler tContro.KeyDown, AddressOf grdProdutos_KeyDown
        End If
        If varTitulo = "colbQuantidade" Or varTitulo = "colbValorUnitario" Or varTitulo = "colbDesconto" Then
            Dim tContro As TextBox = CType(e.Control, TextBox)
            RemoveHandler tContro.KeyPress, AddressOf txtEditValor_Keypress
            AddHandler tContro.KeyPress, AddressOf txtEditValor_Keypress
        Else
            Dim tContro As TextBox = CType(e.Control, TextBox)
            RemoveHandler tContro.KeyPress, AddressOf txtEditValor_Keypress
        End If
    End Sub

    ''' <summary>
    ''' Typing "*" in the code cell turns what was typed so far into the quantity, with non-numeric
    ''' text counting as 1. So "3*" sets quantity 3, then clears the cell for the product code and
    ''' swallows the asterisk.
    ''' </summary>
    Private Sub txtEventosKey_Keypress(sender As Object, e As KeyPressEventArgs)
        If e.KeyChar.ToString = "*" Then
            Dim varValor As String = sender.text
            If Not IsNumeric(varValor) Then varValor = "1"
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQuantidade").Value = varValor
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbCodigoProduto").Value = ""
            sender.text = ""
            e.Handled = True
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only digits, backspace, dot and comma pass. A dot is turned into a comma, and a second comma
    ''' is replaced so the field holds at most one decimal separator.
    ''' </summary>
    Private Sub txtEditValor_Keypress(sender As Object, e As KeyPressEventArgs)
        If IsNumeric(e.KeyChar.ToString) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "." Or e.KeyChar = "," Then
            If e.KeyChar = "." Then e.KeyChar = ","
            If (InStr(sender.text, ",") <> 0 And e.KeyChar = ",") Then e.KeyChar = ""   'tirar 2 vezes o ","
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The search form is opened with an empty filter. Whatever code it leaves in lblCodigo is then
    ''' looked up, and focus is returned to this form's grid.
    ''' </summary>
    Private Sub btnAProdutos_Click(sender As Object, e As EventArgs) Handles btnAProdutos.Click, btnFindProdutos.Click
        fConsultaProdutos.vWhere = ""
        cForms.OpenModal(fConsultaProdutos)
        Procura_Produto(fConsultaProdutos.lblCodigo.Text, -1)
        fPrincipal.Select()
        Me.Select()
        grdProdutos.Select()
    End Sub
    Private Sub btnExcluirProduto_Click(sender As Object, e As EventArgs) Handles btnExcluirProduto.Click
        Excluir_ItemGrdProdutos()
    End Sub

    ''' <summary>
    ''' Button state follows the current row. A blank row disables delete. When the code column is
    ''' locked and the sale is not yet marked saved, search and delete follow btnGravar.
    ''' </summary>
    Private Sub grdProdutos_SelectionChanged(sender As Object, e As EventArgs) Handles grdProdutos.SelectionChanged
        If IsNothing(grdProdutos.CurrentRow) Then Exit Sub
        Dim varRowIndex As Integer = grdProdutos.CurrentRow.Index
        If grdProdutos.Rows(varRowIndex).Cells("colbDescricao").FormattedValue <> "" Then
            If grdProdutos.Columns("colbCodigoProduto").ReadOnly = True Then
                If LblGravado.Visible = False Then
                    btnFindProdutos.Enabled = btnGravar.Enabled
                    btnExcluirProduto.Enabled = btnGravar.Enabled
                End If
            Else
                btnExcluirProduto.Enabled = True
            End If
        Else
            btnExcluirProduto.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' F1 is handled on key-up and only opens the seller search when the current cell is in the
    ''' seller column.
    ''' </summary>
    Private Sub grdProdutos_KeyUp(sender As Object, e As KeyEventArgs) Handles grdProdutos.KeyUp
        If IsNothing(sender.CurrentCell) Then Exit Sub
        Dim varColIndex As Integer = sender.CurrentCell.ColumnIndex
        Dim varTitulo As String = sender.Columns(varColIndex).Name
        If e.KeyCode = Keys.F1 Then
            If varTitulo = "colbVendedor" Then btnFind_Vendedor()
        End If
    End Sub

    ''' <summary>
    ''' Reversal requires the "OpInternas.Estornar" permission for the company's CNPJ. After a
    ''' successful reversal the screen is cleared and btnACadastro is clicked.
    ''' </summary>
    Private Sub btnEstorno_Click(sender As Object, e As EventArgs) Handles btnEstorno.Click
        If Not Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "OpInternas.Estornar", MUsuarios.vgUsuario, vlADOCom) Then
            ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If
        If Grava_Estorno() Then
            ShowAlert("Estornado com Sucesso!", mPNAlert.PNAlertType.Success, "")
            Limpa_Tela()
            btnACadastro.PerformClick()
        End If
    End Sub

#Region "Grava DFe"
    ''' <summary>
    ''' The new number is the highest stored NumeroDFe for NFCe in this series plus one, passed
    ''' through cFormat.Digito6, and it is returned to the caller through vNumeroDFe. varCNF is
    ''' returned the same way and is randomized only when it arrives empty. Always returns True.
    ''' </summary>
    Private Function Grava_DFeXXXXX(ByRef vNumeroDFe As String, ByRef varCNF As String) As Boolean
        ' The series is escaped before being put into the SQL text: backslashes and single quotes
        ' are doubled.
        Dim vArrDFe As DataRow = vlADOCom.FindRow("Select Max(NumeroDFe) as 'MaxNumeroDFe' from dfec Where TipoDFe = 'NFCe' and SerieDFe = '" & Replace(Replace(varSerieDFe, "\", "\\"), "'", "''") & "'")
        vNumeroDFe = cFormat.Digito6(cFormat.Somente_Numero(vArrDFe.Item("MaxNumeroDFe").ToString, "0") + 1)
        If varCNF = "" Then varCNF = Format(cFuncoes.Randomize(1, 99999999), "00000000")
        Dim varrow As DataRow = vlADOCom.FindRow("dfec", "Id = 'New'")
        If lblIdOp.Text <> "" Then varrow("Id_Referencia") = "OPC-" & lblIdOp.Text
        varrow("CodigoDestinatario") = txtCodigoCliente.Text
        varrow("DataOperacao") = DateTime.Now
        varrow("DataEmissao") = DateTime.Now
        varrow("HoraEmissao") = DateTime.Now.TimeOfDay
        varrow("TipoDFe") = "NFCe"
        varrow("NumeroDFe") = vNumeroDFe
        varrow("SerieDFe") = varSerieDFe
        ' An existing CodigoNF on the row is kept; varCNF is written only when the row has none.
        If varrow("CodigoNF").ToString = "" Then varrow("CodigoNF") = varCNF
        varrow("ValorFrete") = Moeda(cCombobox.GetTexto(cboTele), "0,00", -1)
        varrow("ValorProdutos") = Moeda(lblSubTotal.Text, "0,00", -1)
        varrow("ValorDesconto") = Moeda(txtDescontoRS.Text, "0,00", -1)
        varrow("TotalNotaFiscal") = Moeda(lblTotalLiquido.Text, "0,00", -1)
        vlADOCom.UpdateRow(Nothing)
        ' The header's row id, read right after its update, links every item row through "DFE-"
        ' plus that id.
        Dim varID_DFec As Integer = vlADOCom.GetRowID()
        For i = 0 To grdProdutos.Rows.Count - 1
            Dim vrow As DataGridViewRow = grdProdutos.Rows(i)
            If vrow.Cells("colbDescricao").FormattedValue = "" Then Continue For
            varrow = vlADOCom.FindRow("dfei", "Id = 'New'")
            varrow("Id_Referencia") = "DFE-" & varID_DFec
            ' Item numbers follow grid positions, so skipped blank rows leave gaps: filled rows 0
            ' and 2 become items 1 and 3.
            varrow("Item") = i + 1
            varrow("CodigoProduto") = vrow.Cells("colbCodigoProduto").FormattedValue
            varrow("Descricao") = vrow.Cells("colbDescricao").FormattedValue
            varrow("CFOP") = vrow.Cells("colbCFOP").FormattedValue
            varrow("Quantidade") = vrow.Cells("colbQuantidade").FormattedValue
            varrow("Unidade") = vrow.Cells("colbUnidade").FormattedValue
            varrow("ValorUnitario") = Moeda(vrow.Cells("colbValorUnitario").FormattedValue, "0,00", -1)
            varrow("NCM") = vrow.Cells("colbNCM").FormattedValue
            varrow("PercDesconto") = Moeda(vrow.Cells("colbDesconto").FormattedValue, "0,00", -1)
            varrow("Subtotal") = Moeda(vrow.Cells("colbSubtotal").FormattedValue, "0,00", -1)
            vlADOCom.UpdateRow(Nothing)
        Next
        Return True
    End Function
#End Region

    ''' <summary>
    ''' Unit price and discount cannot be edited on rows whose description starts with "(P) -".
    ''' </summary>
    Private Sub grdProdutos_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdProdutos.CellBeginEdit
        Dim varColIndex As Integer = e.ColumnIndex.ToString * 1
        Dim varTitulo As String = sender.Columns(varColIndex).Name
        If varTitulo = "colbValorUnitario" Or varTitulo = "colbDesconto" Then
            If cFormat.Left(sender.Rows(sender.CurrentRow.Index).Cells("colbDescricao").FormattedValue, 5) = "(P) -" Then e.Cancel = True
        End If
    End Sub

#Region "Desconto NC"
    ''' <summary>
    ''' Checking the box asks for a logon with the "DescontoSuperior" access. A failed logon
    ''' unchecks it, which re-enters this handler with Checked false and does nothing. Unchecking
    ''' does not restore the caption or color.
    ''' </summary>
    Private Sub chkDesconto_CheckedChanged(sender As Object, e As EventArgs) Handles chkDesconto.CheckedChanged
        If chkDesconto.Checked Then
            fUsuarioLogon.varAcessoCod = "DescontoSuperior"
            fUsuarioLogon.varAcessoDescricao = "Desconto Superior"
            cForms.OpenModal(fUsuarioLogon)
            fPrincipal.Select()
            Me.Select()
            If Not fUsuarioLogon.varAcessoResult Then
                chkDesconto.Checked = False
            Else
                chkDesconto.Text = "Desconto autorizado"
                chkDesconto.ForeColor = Color.DarkGreen
            End If
            fUsuarioLogon.Close()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Clicking the form icon prints the operation through Imprime_OperacaoPDF3.
    ''' </summary>
    Private Sub picIcon_Click(sender As Object, e As EventArgs) Handles picIcon.Click
        Imprime_OperacaoPDF3()
    End Sub

    Private Sub grdProdutos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellContentClick

    End Sub
End Class
