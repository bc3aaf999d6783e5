Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Routes each finished edit by column name. The quantity fix below runs before the subtotal
    ''' step, so the subtotal always uses a quantity of at least 1. A code edit starts a product
    ''' lookup, and vendor or technician edits start their own lookups.
    ''' </summary>
    Private Sub grdProdutos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellEndEdit
        Dim vRIndex As Integer = CDbl(e.RowIndex.ToString) * 1
        Dim vCIndex As Integer = CDbl(e.ColumnIndex.ToString) * 1

        Dim varCampo As String = grdProdutos.Columns(vCIndex).Name
        Dim varValorF As String = grdProdutos.Rows(vRIndex).Cells(vCIndex).FormattedValue

        If varCampo = "colbCodigoProduto" Then
            ' The code is copied into a local before BeginInvoke, so the deferred lookup gets the
            ' text captured in CellValidating even if that field is reset before the call runs.
            ' BeginInvoke delays the lookup until this event has returned and the row exists.
            If grdProdutos.Rows(vRIndex).IsNewRow Then
                ' Under Mono the new row becomes a row, with the typed code, only after this event.
                Dim varCodigoNovaLinha As String = varValorNovaLinha
                Me.BeginInvoke(Sub() Procura_Produto(varCodigoNovaLinha, vRIndex))
            Else
                ' On an existing row the cell already holds the typed code, so it is read
                ' directly.
                Call Procura_Produto(grdProdutos.Rows(vRIndex).Cells("colbCodigoProduto").FormattedValue, vRIndex)
            End If
        End If

        If varCampo = "colbQuantidade" Then
            ' A non-numeric quantity becomes 1. A zero or negative one, such as "-2", also becomes
            ' 1.
            If IsNumeric(grdProdutos.Rows(vRIndex).Cells("colbQuantidade").FormattedValue.ToString) = False Then
                grdProdutos.Rows(vRIndex).Cells("colbQuantidade").Value = 1
            Else
                If grdProdutos.Rows(vRIndex).Cells("colbQuantidade").FormattedValue * 1 <= 0 Then
                    grdProdutos.Rows(vRIndex).Cells("colbQuantidade").Value = 1
                End If
            End If
        End If

        If varCampo = "colbQuantidade" Or varCampo = "colbValorUnitario" Or varCampo = "colbDesconto" Then
            Call Calcula_SubTotalItem(vRIndex)
        End If

        If varCampo = "colbVendedor" Then
            Call Procura_VendedorGrdProdutos()
        End If

        If varCampo = "colbTecnico" Then
            Call Procura_TecnicoGrdProdutos(-1)
        End If
    End Sub

    ''' <summary>
    ''' Sets up the shared pGeral search over active salespeople and opens it modally. A blank
    ''' lblCodigo means nothing was picked, and the current row is left unchanged.
    ''' </summary>
    Private Sub btnFind_Vendedor()


        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Vendedores"
        pGeral.vTabela = "usuarios"
        pGeral.vWhere = "And Ativo = '1' And Vendedor = '1' "
        pGeral.vCampoLike = "Nome"
        pGeral.Processa_Pesquisa()
        Call cForms.OpenModal(pGeral)

        If pGeral.lblCodigo.Text <> "" Then
            Dim vLinha As Integer = grdProdutos.CurrentRow.Index
            grdProdutos.Rows(vLinha).Cells("colbVendedor").Value = pGeral.lblDescricao.Text
            grdProdutos.Rows(vLinha).Cells("colbCodVendedor").Value = pGeral.lblCodigo.Text
        End If

        ' pGeral is disposed only after its labels have been read, so the selection must be copied
        ' before this line.
        pGeral.Dispose()

        ' Focus goes back to the main form and then to this one after the modal search closes.
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Loads a "dfec" record into the form: its client, vendor and items. Setting lblOpOrig to
    ''' "DFe" makes Procura_Produto skip the promotional price check for these items.
    ''' </summary>
    Public Sub Procura_DFe(varIdDFe As Integer)
        Dim DrDFe As DataRow = vlADOCom.FindRow("dfec", "Id = '" & varIdDFe & "'")
        Call Procura_Cliente(DrDFe("ParticipanteId").ToString, False)
        txtVendedor.Text = DrDFe("CodigoVendedor").ToString
        Call Procura_Vendedor()
        lblOpOrig.Text = "DFe"
        cboTele.SelectedIndex = 0

        Dim DtProds As DataTable = vlADOCom.FillTable("dfei", "Id_Referencia = 'DFE-" & varIdDFe & "'")
        ' Procura_Produto with -1 targets the current row and inserts a row above the new row when
        ' the current row is the last. The loop then writes into row r by index.
        grdProdutos.CurrentCell = grdProdutos.Rows(0).Cells("colbCodigoProduto")

        For r = 0 To DtProds.Rows.Count - 1
            DrDFe = DtProds.Rows(r)
            Call Procura_Produto(DrDFe("CodigoProduto"), -1)
            grdProdutos.Rows(r).Cells("colbQuantidade").Value = DrDFe("Quantidade").ToString
            grdProdutos.Rows(r).Cells("colbDesconto").Value = cFormat.Moeda(DrDFe("PercDesconto").ToString, "0,00", -1)

            grdProdutos.Rows(r).Cells("colbValorUnitario").Value = DrDFe("ValorUnitario").ToString
            Call Calcula_SubTotalItem(r)

            ' When the stored item has a discount value, the stored subtotal is kept and the
            ' percentage is derived back from it. For 3 × 10,00 = 30,00 with a stored subtotal of
            ' 28,00, the discount is 2,00 and the rate is 0,0667.
            If IsNumeric(DrDFe("ValorDesconto")) Then
                If DrDFe("ValorDesconto") > 0 Then
                    grdProdutos.Rows(r).Cells("colbSubtotal").Value = DrDFe("Subtotal").ToString
                    Dim varSubtotal As String = grdProdutos.Rows(r).Cells("colbSubtotal").FormattedValue
                    Dim varTotalItem As Double = grdProdutos.Rows(r).Cells("colbQuantidade").FormattedValue * grdProdutos.Rows(r).Cells("colbValorUnitario").FormattedValue
                    Dim varValorDesconto As Double = varTotalItem - (grdProdutos.Rows(r).Cells("colbSubtotal").FormattedValue * 1)
                    Dim varPercDesconto As Double = varValorDesconto / varTotalItem
                    Dim varMascara As String = "00000"
                    ' Mid(varMascara, 1, d) gives masks "0.0" through "0.0000". The percentage is
                    ' tried as 6,7, then 6,67, 6,667 and 6,6667, stopping at the first one whose
                    ' recalculated subtotal formats the same as the stored one.
                    For d = 1 To 4
                        grdProdutos.Rows(r).Cells("colbDesconto").Value = Format(varPercDesconto * 100, "0." & Mid(varMascara, 1, d))
                        Call Calcula_SubTotalItem(r)
                        If cFormat.Moeda(varSubtotal, "", -1) = cFormat.Moeda(grdProdutos.Rows(r).Cells("colbSubtotal").FormattedValue, "", -1) Then
                            Exit For
                        End If
                    Next
                    ' The stored subtotal is written back even when none of the four precisions
                    ' matched, so the grid shows the stored value.
                    grdProdutos.Rows(r).Cells("colbSubtotal").Value = cFormat.Moeda(varSubtotal, "", -1)
                End If

            End If

        Next

        ' Totals are recomputed once, after all rows are filled.
        Call Calcula_Total()

    End Sub

    ''' <summary>
    ''' Reloads a stored operation whose id is in lblIdOp. Limpa_Tela clears the screen, so the id
    ''' is saved first and restored right after.
    ''' </summary>
    Public Sub Procura_Operacao()
        Dim varIdOp As String = lblIdOp.Text

        Call Limpa_Tela()

        lblIdOp.Text = varIdOp
        Dim DrOp As DataRow = vlADOCom.FindRow("opinternac", "Id = '" & varIdOp & "' ")

        lblOpOrig.Text = DrOp("CodigoTipoOp")
        ' Type codes starting with "V" open with the grid and product buttons locked. LblGravado
        ' is shown, and later decides whether payments are loaded.
        If cFormat.Left(lblOpOrig.Text, 1) = "V" Then
            grdProdutos.ReadOnly = True
            btnFindProdutos.Enabled = False
            btnExcluirProduto.Enabled = False

            LblGravado.Visible = True

        End If

        txtVendedor.Text = DrOp("CodigoVendedor").ToString
        Call Procura_Vendedor()


        Call cCombobox.SetIndex(cboTele, cFormat.Moeda(DrOp("ValorTele").ToString, "", -1), 0)

        Call Procura_Cliente(DrOp("CodigoCliente"), False)

        txtObservacao.Text = DrOp("Observacao")

        '  _________ Buscando Produtos da Op

        Dim ProdSql As String = "Select *, usuarios.nome as NomeVendedor from opinternai left join usuarios on opinternai.CodigoVendedor = usuarios.codigo"
        ' Items are joined with usuarios to get each line's vendor name. They are matched by the
        ' reference "OPC-" followed by the operation id.
        ProdSql = ProdSql & " Where opinternai.Id_Referencia = 'OPC-" & varIdOp & "' "

        Dim DtProds As DataTable = vlADOCom.FillTable(ProdSql)

        For r = 0 To DtProds.Rows.Count - 1
            ' The value before discount is unit price × quantity. For example, 2 × 15,50 = 31,00,
            ' which is stored in colbSubTotalOrig.
            Dim varVrItem As Double = DtProds.Rows(r)("ValorUnitario") * DtProds.Rows(r)("Quantidade")
            ' Rows are written by index r. This matches the added row only when the grid held no
            ' other rows before the loop.
            grdProdutos.Rows.Add()
            grdProdutos.Rows(r).Cells("colbId").Value = DtProds.Rows(r)("Id").ToString
            grdProdutos.Rows(r).Cells("colbItem").Value = DtProds.Rows(r)("Item").ToString
            grdProdutos.Rows(r).Cells("colbCodigoProduto").Value = DtProds.Rows(r)("CodigoProduto").ToString
            ' The catalog lookup fills the tax and type columns. The stored description, quantity,
            ' price and discount then overwrite what it set, including any promotional price
            ' accepted in its prompt.
            Call Procura_Produto(grdProdutos.Rows(r).Cells("colbCodigoProduto").FormattedValue, r)
            grdProdutos.Rows(r).Cells("colbDescricao").Value = DtProds.Rows(r)("DescricaoProduto").ToString
            grdProdutos.Rows(r).Cells("colbQuantidade").Value = DtProds.Rows(r)("Quantidade").ToString
            grdProdutos.Rows(r).Cells("colbUnidade").Value = DtProds.Rows(r)("Unidade").ToString
            grdProdutos.Rows(r).Cells("colbValorUnitario").Value = cFormat.Moeda(DtProds.Rows(r)("ValorUnitario").ToString, "", -1)
            grdProdutos.Rows(r).Cells("colbValorUnitarioOriginal").Value = cFormat.Moeda(DtProds.Rows(r)("ValorUnitario").ToString, "", -1)
            grdProdutos.Rows(r).Cells("colbDesconto").Value = cFormat.Moeda(DtProds.Rows(r)("Desconto_Perc").ToString, "", -1)
            grdProdutos.Rows(r).Cells("colbSubtotal").Value = cFormat.Moeda(DtProds.Rows(r)("Subtotal").ToString, "", -1)
            grdProdutos.Rows(r).Cells("colbSubTotalOrig").Value = cFormat.Moeda(varVrItem.ToString, "", -1)

            grdProdutos.Rows(r).Cells("colbCodVendedor").Value = DtProds.Rows(r)("CodigoVendedor").ToString
            grdProdutos.Rows(r).Cells("colbVendedor").Value = DtProds.Rows(r)("NomeVendedor").ToString

            If DtProds.Rows(r)("CodigoTecnico").ToString <> "" Then
                grdProdutos.Rows(r).Cells("colbTecnico").Value = DtProds.Rows(r)("CodigoTecnico").ToString
                Call Procura_TecnicoGrdProdutos(r)
            End If

            If DtProds.Rows(r)("ItemAdicional").ToString = "1" Then
                grdProdutos.Rows(r).Cells("colbItemAdicional").Value = True
            Else
                grdProdutos.Rows(r).Cells("colbItemAdicional").Value = False
            End If

            ' Retorno is kept twice: an editable value and a copy of what was stored.
            If IsNumeric(DtProds.Rows(r)("Retorno").ToString) Then
                grdProdutos.Rows(r).Cells("colbRetorno").Value = DtProds.Rows(r)("Retorno").ToString * 1
                grdProdutos.Rows(r).Cells("colbRetornoGravado").Value = DtProds.Rows(r)("Retorno").ToString * 1
            End If
        Next

        ' Payment descriptions are joined with ", " and the leading two characters are cut off.
        ' "Dinheiro" and "Pix" give ", Dinheiro, Pix", then "Dinheiro, Pix".
        If LblGravado.Visible = False Then
            Dim DtPagto As DataTable = vlADOCom.FillTable("pagamentos", "Id_Referencia = 'OPC-" & varIdOp & "' ")
            lblFormaPgto.Text = ""
            For r = 0 To DtPagto.Rows.Count - 1
                lblFormaPgto.Text = lblFormaPgto.Text & ", " & DtPagto.Rows(r)("DescricaoPagamento").ToString
            Next
            If lblFormaPgto.Text <> "" Then lblFormaPgto.Text = lblFormaPgto.Text.Substring(2)
            pnlPagamento.Visible = True

        End If

        ' The stored type code sets the operation mode. "EST" also disables saving, printing and
        ' the side menu.
        Select Case DrOp("CodigoTipoOp").ToString
            Case "PRE"
                btnACadastro.PerformClick()
            Case "ORC"
                btnAOrcamento.PerformClick()
            Case "VDR"
                LblOperacao.Text = "Venda Reserva"
                btnAReserva.PerformClick()
            Case "VND"
                LblOperacao.Text = "Pedido"
                Call Vender_Click(Nothing)
            Case "EST"
                LblOperacao.Text = "Estorno"
                btnGravar.Enabled = False
                btnImprimir.Enabled = False
                LblOperacao.ForeColor = Color.Firebrick
                btnGravar.Text = "Reserva"
                pnlMenuL.Enabled = False
        End Select

        ' Procura_TipoOPI calls Habilita_Controles, which enables btnFindProdutos. Its state is
        ' saved here and restored afterwards, so a "V" operation keeps the button disabled.
        Dim varBtnEnabledCopy As Boolean = btnFindProdutos.Enabled
        Call Procura_TipoOPI(DrOp("CodigoTipoOp").ToString)
        btnFindProdutos.Enabled = varBtnEnabledCopy

        Call Calcula_Total()
    End Sub

    ''' <summary>
    ''' Resets the controls to the editable baseline that Procura_TipoOPI then narrows. Column
    ''' read-only flags come from varColunasRead by index. Quantity is always made editable, and the
    ''' return column and reversal button are hidden.
    ''' </summary>
    Private Sub Habilita_Controles()
        txtCodigoCliente.Enabled = True
        txtCPF.Enabled = True
        btnFindCliente.Enabled = True
        grdProdutos.ReadOnly = False
        For c = 0 To grdProdutos.Columns.Count - 1
            grdProdutos.Columns(c).ReadOnly = varColunasRead(c)
        Next
        grdProdutos.Columns("colbQuantidade").ReadOnly = False
        grdProdutos.Columns("colbRetorno").Visible = False

        btnEstorno.Visible = False
        btnFindProdutos.Enabled = True
        btnExcluirProduto.Enabled = False
    End Sub

    ''' <summary>
    ''' Applies the flags of the "tipoopi" row on top of the baseline. When no row is found (vIDNew
    ''' set), the baseline stays as is. "N" locks the client or the products, and a product lock
    ''' also disables saving. "E" locks code and quantity, shows the return column and shows the
    ''' reversal button.
    ''' </summary>
    Private Sub Procura_TipoOPI(varCodigoOPI As String)


        Call Habilita_Controles()

        Dim DrTipoOp As DataRow = vlADOCom.FindRow("tipoopi", "Codigo = '" & varCodigoOPI & "'")
        If vlADOCom.vIDNew = False Then

            If DrTipoOp("PermiteAlteracaoCliente").ToString = "N" Then
                txtCodigoCliente.Enabled = False
                txtCPF.Enabled = False
                btnFindCliente.Enabled = False
            End If

            If DrTipoOp("PermiteAlteracaoProdutos").ToString = "N" Then
                grdProdutos.ReadOnly = True
                btnFindProdutos.Enabled = False
                btnExcluirProduto.Enabled = False
                btnGravar.Enabled = False
            End If

            If DrTipoOp("PermiteAlteracaoProdutos").ToString = "E" Then
                grdProdutos.Columns("colbCodigoProduto").ReadOnly = True
                grdProdutos.Columns("colbQuantidade").ReadOnly = True

                grdProdutos.Columns("colbRetorno").Visible = True

                btnEstorno.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' An index of -1 is ignored. Only a row that already has a description is removed, with a
    ''' warning naming it. Rows with no description stay.
    ''' </summary>
    Private Sub RemoveProduto(varRIndex As Integer)
        If varRIndex = -1 Then Exit Sub
        If grdProdutos.Rows(varRIndex).Cells("colbDescricao").FormattedValue <> "" Then
            mPNAlert.ShowAlert("Produto não encontrado", mPNAlert.PNAlertType.Warning, "Excluído : " & grdProdutos.Rows(varRIndex).Cells("colbDescricao").FormattedValue)
            grdProdutos.Rows.Remove(grdProdutos.Rows(varRIndex))
        End If
    End Sub

    Private Sub Procura_Produto(varCodigo As String, Optional varRowProd As Integer = -1)

        ' An empty or non-numeric code removes the row if it held a product. It also blanks the
        ' code cell of the last row.
        If varCodigo = "" Or IsNumeric(varCodigo) = False Then
            Call RemoveProduto(varRowProd)
            grdProdutos.Rows(grdProdutos.Rows.Count - 1).Cells("colbCodigoProduto").Value = ""
            Exit Sub
        End If

        ' The code is passed through cFormat.Digito6 and matched against both CodigoProduto and
        ' CodigoBarras.
        varCodigo = cFormat.Digito6(varCodigo)

        Dim sWhere As String = "Where (CodigoProduto = '" & varCodigo & "' "
        sWhere = sWhere & "or CodigoBarras = '" & varCodigo & "') "
        Dim sJoin As String = ""
        sJoin = sJoin & "Left Join tributacaoicms On tributacaoicms.id = produtos.idicms "
        sJoin = sJoin & "Left Join produtos_ncm on produtos_ncm.codigo = produtos.ncm_sh "
        Dim sOrigem As String = "CP"


        Dim varQuantidade As Double = 1
        Dim vRow As Integer = varRowProd

        ' With -1, the current row is used. If it is the last row, a blank row is inserted at that
        ' same index, so vRow then points at the inserted row.
        If varRowProd = -1 Then
            vRow = grdProdutos.CurrentRow.Index
            If grdProdutos.CurrentRow.Index = grdProdutos.Rows.Count - 1 Then
                grdProdutos.Rows.Insert(grdProdutos.Rows.Count - 1, "")
            End If
        End If

        ' A numeric quantity already in the row is kept; otherwise it is 1.
        If IsNumeric(grdProdutos.Rows(vRow).Cells("colbQuantidade").FormattedValue) Then varQuantidade = grdProdutos.Rows(vRow).Cells("colbQuantidade").FormattedValue

stBusca:
        Dim sSql As String = "Select produtos.*, tributacaoicms.*, produtos_ncm.Descricao as NCMDescricao from produtos "
        sSql = sSql & sJoin & sWhere

        Dim DrProd As DataRow = vlADOCom.FindRow(sSql)

        If vlADOCom.vIDNew Then
            ' On the first miss, a code starting with "2" is retried as a scale label. The first 7
            ' characters are searched as a barcode, and characters 8–12 become the quantity
            ' divided by 1000. For example, "00500" gives 0,5001, shown as 0,500. The changed
            ' sOrigem prevents a second retry.
            If sOrigem = "CP" And Mid(varCodigo, 1, 1) = "2" Then
                sOrigem = "Balanca"
                Try
                    varQuantidade = Mid(varCodigo, 8, 5) * 1 / 1000 + 0.0001
                    varCodigo = Mid(varCodigo, 1, 7)
                    sWhere = "Where CodigoBarras = '" & varCodigo & "' "
                    GoTo stBusca
                Catch ex As Exception
                End Try
            End If

            ' This is reached on a miss after the retry, for codes not starting with "2", or when
            ' reading the label throws. The row is removed if it held a product.
            Call RemoveProduto(vRow)
            Exit Sub
        End If

        grdProdutos.Rows(vRow).Cells("colbCodigoProduto").Value = DrProd("CodigoProduto").ToString
        grdProdutos.Rows(vRow).Cells("colbDescricao").Value = DrProd("Descricao").ToString
        grdProdutos.Rows(vRow).Cells("colbValorUnitario").Value = cFormat.Moeda(DrProd("PrecoVenda").ToString, "", -1)
        grdProdutos.Rows(vRow).Cells("colbValorUnitarioOriginal").Value = grdProdutos.Rows(vRow).Cells("colbValorUnitario").FormattedValue
        grdProdutos.Rows(vRow).Cells("colTipoItem").Value = DrProd("TipoItem").ToString
        grdProdutos.Rows(vRow).Cells("colRecorrencia").Value = DrProd("Recorrencia").ToString

        ' The promotional price applies when PrecoPromocao is numeric, the start date is not later
        ' than now, and the end date is unreadable or not before today. The description is then
        ' prefixed with "(P) - " and shown in green.
        If lblOpOrig.Text <> "DFe" Then
            If IsNumeric(DrProd("PrecoPromocao").ToString()) Then
                If IsDate(DrProd("DataEntradaPromocao").ToString()) Then
                    If CDate(DrProd("DataEntradaPromocao").ToString()) <= Date.Now Then
                        If IsDate(DrProd("DataFimPromocao").ToString()) Then
                            If CDate(DrProd("DataFimPromocao").ToString()) >= Date.Today Then
                                grdProdutos.Rows(vRow).Cells("colbValorUnitario").Value = cFormat.Moeda(DrProd("PrecoPromocao").ToString(), "", -1)
                                grdProdutos.Rows(vRow).Cells("colbDescricao").Value = "(P) - " & DrProd("Descricao").ToString()
                                grdProdutos.Rows(vRow).Cells("colbDescricao").Style.ForeColor = Color.Green
                            End If
                        Else
                            grdProdutos.Rows(vRow).Cells("colbValorUnitario").Value = cFormat.Moeda(DrProd("PrecoPromocao").ToString(), "", -1)
                            grdProdutos.Rows(vRow).Cells("colbDescricao").Value = "(P) - " & DrProd("Descricao").ToString()
                            grdProdutos.Rows(vRow).Cells("colbDescricao").Style.ForeColor = Color.Green
                        End If
                    End If
                End If
            End If

            If cFormat.Left(grdProdutos.Rows(vRow).Cells("colbDescricao").FormattedValue, 5) = "(P) -" Then
                ' The default button is No. Answering No restores the normal price, the plain
                ' description and black text.
                Dim vConfirmacao As MsgBoxResult = MsgBox("Preço normal : " & cFormat.Moeda(DrProd("PrecoVenda").ToString(), "", -1) & vbNewLine & "Aplicar preço promocional : " & cFormat.Moeda(DrProd("PrecoPromocao").ToString(), "", -1) & " ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Promoção")
                If vConfirmacao = MsgBoxResult.No Then
                    grdProdutos.Rows(vRow).Cells("colbValorUnitario").Value = cFormat.Moeda(DrProd("PrecoVenda").ToString(), "", -1)
                    grdProdutos.Rows(vRow).Cells("colbDescricao").Value = DrProd("Descricao").ToString()
                    grdProdutos.Rows(vRow).Cells("colbDescricao").Style.ForeColor = Color.Black
                End If
            End If
        End If

        grdProdutos.Rows(vRow).Cells("colbUnidade").Value = DrProd("Unidade").ToString

        ' Each looked-up line takes the header vendor.
        grdProdutos.Rows(vRow).Cells("colbCodVendedor").Value = txtVendedor.Text
        grdProdutos.Rows(vRow).Cells("colbVendedor").Value = lblVendedor.Text
        grdProdutos.Rows(vRow).Cells("colbQuantidade").Value = varQuantidade
        If sOrigem = "Balanca" Then
            grdProdutos.Rows(vRow).Cells("colbQuantidade").Value = Format(varQuantidade, "0.000")
        End If

        ' The discount is reset to 0 on every lookup, so callers that restore a discount must set
        ' it after this call.
        grdProdutos.Rows(vRow).Cells("colbDesconto").Value = "0"

        grdProdutos.Rows(vRow).Cells("colbCST").Value = DrProd("CSOSN").ToString
        ' When CRT is "3", the CST comes from cstICMS instead of CSOSN.
        If mVariaveisG.vgEmpresaDados.CRT = "3" Then grdProdutos.Rows(vRow).Cells("colbCST").Value = DrProd("cstICMS").ToString

        grdProdutos.Rows(vRow).Cells("colbNCM").Value = DrProd("NCM_SH").ToString
        grdProdutos.Rows(vRow).Cells("colbNCMDesc").Value = DrProd("NCMDescricao").ToString

        Dim vCST_ST As String = "C010,C060,C0500,C0201,C0202,"

        ' Wrapping the CST as "C" + value + "," matches only whole entries of the list. "060"
        ' matches "C060,", but "60" gives "C60," and does not match.
        If InStr(vCST_ST, "C" & grdProdutos.Rows(vRow).Cells("colbCST").FormattedValue & ",") Then
            grdProdutos.Rows(vRow).Cells("colbCFOP").Value = "5405"
            grdProdutos.Rows(vRow).Cells("colbAliquotaICMSST").Value = DrProd("PercICMSST").ToString
            grdProdutos.Rows(vRow).Cells("colbMVA").Value = DrProd("MVA").ToString
        Else
            grdProdutos.Rows(vRow).Cells("colbCFOP").Value = "5102"
            ' Outside the substitution CSTs, the ICMS base and rate are copied only when CRT is
            ' "3"; otherwise both are "0".
            If mVariaveisG.vgEmpresaDados.CRT = "3" Then
                grdProdutos.Rows(vRow).Cells("colbBaseICMS").Value = DrProd("BaseICMSTrib").ToString
                grdProdutos.Rows(vRow).Cells("colbAliquotaICMS").Value = DrProd("PercICMSTrib").ToString
            Else
                grdProdutos.Rows(vRow).Cells("colbBaseICMS").Value = "0"
                grdProdutos.Rows(vRow).Cells("colbAliquotaICMS").Value = "0"
            End If

        End If
        grdProdutos.Rows(vRow).Cells("colbCSTPIS").Value = DrProd("CST_PISs").ToString

        ' The subtotal is recomputed with the new price, the quantity and the zero discount.
        Call Calcula_SubTotalItem(vRow)

    End Sub

    ''' <summary>
    ''' The text typed in the vendor column is run through cFormat.Digito3 and stored as the code,
    ''' and the name is cleared. An active salesperson is looked up first by code, then by partial
    ''' name. A name match replaces the code. With no match, the formatted text stays as the code
    ''' and the name stays blank.
    ''' </summary>
    Public Sub Procura_VendedorGrdProdutos()
        Dim vRow As Integer = grdProdutos.CurrentRow.Index
        Dim strVendedor As String = cFormat.Digito3(grdProdutos.Rows(vRow).Cells("colbVendedor").FormattedValue)
        grdProdutos.Rows(vRow).Cells("colbCodVendedor").Value = strVendedor
        grdProdutos.Rows(vRow).Cells("colbVendedor").Value = ""

        If Trim(strVendedor) = "" Then Exit Sub

        ' Backslashes and single quotes are escaped so the typed text stays one literal in both
        ' filters.
        Dim strFiltro As String = strVendedor.Replace("\", "\\").Replace("'", "''")

        Dim vDr As DataRow = vlADOCom.FindRow("Usuarios", "Codigo = '" & strFiltro & "' And Ativo = '1' And Vendedor = '1'")

        If vlADOCom.vIDNew = False Then
            grdProdutos.Rows(vRow).Cells("colbVendedor").Value = vDr("Nome").ToString
        Else
            vDr = vlADOCom.FindRow("Usuarios", "Nome like '%" & strFiltro & "%' And Ativo = '1' And Vendedor = '1'")
            If vlADOCom.vIDNew = False Then
                grdProdutos.Rows(vRow).Cells("colbVendedor").Value = vDr("Nome").ToString
                grdProdutos.Rows(vRow).Cells("colbCodVendedor").Value = vDr("Codigo").ToString
            End If
        End If
    End Sub

End Class
