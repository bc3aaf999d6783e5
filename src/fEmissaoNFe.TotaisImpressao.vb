' Keeps the products grid, discount fields and totals of an NF-e issuing form in step, checks
' product and volume rows, and issues the note. Totals are summed from the grid's subtotal,
' freight and other-expense columns. A discount typed as a percentage or as an amount is written
' into every product row, and the rows are summed again; when an amount does not survive rounding,
' the difference is taken off the largest row. Issuing asks for confirmation and checks the seller
' and the DF-e data before saving. After saving it links sale and installment records for
' operation 001, prints, and clears the screen.
Imports System.Xml
Imports System.Data
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Xml.Serialization
Imports System.Xml.Linq
Imports System.ServiceModel.Syndication
Imports System.Security.Cryptography
Imports System.ComponentModel


Partial Public Class fEmissaoNFe
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sums the net item subtotals, the original subtotals, freight and other expenses over all
    ''' rows. It then derives the discount fields and the final total. Rows whose net subtotal is
    ''' blank or not numeric add nothing to either subtotal. Example: original 100, net 90, freight
    ''' 5 gives a discount of 10, a percentage of 10 and a total of 95.
    ''' </summary>
    Private Sub Calcula_Total()
        Dim varSubtotal As Double = 0
        Dim varSubtotalL As Double = 0
        Dim varFrete As Double = 0
        Dim varOutrasDespesas As Double = 0
        For x As Integer = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(x).Cells("colbSubTotal").FormattedValue <> "" And
                IsNumeric(grdProdutos.Rows(x).Cells("colbSubTotal").FormattedValue) Then
                varSubtotalL = varSubtotalL + (cFormat.Moeda(grdProdutos.Rows(x).Cells("colbSubTotal").FormattedValue, "0") * 1)
                varSubtotal = varSubtotal + (cFormat.Moeda(grdProdutos.Rows(x).Cells("colbSubTotalOrig").FormattedValue, "0") * 1)
            End If
            If IsNumeric(grdProdutos.Rows(x).Cells("colbFrete").FormattedValue) Then
                varFrete = varFrete + (grdProdutos.Rows(x).Cells("colbFrete").FormattedValue * 1)
            End If
            If IsNumeric(grdProdutos.Rows(x).Cells("colbOutrasDesp").FormattedValue) Then
                varOutrasDespesas = varOutrasDespesas + (grdProdutos.Rows(x).Cells("colbOutrasDesp").FormattedValue * 1)
            End If
        Next
        lblSubTotal.Text = cFormat.Moeda(varSubtotal)
        lblTotalLiquido.Text = cFormat.Moeda(varSubtotalL)
        txtFrete.Text = cFormat.Moeda(varFrete)
        txtOutrasDespesas.Text = cFormat.Moeda(varOutrasDespesas)
        ' This must run before the total is overwritten below, because at this point
        ' lblTotalLiquido still holds the net item sum without freight and other expenses.
        txtDescontoRS.Text = cFormat.Moeda(lblSubTotal.Text - lblTotalLiquido.Text)
        ' A zero subtotal gives 0 instead of a division by zero.
        txtDscntPrcnt.Text = cFormat.Moeda(If(lblSubTotal.Text * 1 = 0, 0.0, (txtDescontoRS.Text / lblSubTotal.Text) * 100))
        ' The net label is replaced here by net items plus freight plus other expenses, so it no
        ' longer matches the discount base.
        lblTotalLiquido.Text = cFormat.Moeda(varSubtotalL + varFrete + varOutrasDespesas)
        mForms.cGridview.PaintReadOnly(grdProdutos)
    End Sub

    ''' <summary>
    ''' Writes the same discount value, which callers pass as the percentage text, into every row
    ''' that has a product code. Each such row is recomputed through Calcula_SubTotalItem. Rows
    ''' without a code are skipped.
    ''' </summary>
    Private Sub Calcula_DescontoItem(varDesconto As Double)
        For x As Integer = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(x).Cells("colbCodigoProduto").FormattedValue <> "" Then
                grdProdutos.Rows(x).Cells("colbDesconto").Value = cFormat.Moeda(varDesconto, "0,00")
                Calcula_SubTotalItem(x)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Absorbs a rounding leftover by lowering the net subtotal of the row with the largest one,
    ''' then recomputes the totals. The strict comparison keeps the first of equal maxima. Because
    ''' the search starts from 0, row 0 is chosen when no subtotal is above zero. Example: typed
    ''' 10,00 but rows sum to 9,99, so 0,01 is taken off that row and the discount becomes 10,00.
    ''' </summary>
    Private Sub Corrigi_ValorR(varCorrecao As Double)
        Dim varMax As Double = 0
        Dim varItem As Int32 = 0
        For x As Integer = 0 To grdProdutos.Rows.Count - 1
            If cFormat.Moeda(grdProdutos.Rows(x).Cells("colbSubTotal").FormattedValue, "0") > varMax Then
                varMax = grdProdutos.Rows(x).Cells("colbSubTotal").FormattedValue
                varItem = x
            End If
        Next
        grdProdutos.Rows(varItem).Cells("colbSubTotal").Value = cFormat.Moeda(grdProdutos.Rows(varItem).Cells("colbSubTotal").FormattedValue - varCorrecao, "0")
        Calcula_Total()
    End Sub

    Private Sub txtDscntPrcnt_TextChangeComplete(sender As Object, e As EventArgs) Handles txtDscntPrcnt.TextChangeComplete
        ' Nothing is applied while the subtotal is zero or empty; the "0,00" text means the labels
        ' use a comma decimal separator.
        If lblSubTotal.Text = "0,00" Or lblSubTotal.Text = "" Then Exit Sub
        ' Non-numeric input becomes 0 and anything above 100 is capped, so the value sent to the
        ' rows always lies between 0 and 100.
        If IsNumeric(txtDscntPrcnt.Text) = False Then txtDscntPrcnt.Text = "0"
        If txtDscntPrcnt.Text * 1 > 100 Then txtDscntPrcnt.Text = "100"
        Calcula_DescontoItem(txtDscntPrcnt.Text)
        Calcula_Total()
    End Sub

    ''' <summary>
    ''' Converts a discount amount into a percentage, applies that percentage to each row and
    ''' recomputes. Example: 15 of a 200 subtotal becomes 7,5 percent. The amount is first capped at
    ''' the subtotal.
    ''' </summary>
    Private Sub txtDscntR_TextChangeComplete(sender As Object, e As EventArgs) Handles txtDescontoRS.TextChangeComplete
        If lblSubTotal.Text = "0,00" Or lblSubTotal.Text = "" Then Exit Sub
        If IsNumeric(txtDescontoRS.Text) = False Then txtDescontoRS.Text = "0"
        If txtDescontoRS.Text * 1 > lblSubTotal.Text * 1 Then txtDescontoRS.Text = lblSubTotal.Text
        ' The typed amount is kept here because Calcula_Total rewrites txtDescontoRS from the
        ' rounded row values.
        Dim varDescontoN As Double = txtDescontoRS.Text
        txtDscntPrcnt.Text = cFormat.Moeda((txtDescontoRS.Text / lblSubTotal.Text) * 100)
        Calcula_DescontoItem(txtDscntPrcnt.Text)
        Calcula_Total()
        ' When per-row rounding changed the amount, the difference is pushed onto the largest row,
        ' so the shown discount matches what was typed.
        If txtDescontoRS.Text <> varDescontoN Then Corrigi_ValorR(cFormat.Moeda(varDescontoN - txtDescontoRS.Text, "0"))
    End Sub

    ''' <summary>
    ''' Removes the current row after a Yes answer, defaulting to No. A row without a description is
    ''' not removed; the delete button is disabled instead. Any exception from Remove is ignored,
    ''' and the totals are recomputed either way.
    ''' </summary>
    Private Sub Excluir_ItemGrdProdutos()
        Dim varLinha As Int32 = grdProdutos.CurrentRow.Index
        If grdProdutos.Rows(varLinha).Cells("colbDescricao").FormattedValue <> "" Then
            Dim varOp = MsgBox("Confirma excluir item : " & vbCrLf & grdProdutos.Rows(varLinha).Cells("colbDescricao").FormattedValue & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação")
            If varOp = vbNo Then Exit Sub
        Else
            btnExcluirProduto.Enabled = False
            Exit Sub
        End If
        Try
            grdProdutos.Rows.Remove(grdProdutos.CurrentRow)
        Catch ex As Exception
        End Try
        Calcula_Total()
    End Sub

    Private Sub grdProdutos_KeyDown(sender As Object, e As KeyEventArgs) Handles grdProdutos.KeyDown
        ' Delete works only while the product code column is editable, the same condition that
        ' enables the delete button.
        If e.KeyCode = Keys.Delete And grdProdutos.Columns("colbCodigoProduto").ReadOnly = False Then Excluir_ItemGrdProdutos()
    End Sub


    ''' <summary>
    ''' Opens the product search modally, then passes the code left in its label to Procura_Produto.
    ''' Focus is then moved back through the main form and this form to the grid.
    ''' </summary>
    Private Sub btnFindProdutos_Click(sender As Object, e As EventArgs) Handles btnFindProdutos.Click
        mForms.cForms.OpenModal(fConsultaProdutos)
        Procura_Produto(fConsultaProdutos.lblCodigo.Text)
        fPrincipal.Select()
        Me.Select()
        grdProdutos.Select()
    End Sub

    Private Sub btnExcluirProduto_Click(sender As Object, e As EventArgs) Handles btnExcluirProduto.Click
        Excluir_ItemGrdProdutos()
    End Sub

    ''' <summary>
    ''' Enables find and delete only when the selected row has a description and the code column is
    ''' editable. For an empty row only delete is disabled; find keeps its state.
    ''' </summary>
    Private Sub grdProdutos_SelectionChanged(sender As Object, e As EventArgs) Handles grdProdutos.SelectionChanged
        If (IsNothing(grdProdutos.CurrentRow) = True) Then Exit Sub
        Dim varLinha As Int32 = grdProdutos.CurrentRow.Index
        If grdProdutos.Rows(varLinha).Cells("colbDescricao").FormattedValue <> "" Then
            btnFindProdutos.Enabled = Not grdProdutos.Columns("colbCodigoProduto").ReadOnly
            btnExcluirProduto.Enabled = Not grdProdutos.Columns("colbCodigoProduto").ReadOnly
        Else
            btnExcluirProduto.Enabled = False
        End If
    End Sub

    Private Sub grdProdutos_KeyUp(sender As Object, e As KeyEventArgs) Handles grdProdutos.KeyUp
        Dim varNumC As Int32 = sender.CurrentCell.ColumnIndex
        Dim varNomeC As String = sender.Columns(varNumC).Name
    End Sub

    ''' <summary>
    ''' Fills the CFOP first, then requires at least one grid row. It stops at the first error, and
    ''' messages give 1-based row numbers. Rows without a description are skipped. Each other row
    ''' needs a CFOP, a CST and an NCM with exactly 8 digits once non-digits are dropped, for
    ''' example "8471.30.12".
    ''' </summary>
    Private Function Verifica_Dados() As Boolean
        PreencheCFOP()
        If grdProdutos.Rows.Count <= 0 Then
            mPNAlert.ShowAlert("Digite produtos.", mPNAlert.PNAlertType.Warning)
            Return False
        End If
        For x As Integer = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(x).Cells("colbDescricao").FormattedValue.ToString = "" Then Continue For
            If grdProdutos.Rows(x).Cells("colbCFOP").FormattedValue = "" Then
                mPNAlert.ShowAlert("Erro em CFOP:" & x + 1, mPNAlert.PNAlertType.Warning)
                Return False
            End If
            If grdProdutos.Rows(x).Cells("colbCST").FormattedValue = "" Then
                mPNAlert.ShowAlert("Erro em CST:" & x + 1, mPNAlert.PNAlertType.Warning)
                Return False
            End If
            If cFormat.Somente_Numero(grdProdutos.Rows(x).Cells("colbNCM").FormattedValue, "").Length <> 8 Then
                mPNAlert.ShowAlert("Erro de NCM:" & x + 1, mPNAlert.PNAlertType.Warning)
                Return False
            End If
            ' Only colours the NCM cell by lookup result; a code not found does not make the check
            ' fail.
            Procura_NCM(x)
        Next
        ' A volume row with all four cells empty is skipped. Otherwise volume, net weight and
        ' gross weight must be numeric and the species must not be empty.
        For x As Integer = 0 To grdVolumes.Rows.Count - 1
            With grdVolumes.Rows(x)
                Dim vlVerifica As String = .Cells("cVolVolume").FormattedValue
                vlVerifica = vlVerifica & .Cells("cVolEspecie").FormattedValue
                vlVerifica = vlVerifica & .Cells("cVolPesoLiquido").FormattedValue
                vlVerifica = vlVerifica & .Cells("cVolPesoBruto").FormattedValue
                If vlVerifica = "" Then Continue For
                If IsNumeric(.Cells("cVolVolume").FormattedValue) = False Then
                    mPNAlert.ShowAlert("Erro no volume :" & x + 1, mPNAlert.PNAlertType.Warning)
                    Return False
                End If
                If .Cells("cVolEspecie").FormattedValue = "" Then
                    mPNAlert.ShowAlert("Falta espécie do volume :" & x + 1, mPNAlert.PNAlertType.Warning)
                    Return False
                End If
                If IsNumeric(.Cells("cVolPesoLiquido").FormattedValue) = False Then
                    mPNAlert.ShowAlert("Erro no peso líquido :" & x + 1, mPNAlert.PNAlertType.Warning)
                    Return False
                End If
                If IsNumeric(.Cells("cVolPesoBruto").FormattedValue) = False Then
                    mPNAlert.ShowAlert("Erro no peso bruto :" & x + 1, mPNAlert.PNAlertType.Warning)
                    Return False
                End If
            End With
        Next
        Return True
    End Function

    ''' <summary>
    ''' Repeats the 8-digit NCM check and marks the cell red on failure. Otherwise it looks the
    ''' formatted code up in produtos_ncm, with single quotes doubled in the filter. vIDNew False is
    ''' treated as found: the cell turns dark green and takes the formatted code. Any other result
    ''' turns it red.
    ''' </summary>
    Private Sub Procura_NCM(varRProd As Int32)
        If cFormat.Somente_Numero(grdProdutos.Rows(varRProd).Cells("colbNCM").FormattedValue, "").Length <> 8 Then
            mPNAlert.ShowAlert("Erro de NCM:" & varRProd + 1, mPNAlert.PNAlertType.Warning)
            grdProdutos.Rows(varRProd).Cells("colbNCM").Style.ForeColor = Color.Red
            Exit Sub
        End If
        Dim varNCM As String = cFormat.NCM(grdProdutos.Rows(varRProd).Cells("colbNCM").FormattedValue)
        Dim vRow As DataRow = vlADOCom.FindRow("produtos_ncm", "Codigo = '" & varNCM.Replace("'", "''") & "'")
        If vlADOCom.vIDNew = False Then
            grdProdutos.Rows(varRProd).Cells("colbNCM").Style.ForeColor = Color.DarkGreen
            grdProdutos.Rows(varRProd).Cells("colbNCM").Value = varNCM
        Else
            grdProdutos.Rows(varRProd).Cells("colbNCM").Style.ForeColor = Color.Red
        End If
    End Sub


    ''' <summary>
    ''' Issues the note in order: confirmation, seller check, access log, CFOP fill, building the
    ''' DF-e and validating it. Then comes the test-mode branch or the save, followed by the sale,
    ''' receivable and installment links, printing and clearing.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim varOp = MsgBox("Confirma a emissão de NF-e ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação")
        If varOp = vbNo Then Exit Sub
        btnImprimir.Enabled = False
        ' The seller is required only when the NFe.ExigirVendedor setting, default "0", is on. In
        ' that case the tab holding the seller is shown.
        If mBDRaldevel.Config_VeltaTia2("NFe.ExigirVendedor", "0") And lblVendedor.Text = "" Then
            tabAbas.SelectedTab = TabPage2
            mPNAlert.ShowAlert("Falta selecionar o vendedor", mPNAlert.PNAlertType.Error)
            btnImprimir.Enabled = True
            Exit Sub
        End If
        Dim varLogX As String = "Impressão NF-e - " & lblOperacao.Text & " - " & txtCodigoCliente.Text & "-" & lblCliente.Text & " - Valor : " & lblTotalLiquido.Text
        cUsuario.Grava_Log_Acessos(MUsuarios.vgUsuario, mVariaveisG.vgEmpresaDados.CNPJ, Me.Text, "EmissaoNFe.Impressao", "", varLogX, mVariaveisG.vgADOComLoc)
        Dim varIDDf As Integer = 0
        PreencheCFOP()
        Dim vNFe As NFe_VeltaTia = DFe_PreencheDados()
        vNFe.vcEmpresaDados = mVariaveisG.vgEmpresaDados
        Dim varMsgX As String = ""
        Dim varModoTeste As Boolean = False
        ' Failed validation normally ends here. In test mode the user may continue; varModoTeste
        ' then skips the test XML block and goes on to the real save.
        If vNFe.Verifica_Dados(varMsgX) = False Then
            MsgBox(varMsgX, MsgBoxStyle.Information, "Aviso")
            btnImprimir.Enabled = True
            If LblModoteste.Visible = True Then
                Dim varTeste = MsgBox("Deseja continuar mesmo assim ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Intervenção técnica")
                If varTeste = vbNo Then Exit Sub
                varModoTeste = True
            Else
                Exit Sub
            End If
        End If
        ' Test mode without that override writes an XML file with fixed code, number and series.
        ' It returns without saving anything.
        If LblModoteste.Visible = True And varModoTeste = False Then
            Dim vNFeX = New XDocument
            vNFe.NFeIDE.CodigoNF = "12345678"
            vNFe.NFeIDE.NumeroNFe = "000001"
            vNFe.NFeIDE.SerieNFe = "001"
            If vNFe.Gera_DFe_XML("C:\PNXML\DFe.xml", varMsgX, vNFeX, True) = False Then
                mPNAlert.ShowAlert("Erro na NF-e", mPNAlert.PNAlertType.Error, varMsgX)
            Else
                mPNAlert.ShowAlert("NF-e gerada.", mPNAlert.PNAlertType.Success, "C:\PNXML\DFe.xml")
                MsgBox("Modo teste.", MsgBoxStyle.Information, "Aviso")
            End If
            Exit Sub
        End If
        ' NotaMini is True only when the operation is not 001 and stock is "SIM"; it is passed on
        ' to Grava_DFe.
        Dim NotaMini As Boolean = False
        If txtOpFiscal.Text = "001" Then
        Else
            If lblEstoque.Text = "SIM" Then
                NotaMini = True
            End If
        End If
        ' After this call varIDDf is used as the id of the saved DF-e record.
        If vNFe.Grava_DFe(mVariaveisG.vgADOComLoc, varIDDf, , NotaMini) Then
            If txtOpFiscal.Text = "001" Then
                If lblEstoque.Text = "SIM" Then
                    ' If the sale record cannot be written, the saved dfec row is kept but marked
                    ' as cancelled billing with series 998, and issuing stops.
                    If GravaOperacaoVenda(varIDDf) = False Then
                        vlADOCom.Comando_SQL("Update dfec Set NaturezaOperacao = '*Faturamento Cancelado*', SerieDFe = '998' Where Id = '" & varIDDf & "' ")
                        btnImprimir.Enabled = True
                        Exit Sub
                    End If
                    ' Payments, cash entries and receivables of the sale are tagged "NFe-" plus
                    ' the note number through the "OPC-" reference.
                    Dim varIDPag As String = "OPC-" & varIDOperacaoGravadaNow
                    If varIDPag <> "" Then
                        vlADOCom.Comando_SQL("Update pagamentos set DocumentoOrigem = 'NFe-" & vNFe.NFeIDE.NumeroNFe & "' where Id_Referencia = '" & varIDPag & "'")
                        vlADOCom.Comando_SQL("Update caixa_demonstrativo set NumeroDocumento = 'NFe-" & vNFe.NFeIDE.NumeroNFe & "' where Id_Referencia = '" & varIDPag & "'")
                        vlADOCom.Comando_SQL("Update contas_rp set NumeroDocumento = 'NFe-" & vNFe.NFeIDE.NumeroNFe & "' where Id_Referencia = '" & varIDPag & "'")
                    End If
                End If
                ' An existing internal operation gets the chosen customer, and also type EST when
                ' the reservation was fully billed. Its id then drives the installment step below.
                If lblIdOp.Text <> "" Then
                    Dim varSQL As String = "Update opinternac Set CodigoCliente = '" & txtCodigoCliente.Text.Replace("'", "''") & "', NomeCliente = '" & lblCliente.Text.Replace("'", "''") & "' where Id = '" & lblIdOp.Text.Replace("'", "''") & "' "
                    If lblReservaFaturouTudo.Text <> "" Then varSQL = "Update opinternac Set CodigoTipoOp = 'EST', CodigoCliente = '" & txtCodigoCliente.Text.Replace("'", "''") & "', NomeCliente = '" & lblCliente.Text.Replace("'", "''") & "' where Id = '" & lblIdOp.Text.Replace("'", "''") & "' "
                    vlADOCom.Comando_SQL(varSQL)
                    varIDOperacaoGravadaNow = lblIdOp.Text
                End If
                ' Each receivable of the operation becomes a duplicate numbered after the note.
                ' Example: note 000123 with two installments gives 000123-1 and 000123-2.
                If varIDOperacaoGravadaNow <> "" Then
                    Dim vTabela As DataTable = vlADOCom.FillTable("contas_rp", "Id_Referencia = 'OPC-" & varIDOperacaoGravadaNow.Replace("'", "''") & "'")
                    For r = 0 To vTabela.Rows.Count - 1
                        Dim vConta As New cContasRP.Conta
                        vConta.Vencimento = CDate(vTabela.Rows(r).Item("Vencimento"))
                        vConta.ValorParcela = CDbl(vTabela.Rows(r).Item("ValorParcela"))
                        Dim vDuplicata = New NFeDuplicata
                        vDuplicata.NumeroDupli = vNFe.NFeIDE.NumeroNFe & "-" & r + 1
                        vDuplicata.DataVenc = vConta.Vencimento
                        vDuplicata.ValorDupli = vConta.ValorParcela
                        vNFe.NFeDuplicatas.Add(vDuplicata)
                    Next
                    ' With installments present, the note is flagged as payment on credit and the
                    ' duplicates are saved. Receivables still lacking a document number get the
                    ' plain note number.
                    If vTabela.Rows.Count > 0 Then
                        vNFe.NFeIDE.IndPagamento = "1"
                        vNFe.Grava_DFe_Duplicatas(mVariaveisG.vgADOComLoc, varIDDf)
                        Dim varSQL As String = "Update contas_rp Set NumeroDocumento = '" & vNFe.NFeIDE.NumeroNFe & "' where Id_Referencia = 'OPC-" & varIDOperacaoGravadaNow.Replace("'", "''") & "' and (NumeroDocumento is null or NumeroDocumento = '') "
                        vlADOCom.Comando_SQL(varSQL)
                    End If
                End If
            End If

            ' The DF-e is already saved, so the screen is cleared even when printing fails, as
            ' issuing again would save it twice. Operation 003 also prints a credit voucher.
            If Imprime_NFe(vNFe) Then
                If txtOpFiscal.Text = "003" Then
                    Imprime_ValeCredito(vNFe.NFeIDE.NumeroNFe)
                End If
            End If
            Limpa_Tela()
        Else
            ' On a failed save the screen is kept and the DF-e's own message is shown.
            MsgBox("Erro ao gravar DF-e." & vbCrLf & vNFe.vcMensagem, MsgBoxStyle.Information, "Aviso")
        End If
        btnImprimir.Enabled = True
    End Sub
End Class
