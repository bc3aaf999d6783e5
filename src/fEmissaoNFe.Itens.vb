' Fills the customer and item grid of the NF-e issuing form: the customer comes from a CPF or a
' search dialog, and items come from a stored document (dfec/dfei) or an internal operation
' (opinternac/opinternai) loaded into grdProdutos, after which each row's subtotal and
' ICMS/ICMS-ST figures follow the user's edits. Procura_Produto fills a row and chains into
' Calcula_SubTotalItem, which calls Calcula_ImpostoItem when the subtotal changes and then
' Calcula_Total. Every lookup goes through the shared vlADOCom, whose vIDNew or vRowNew flag must
' be read right after its FindRow call to know whether a row was found. Procura_TipoOPI runs after
' a load so its locks see the loaded customer.
Imports SolviVo.mVariaveisG
Imports SolviVo.mFuncoes
Imports SolviVo.mForms
Imports SolviVo.cDFe
#Region "Importações"
Imports System.Data
#End Region
Partial Public Class fEmissaoNFe
    Inherits System.Windows.Forms.Form

#Region "Cliente"
    ''' <summary>
    ''' Looks up the customer by CPF and, on a match, hands the code to Procura_DestinatarioCod to
    ''' fill the rest of the customer data.
    ''' </summary>
    Private Sub Procura_DestinatarioCPF()
        txtCPF.Text = cFormat.Format_CPFCNPJ(txtCPF.Text, False)

        ' A non-empty CPF equal to the previous text needs no new lookup, which keeps the loaded
        ' customer from being cleared again.
        If txtCPF.Text = txtCPF.TextAnterior And txtCPF.Text <> "" Then
            Exit Sub
        End If
        ' Cleared before the lookup, so a CPF with no matching customer leaves both the code and
        ' the name empty.
        txtCodigoCliente.Text = ""
        lblCliente.Text = ""

        Dim vLinha As DataRow
        vLinha = vlADOCom.FindRow("clientes", "CPF = '" & EscapaTextoSQL(txtCPF.Text) & "'")
        ' vIDNew = False means FindRow found a row, so vLinha is only read in that case.
        If vlADOCom.vIDNew = False Then
            txtCodigoCliente.Text = vLinha.Item("Codigo").ToString
            Procura_DestinatarioCod()
        End If
    End Sub
    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        ' If the dialog returns no code, the current code is kept, but Procura_DestinatarioCod
        ' still runs below and re-reads that customer.
        Call cForms.OpenModal(fConsultaClientes)
        If fConsultaClientes.lblCodigo.Text <> "" Then
            txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        End If
        Call Procura_DestinatarioCod()
        ' Selecting the main form and then this one returns focus to this form after the modal
        ' dialog closes.
        fPrincipal.Select()
        Me.Select()
    End Sub
    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
    End Sub

#End Region
#Region "Procedimentos"
    ''' <summary>
    ''' Doubles each backslash and each single quote so the value can be placed between single
    ''' quotes in the SQL strings built here; for example O'Neil becomes O''Neil.
    ''' </summary>
    Private Function EscapaTextoSQL(varTexto As String) As String
        Return Replace(Replace(varTexto, "\", "\\"), "'", "''")
    End Function
    ''' <summary>
    ''' Loads document lblIdOp: the seller and customer from dfec, then one grid row per dfei item
    ''' whose Id_Referencia is "DFE-" followed by the id. lblIdOp must hold an integer, because the
    ''' assignment converts it.
    ''' </summary>
    Public Sub Procura_DFe()
        Dim vIdRegistro As Integer = Me.lblIdOp.Text

        grdProdutos.Rows.Clear()

        Dim vLinha As DataRow
        vLinha = vlADOCom.FindRow("dfec", "Id = '" & vIdRegistro & "'")
        ' Nothing is loaded when no dfec row exists, and the grid stays empty from the Clear
        ' above.
        If vlADOCom.vRowNew = vRowRet.Existe Then
            txtVendedor.Text = vLinha.Item("CodigoVendedor").ToString
            Procura_Vendedor()

            txtCodigoCliente.Text = vLinha.Item("ParticipanteId")
            Procura_DestinatarioCod()
            txtObservacao.Text = vLinha.Item("Observacao")

            '========================================================
            Dim vLinha2 As DataTable
            vLinha2 = vlADOCom.FillTable("dfei", "Id_Referencia = 'DFE-" & vIdRegistro & "'")

            Dim varIndex As Integer = 0
            Dim vxLinha As DataRow
            For vxRow As Integer = 0 To vLinha2.Rows.Count - 1
                vxLinha = vLinha2.Rows(vxRow)

                Dim varQtde As Double = 0
                varQtde = vxLinha("Quantidade")

                ' Procura_Produto fills the product's catalogue data and default price. The lines
                ' below then overwrite quantity, price, discount and subtotal with the stored item
                ' values.
                Call Procura_Produto(vxLinha.Item("CodigoProduto").ToString)
                grdProdutos.Rows(varIndex).Cells("colbQuantidade").Value = varQtde
                grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vxLinha.Item("ValorUnitario").ToString, "", -1)
                ' Gross value before the discount: a unit price of 12,50 and a quantity of 4 give
                ' 50,00 in colbSubTotalOrig. The stored Subtotal is copied as it is, not
                ' recomputed.
                Dim Vr100 As Double = vxLinha.Item("ValorUnitario") * vxLinha.Item("Quantidade")
                grdProdutos.Rows(varIndex).Cells("colbSubTotalOrig").Value = cFormat.Moeda(Vr100, "", -1)

                grdProdutos.Rows(varIndex).Cells("colbDesconto").Value = cFormat.Moeda(vxLinha.Item("PercDesconto").ToString, "0,00", -1)
                grdProdutos.Rows(varIndex).Cells("colbSubtotal").Value = cFormat.Moeda(vxLinha.Item("Subtotal").ToString, "", -1)
                ' colbPercBaseICMS was set by Procura_Produto. With a subtotal of 200 and a base
                ' of 60%, the ICMS base is 120.
                If IsNumeric(grdProdutos.Rows(varIndex).Cells("colbPercBaseICMS").FormattedValue) Then
                    grdProdutos.Rows(varIndex).Cells("colbBaseICMS").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbSubTotal").FormattedValue * (grdProdutos.Rows(varIndex).Cells("colbPercBaseICMS").FormattedValue / 100), "", -1)
                End If
                ' True recomputes the ICMS and ICMS-ST values from the base and the rate that were
                ' just set, instead of keeping the values in the cells.
                Call Calcula_ImpostoItem(varIndex, True)

                varIndex += 1
            Next

            ' Totals are computed once, after all rows are in place.
            Call Calcula_Total()

        End If

    End Sub
    ''' <summary>
    ''' Carrega na tela a operação (venda) lblIdOp: vendedor, cliente e os produtos com as
    ''' quantidades, preços e descontos gravados, e aplica as restrições do tipo da operação.
    ''' </summary>
    Public Sub Procura_Operacao()
        Dim vIdRegistro As Integer = Me.lblIdOp.Text

        grdProdutos.Rows.Clear()
        lblOpOrig.Text = ""
        lblReservaFaturouTudo.Text = ""

        Dim vLinha As DataRow
        ' Unlike the other lookups, this FindRow call is given the id directly and not a condition
        ' string.
        vLinha = vlADOCom.FindRow("opinternac", vIdRegistro)
        If vlADOCom.vRowNew = vRowRet.Existe Then
            lblOpOrig.Text = vLinha.Item("CodigoTipoOp").ToString
            txtVendedor.Text = vLinha.Item("CodigoVendedor").ToString
            Procura_Vendedor()

            txtCodigoCliente.Text = vLinha.Item("CodigoCliente").ToString
            Procura_DestinatarioCod()
            If vLinha.Item("Observacao").ToString <> "" Then txtObservacao.Text = vLinha.Item("Observacao").ToString

            Dim vLinha2 As New DataTable
            ' The items are read with a parameterized command, so the "OPC-" reference is passed
            ' as a value and not joined into the SQL text.
            Using vCmd As New MySql.Data.MySqlClient.MySqlCommand("Select * from opinternai Where Id_Referencia = @Ref", vlADOCom.vADOComLoc)
                vCmd.Parameters.AddWithValue("@Ref", "OPC-" & vIdRegistro)
                Using vAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(vCmd)
                    vAdapter.Fill(vLinha2)
                End Using
            End Using

            Dim varIndex As Integer = 0
            Dim vxLinha As DataRow
            For vxRow As Integer = 0 To vLinha2.Rows.Count - 1
                vxLinha = vLinha2.Rows(vxRow)
                ' Serviços não entram na NF-e.
                If vxLinha.Item("ProdutoServico").ToString = "S" Then Continue For

                Call Procura_Produto(vxLinha.Item("CodigoProduto").ToString)
                grdProdutos.Rows(varIndex).Cells("colbQuantidade").Value = vxLinha("Quantidade")
                grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vxLinha.Item("ValorUnitario").ToString, "", -1)
                Dim Vr100 As Double = vxLinha.Item("ValorUnitario") * vxLinha.Item("Quantidade")
                grdProdutos.Rows(varIndex).Cells("colbSubTotalOrig").Value = cFormat.Moeda(Vr100, "", -1)
                grdProdutos.Rows(varIndex).Cells("colbDesconto").Value = cFormat.Moeda(vxLinha.Item("Desconto_Perc").ToString, "0,00", -1)
                grdProdutos.Rows(varIndex).Cells("colbSubtotal").Value = cFormat.Moeda(vxLinha.Item("SubTotal").ToString, "", -1)
                If IsNumeric(grdProdutos.Rows(varIndex).Cells("colbPercBaseICMS").FormattedValue) Then
                    grdProdutos.Rows(varIndex).Cells("colbBaseICMS").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbSubTotal").FormattedValue * (grdProdutos.Rows(varIndex).Cells("colbPercBaseICMS").FormattedValue / 100), "", -1)
                End If
                Call Calcula_ImpostoItem(varIndex, True)

                varIndex += 1
            Next
            ' A reserva carregada inteira é faturada inteira.
            If lblOpOrig.Text = "VDR" Then lblReservaFaturouTudo.Text = "S"

            Call Calcula_Total()
            ' Runs last so that its client lock rule sees lblCliente already filled by
            ' Procura_DestinatarioCod.
            Call Procura_TipoOPI(lblOpOrig.Text)
        End If

    End Sub
    Private Sub Procura_Vendedor()
        ' The code is normalized by cFormat.Digito3 before being compared with the previous text
        ' and used in the query.
        txtVendedor.Text = cFormat.Digito3(txtVendedor.Text)

        If txtVendedor.Text = txtVendedor.TextAnterior And txtVendedor.Text <> "" Then
            Exit Sub
        End If
        ' Cleared first, so a code that matches no active seller leaves the name blank.
        lblVendedor.Text = ""

        ' Only users flagged both Ativo and Vendedor qualify; anyone else is treated as not found.
        Dim vWhere As String = "Where Codigo = '" & EscapaTextoSQL(txtVendedor.Text) & "' and Ativo = '1' and Vendedor = '1' "
        Dim vInner As String = ""

        Dim vSQL As String = "Select * from usuarios "
        vSQL = vSQL & vInner & vWhere

        Dim vLinha As DataRow
        vLinha = vlADOCom.FindRow(vSQL)
        If vlADOCom.vIDNew = False Then
            ' On a match, the code is replaced by the stored code.
            txtVendedor.Text = vLinha.Item("Codigo").ToString
            lblVendedor.Text = vLinha.Item("Nome").ToString
        End If
    End Sub
    ''' <summary>
    ''' Restores the default editable state before Procura_TipoOPI applies restrictions, so locks
    ''' from an earlier operation type do not carry over.
    ''' </summary>
    Private Sub Habilita_Controles()
        txtCodigoCliente.Enabled = True
        txtCPF.Enabled = True
        btnFindCliente.Enabled = True

        grdProdutos.ReadOnly = False
        For vRow As Integer = 0 To grdProdutos.Columns.Count - 1
            ' varColunasRead holds the design-time ReadOnly setting of each column, by column
            ' position. Quantity is then opened again.
            grdProdutos.Columns(vRow).ReadOnly = varColunasRead(vRow)
        Next
        grdProdutos.Columns("colbQuantidade").ReadOnly = False
        btnFindProdutos.Enabled = True
        btnExcluirProduto.Enabled = True
    End Sub
    ''' <summary>
    ''' Sets which parts of the form may be edited from the tipoopi row of the given code. An
    ''' unknown code leaves everything enabled by Habilita_Controles.
    ''' </summary>
    Private Sub Procura_TipoOPI(varCodigoOPI As String)
        Call Habilita_Controles()

        Dim vLinha As DataRow
        vLinha = vlADOCom.FindRow("tipoopi", "Codigo = '" & EscapaTextoSQL(varCodigoOPI) & "'")
        If vlADOCom.vIDNew = False Then
            ' The customer fields are locked only when a customer is already shown, so a blank
            ' customer can still be entered.
            If vLinha.Item("PermiteAlteracaoCliente").ToString = "N" And lblCliente.Text <> "" Then
                txtCodigoCliente.Enabled = False
                txtCPF.Enabled = False
                btnFindCliente.Enabled = False
            End If

            ' "N" locks the whole grid and the product search.
            If vLinha.Item("PermiteAlteracaoProdutos").ToString = "N" Then
                grdProdutos.ReadOnly = True
                btnFindProdutos.Enabled = False
            End If
            ' "E" keeps the existing items fixed (code, quantity, deletion and search are blocked)
            ' but leaves other columns, such as price and discount, editable.
            If vLinha.Item("PermiteAlteracaoProdutos").ToString = "E" Then
                grdProdutos.Columns("colbCodigoProduto").ReadOnly = True
                grdProdutos.Columns("colbQuantidade").ReadOnly = True
                btnExcluirProduto.Enabled = False
                btnFindProdutos.Enabled = False
            End If

        End If
    End Sub
    Private Sub grdProdutos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellEndEdit
        ' Routes a finished cell edit to the right recalculation, based on the column's Name.
        Dim varIndex As Integer = e.RowIndex.ToString * 1
        Dim varColunaIndex As Integer = e.ColumnIndex.ToString * 1
        Dim varColunaName As String = grdProdutos.Columns(varColunaIndex).Name
        Dim varValor As String = grdProdutos.Rows(varIndex).Cells(varColunaIndex).FormattedValue
        If varColunaName = "colbCodigoProduto" Then
            Call Procura_Produto(grdProdutos.Rows(varIndex).Cells("colbCodigoProduto").FormattedValue)

        End If
        If varColunaName = "colbQuantidade" Then
            ' A quantity that is not numeric, or is zero or negative, is reset to 1 before the
            ' subtotal is recalculated below.
            If Not IsNumeric(grdProdutos.Rows(varIndex).Cells("colbQuantidade").FormattedValue.ToString) Then
                grdProdutos.Rows(varIndex).Cells("colbQuantidade").Value = 1
            Else
                If grdProdutos.Rows(varIndex).Cells("colbQuantidade").FormattedValue * 1 <= 0 Then
                    grdProdutos.Rows(varIndex).Cells("colbQuantidade").Value = 1
                End If
            End If

        End If

        If varColunaName = "colbQuantidade" Or varColunaName = "colbValorUnitario" _
            Or varColunaName = "colbDesconto" Or varColunaName = "colbFrete" Or varColunaName = "colbOutrasDesp" Then
            Call Calcula_SubTotalItem(varIndex)
        End If
        If varColunaName = "colbBaseICMS" Or varColunaName = "colbAliquotaICMS" _
            Or varColunaName = "colbBaseICMSST" Or varColunaName = "colbAliquotaICMSST" Then
            Call Calcula_ImpostoItem(varIndex, True)
        End If
        ' When the user types a tax value, False only reformats it and keeps the typed amount
        ' instead of recomputing it from the base.
        If varColunaName = "colbValorICMS" Or varColunaName = "colbValorICMSST" Then
            Call Calcula_ImpostoItem(varIndex, False)
        End If
        If varColunaName = "colbNCM" Then
            Call Procura_NCM(varIndex)
        End If

    End Sub
    ''' <summary>
    ''' -1 is the index used when no row is given. A row with an empty description is left in place
    ''' and no alert is shown.
    ''' </summary>
    Private Sub RemoveProduto(varRIndex As Integer)
        If varRIndex = -1 Then
            Exit Sub
        End If
        If grdProdutos.Rows(varRIndex).Cells("colbDescricao").FormattedValue <> "" Then
            Call mPNAlert.ShowAlert("Produto não encontrado", mPNAlert.PNAlertType.Warning, "Excluído : " & grdProdutos.Rows(varRIndex).Cells("colbDescricao").FormattedValue)
            grdProdutos.Rows.Remove(grdProdutos.Rows(varRIndex))
            Call Calcula_Total()
        End If
    End Sub
    ''' <summary>
    ''' Fills the current grid row, or row 0 when there is none, from the product whose code or
    ''' barcode matches. It then sets the price, CST and ICMS data and chains into CFOP, NCM and
    ''' subtotal updates. An empty code removes the row.
    ''' </summary>
    Private Sub Procura_Produto(varCodigo As String)
        Dim vIndex As Integer = 0
        If Not IsNothing(grdProdutos.CurrentRow) Then
            vIndex = grdProdutos.CurrentRow.Index
        End If
        If varCodigo = "" Then
            RemoveProduto(vIndex)
            ' The last row gets its code cell blanked after the removal.
            grdProdutos.Rows(grdProdutos.Rows.Count - 1).Cells("colbCodigoProduto").Value = ""
            Exit Sub
        End If
        ' The typed value is normalized by cFormat.Digito6, and the result is matched against both
        ' the product code and the barcode.
        varCodigo = cFormat.Digito6(varCodigo)

        Dim vWhere As String = "Where (CodigoProduto = '" & EscapaTextoSQL(varCodigo) & "' or CodigoBarras = '" & EscapaTextoSQL(varCodigo) & "') "
        Dim vInner As String = ""

        ' The left join keeps products that have no tributacaoicms row, and it adds that table's
        ' columns to the same result row.
        vInner = vInner & "Left Join tributacaoicms On tributacaoicms.id = produtos.idicms "

        Dim vSQL As String = "Select * from produtos "
        vSQL = vSQL & vInner & vWhere


        Dim vLinha As DataRow
        vLinha = vlADOCom.FindRow(vSQL)
        ' A code that matches no product removes the product that was on the row.
        If vlADOCom.vIDNew = True Then
            RemoveProduto(vIndex)
            Exit Sub
        End If

        ' After a grid Clear, no row may be current. The single remaining row is made current so
        ' CurrentRow is not Nothing below.
        If IsNothing(grdProdutos.CurrentRow) And grdProdutos.Rows.Count = 1 Then
            grdProdutos.CurrentCell = grdProdutos.Rows(0).Cells("colbCodigoProduto")
        End If
        ' When the product is typed on the grid's last row, a blank row is inserted at that index
        ' and takes the product. The last row is pushed down so it stays free for the next entry.
        If grdProdutos.CurrentRow.Index = grdProdutos.Rows.Count - 1 Then
            grdProdutos.Rows.Insert(grdProdutos.Rows.Count - 1, "")
        End If

        grdProdutos.Rows(vIndex).Cells("colbCodigoProduto").Value = vLinha.Item("CodigoProduto").ToString
        grdProdutos.Rows(vIndex).Cells("colbDescricao").Value = vLinha.Item("Descricao").ToString
        ' The sale price is the default; lblTipoPreco "UCusto" or "MCusto" replaces it with the
        ' matching cost column.
        grdProdutos.Rows(vIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vLinha.Item("PrecoVenda").ToString, "", -1)
        If lblTipoPreco.Text = "UCusto" Then
            grdProdutos.Rows(vIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vLinha.Item("UCusto_NotaFiscalGeral").ToString, "", -1)
        End If
        If lblTipoPreco.Text = "MCusto" Then
            grdProdutos.Rows(vIndex).Cells("colbValorUnitario").Value = cFormat.Moeda(vLinha.Item("MCusto_NotaFiscalGeral").ToString, "", -1)
        End If
        grdProdutos.Rows(vIndex).Cells("colbUnidade").Value = vLinha.Item("Unidade").ToString
        grdProdutos.Rows(vIndex).Cells("colbQuantidade").Value = "1"
        grdProdutos.Rows(vIndex).Cells("colbDesconto").Value = "0"
        grdProdutos.Rows(vIndex).Cells("colbNCM").Value = vLinha.Item("NCM_SH").ToString
        grdProdutos.Rows(vIndex).Cells("colbTipoItem").Value = vLinha.Item("TipoItem").ToString
        ' CSOSN is the default. When CRT is "3", cstICMS is used instead.
        grdProdutos.Rows(vIndex).Cells("colbCST").Value = vLinha.Item("CSOSN").ToString
        If vgEmpresaDados.CRT = "3" Then
            grdProdutos.Rows(vIndex).Cells("colbCST").Value = vLinha.Item("cstICMS").ToString
        End If
        '==========================================================
        If grdProdutos.Rows(vIndex).Cells("colbTipoItem").FormattedValue = "00" Then
            ' For TipoItem "00", a CST of "0101" is changed to "0102".
            If grdProdutos.Rows(vIndex).Cells("colbCST").FormattedValue = "0101" Then
                grdProdutos.Rows(vIndex).Cells("colbCST").Value = "0102"
            End If
        End If
        '==========================================================

        Dim vCSTModelo As String = "C010,C060,C0500,C0201,C0202,"
        Dim vCST As String = grdProdutos.Rows(vIndex).Cells("colbCST").FormattedValue
        ' Each listed code is preceded by "C" and followed by a comma, so only whole codes match:
        ' "060" finds "C060,", while "06" finds nothing.
        If InStr(vCSTModelo, "C" & vCST & ",") Then
            grdProdutos.Rows(vIndex).Cells("colbAliquotaICMSST").Value = vLinha.Item("PercICMSST").ToString
            grdProdutos.Rows(vIndex).Cells("colbMVA").Value = vLinha.Item("MVA").ToString
        Else
            ' Outside the ST list, the base percentage and rate are loaded for every product when
            ' CRT is "3". Otherwise they are loaded only for CST "0101".
            If vgEmpresaDados.CRT = "3" Then
                grdProdutos.Rows(vIndex).Cells("colbPercBaseICMS").Value = vLinha.Item("BaseICMSTrib").ToString * 1
                grdProdutos.Rows(vIndex).Cells("colbAliquotaICMS").Value = vLinha.Item("PercICMSTrib").ToString
            Else
                If grdProdutos.Rows(vIndex).Cells("colbCST").FormattedValue = "0101" Then
                    grdProdutos.Rows(vIndex).Cells("colbPercBaseICMS").Value = vLinha.Item("BaseICMSTrib").ToString * 1
                    grdProdutos.Rows(vIndex).Cells("colbAliquotaICMS").Value = vLinha.Item("PercICMSTrib").ToString
                End If
            End If
        End If

        ' Fiscal operations "015", "049" and "050" override the CST just chosen, with "0900", or
        ' "090" when CRT is "3".
        If txtOpFiscal.Text = "015" Or txtOpFiscal.Text = "049" Or txtOpFiscal.Text = "050" Then
            grdProdutos.Rows(vIndex).Cells("colbCST").Value = "0900"
            If vgEmpresaDados.CRT = "3" Then
                grdProdutos.Rows(vIndex).Cells("colbCST").Value = "090"
            End If
        End If

        ' The CFOP and NCM are updated before the subtotal, and the subtotal triggers the tax and
        ' total recalculation.
        Call Atualiza_CFOPs(vIndex)
        Call Procura_NCM(vIndex)
        Call Calcula_SubTotalItem(vIndex)
    End Sub
    ''' <summary>
    ''' Recomputes a row's gross value, discounted subtotal and ICMS base, then the tax when the
    ''' subtotal changed, and then the form totals.
    ''' </summary>
    Private Sub Calcula_SubTotalItem(varIndex As Integer)
        Dim varVlUnitSemDesc As Double = 0
        If IsNumeric(grdProdutos.Rows(varIndex).Cells("colbValorUnitario").FormattedValue) Then
            ' Up to two trailing "0" characters are trimmed from the formatted text: "12,3400"
            ' becomes "12,34", and "12,3450" becomes "12,345".
            Dim VUnit As String = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbValorUnitario").FormattedValue, "0", 4)
            varVlUnitSemDesc = VUnit
            If cFormat.Rigth(VUnit, 1) = "0" Then
                VUnit = Mid(VUnit, 1, VUnit.Length - 1)
            End If
            If cFormat.Rigth(VUnit, 1) = "0" Then
                VUnit = Mid(VUnit, 1, VUnit.Length - 1)
            End If
            grdProdutos.Rows(varIndex).Cells("colbValorUnitario").Value = VUnit
        End If

        ' Rows with no product code are left as they are and do not trigger Calcula_Total.
        If grdProdutos.Rows(varIndex).Cells("colbCodigoProduto").FormattedValue <> "" Then
            Dim varPercDesc As Double = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbDesconto").FormattedValue, "", -1)
            Dim varQtde As Double = grdProdutos.Rows(varIndex).Cells("colbQuantidade").FormattedValue
            ' If the unit price was not numeric, varVlUnitSemDesc stays 0, so the gross value and
            ' the subtotal become 0.
            Dim varVlUnit As Double = cFormat.Moeda(varVlUnitSemDesc * varQtde, "", -1)
            Dim varSubTotalAnt As Double = 0
            If IsNumeric(grdProdutos.Rows(varIndex).Cells("colbSubTotal").FormattedValue) Then
                varSubTotalAnt = grdProdutos.Rows(varIndex).Cells("colbSubTotal").FormattedValue
            End If
            ' Subtotal is the gross value minus the discount percentage: a quantity of 3 at 10,00
            ' with 5% gives 30,00 − 1,50 = 28,50.
            grdProdutos.Rows(varIndex).Cells("colbSubTotal").Value = cFormat.Moeda(varVlUnit - cFormat.Moeda(varVlUnit / 100 * varPercDesc, "", -1), "", -1)
            If IsNumeric(grdProdutos.Rows(varIndex).Cells("colbPercBaseICMS").FormattedValue) Then
                grdProdutos.Rows(varIndex).Cells("colbBaseICMS").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbSubTotal").FormattedValue * (grdProdutos.Rows(varIndex).Cells("colbPercBaseICMS").FormattedValue / 100), "", -1)
            End If
            grdProdutos.Rows(varIndex).Cells("colbSubTotalOrig").Value = cFormat.Moeda(varVlUnit, "", -1)

            ' The tax is recomputed only when the subtotal actually changed, so tax values the
            ' user typed survive edits that leave the subtotal the same, such as freight.
            If grdProdutos.Rows(varIndex).Cells("colbSubTotal").FormattedValue * 1 <> varSubTotalAnt Then
                Call Calcula_ImpostoItem(varIndex, True)
            End If

            ' Freight, other expenses and IPI are only reformatted here and do not change the
            ' subtotal.
            grdProdutos.Rows(varIndex).Cells("colbFrete").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbFrete").FormattedValue, "", -1)
            grdProdutos.Rows(varIndex).Cells("colbOutrasDesp").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbOutrasDesp").FormattedValue, "", -1)
            grdProdutos.Rows(varIndex).Cells("colbIPI").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbIPI").FormattedValue, "", -1)

            Call Calcula_Total()
        End If
    End Sub
    ''' <summary>
    ''' With varRecalculando True, computes ICMS and ICMS-ST as base × rate / 100; a base of 120 and
    ''' a rate of 18 give 21,60. In every case, all six tax cells are then reformatted.
    ''' </summary>
    Private Sub Calcula_ImpostoItem(varIndex As Integer, varRecalculando As Boolean)
        If varRecalculando = True Then
            '== Base ICMS tem Valor
            If IsNumeric(grdProdutos.Rows(varIndex).Cells("colbBaseICMS").FormattedValue) And IsNumeric(grdProdutos.Rows(varIndex).Cells("colbAliquotaICMS").FormattedValue) Then
                grdProdutos.Rows(varIndex).Cells("colbValorICMS").Value = cFormat.Moeda((grdProdutos.Rows(varIndex).Cells("colbBaseICMS").FormattedValue * grdProdutos.Rows(varIndex).Cells("colbAliquotaICMS").FormattedValue) / 100, "", -1)
                ' For CST "0101", the company's SimplesNacionalPerc replaces the row's rate.
                If grdProdutos.Rows(varIndex).Cells("colbCST").FormattedValue = "0101" Then
                    If Not IsNumeric(vgEmpresaDados.SimplesNacionalPerc) Then
                        ' A non-numeric percentage is written back as 0 on the shared
                        ' vgEmpresaDados, so later rows also see 0 and the ICMS value becomes 0.
                        vgEmpresaDados.SimplesNacionalPerc = 0
                    End If
                    grdProdutos.Rows(varIndex).Cells("colbValorICMS").Value = cFormat.Moeda((grdProdutos.Rows(varIndex).Cells("colbBaseICMS").FormattedValue * vgEmpresaDados.SimplesNacionalPerc) / 100, "", -1)
                End If
            End If
            '== Base ICMSST tem Valor
            If IsNumeric(grdProdutos.Rows(varIndex).Cells("colbBaseICMSST").FormattedValue) And IsNumeric(grdProdutos.Rows(varIndex).Cells("colbAliquotaICMSST").FormattedValue) Then
                grdProdutos.Rows(varIndex).Cells("colbValorICMSST").Value = cFormat.Moeda((grdProdutos.Rows(varIndex).Cells("colbBaseICMSST").FormattedValue * grdProdutos.Rows(varIndex).Cells("colbAliquotaICMSST").FormattedValue) / 100, "", -1)
            End If
        End If

        grdProdutos.Rows(varIndex).Cells("colbBaseICMS").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbBaseICMS").FormattedValue, "", -1)
        ' The rate cells are formatted with 1 as the last argument, while the money cells use -1.
        grdProdutos.Rows(varIndex).Cells("colbAliquotaICMS").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbAliquotaICMS").FormattedValue, "", 1)
        grdProdutos.Rows(varIndex).Cells("colbValorICMS").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbValorICMS").FormattedValue, "", -1)

        grdProdutos.Rows(varIndex).Cells("colbBaseICMSST").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbBaseICMSST").FormattedValue, "", -1)
        grdProdutos.Rows(varIndex).Cells("colbAliquotaICMSST").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbAliquotaICMSST").FormattedValue, "", 1)
        grdProdutos.Rows(varIndex).Cells("colbValorICMSST").Value = cFormat.Moeda(grdProdutos.Rows(varIndex).Cells("colbValorICMSST").FormattedValue, "", -1)

    End Sub
#End Region
End Class
