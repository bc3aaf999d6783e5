' Builds sales summaries from the item table opinternai joined to its header opinternac, to
' products and to users, and loads them into three grids: by product group, by product and by
' month. Each Preenche_ method starts from the ConfigWhere text, adds its own filters and
' grouping, fills its grid through vlADOCom.FillTable and cGridview.Fill, and then calls a
' matching Pinta_ method that totals the grid cells into labels. The text boxes and labels for
' product group, user group, seller and product hold the filter state, so the button handlers set
' them before calling a Preenche_ method. Cancelling an operation marks its header as cancelled.
' For sale types it also returns each item to stock, posts reversing payments and cash movements,
' and changes the status of the related receivable accounts.
Imports SolviVo.mFormat
Imports SolviVo.mVariaveisG
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Imports SolviVo.cNFSEData
Imports SolviVo.cFunctions
Imports System.Linq
Imports System.Data.SqlClient

Partial Public Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form

#Region "Operações - Grupos"


    ''' <summary>
    ''' Groups items by produtos.Grupo, so the grid gets one row per group with summed subtotal and
    ''' quantity. The GROUP BY is appended straight after the text that ConfigWhere returns.
    ''' </summary>
    Private Sub Preenche_grdGruposAnt()
        Dim SQL As String

        tabAbas.SelectedTab = TabPage3

        Dim vWhere As String = ConfigWhere()
        vWhere += "Group By produtos.Grupo "

        Dim vLeft As String = "LEFT JOIN produtos ON produtos.CodigoProduto = opinternai.CodigoProduto "
        ' Items point to their header through a text key, so header Id 15 matches items whose
        ' Id_Referencia is 'OPC-15'.
        vLeft += "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "

        SQL = "SELECT opinternai.*, produtos.Grupo as 'CodigoGrupo', "
        SQL += "SUM(opinternai.Subtotal) AS 'TotalVendasG', sum(opinternai.quantidade) AS 'QtdVendasG' "
        SQL += "FROM opinternai "
        SQL += vLeft + vWhere

        Dim dt As DataTable = vlADOCom.FillTable(SQL)
        cGridview.Fill(grdGrupos, dt, Nothing)

        ' Runs one produtos_grupos lookup per grid row. When the code is not found (vIDNew set or
        ' no row returned), the description cell is left as the grid filled it.
        For i As Integer = 0 To grdGrupos.Rows.Count - 1 Step +1 'Preenche a descrição dos grupos
            Dim vCodigoGrupo As String = grdGrupos.Rows(i).Cells("gCodigoGrupo").FormattedValue
            Dim drGrupos As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" + EscapaSQL(vCodigoGrupo) + "'")
            If vlADOCom.vIDNew = False And Not IsNothing(drGrupos) Then
                grdGrupos.Rows(i).Cells("gDescricaoGrupo").Value = drGrupos("Descricao").ToString
            End If
        Next i

        Pinta_grdGrupos()

    End Sub

    ''' <summary>
    ''' Adds up only the gValorTotal cells that are numeric, so empty or text cells add nothing. The
    ''' label counts down the rows still left (3 rows show 3, 2, 1), and DoEvents lets it repaint
    ''' inside the loop.
    ''' </summary>
    Private Sub Pinta_grdGrupos()

        Dim vValorTotalG As Double = 0

        For i As Integer = 0 To grdGrupos.Rows.Count - 1 Step +1
            lblCarregando.Text = "Formatando..." & (grdGrupos.Rows.Count - i)
            Application.DoEvents()

            If IsNumeric(grdGrupos.Rows(i).Cells("gValorTotal").FormattedValue) Then
                vValorTotalG += grdGrupos.Rows(i).Cells("gValorTotal").FormattedValue
            End If

        Next i

        lblValorTotalG.Text = cFormat.Moeda(vValorTotalG, "", -1)
        ' The count here is the number of grid rows, which is the number of groups returned.
        lblQtdGrupos.Text = "Total de " & grdGrupos.Rows.Count & " grupos, no valor de R$"

    End Sub

#End Region


#Region "Operações - Produtos"

    ''' <summary>
    ''' The inner query gives one row per item, with cost as unit cost times quantity. The outer
    ''' query sums those rows per product. For example, two items of one product with quantities 2
    ''' and 3 and a unit cost of 10 give TotalCMVP2 values of 20 and 30, so the product row shows
    ''' TotalCMVP 50 and QtdVendasP 5.
    ''' </summary>
    Private Sub Preenche_grdProdutos()

        tabAbas.SelectedTab = TabPage4

        'Preenche a parte de "Produtos"
        Dim vWhere As String = ConfigWhere()

        ' The test uses the description label, but the filter uses the typed code as a prefix.
        ' Code 01 therefore matches groups 01, 0101, 0102 and so on. An unknown code leaves the
        ' label empty, so no group filter is added.
        If lblGrupoInterno.Text <> "" Then
            vWhere += "And produtos.Grupo like '" + EscapaSQL(txtGrupoInterno.Text) + "%' "
        End If

        Dim vLeft As String = "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "
        vLeft += "LEFT JOIN produtos ON produtos.CodigoProduto = opinternai.CodigoProduto "
        ' When a user group has been found (lblGrupo is filled by Procura_Grupo), users are joined
        ' through each item's CodigoTecnico. Otherwise they are joined through the header's
        ' CodigoVendedor.
        If lblGrupo.Text <> "" Then
            vLeft += "LEFT JOIN usuarios ON usuarios.codigo = opinternai.CodigoTecnico "
        Else
            vLeft += "LEFT JOIN usuarios ON usuarios.codigo = opinternac.CodigoVendedor "
        End If

        Dim SQL As String = "SELECT produtos.codigoproduto, produtos.Descricao AS 'DescricaoProduto', produtos.UCusto_NotaFiscalGeral * opinternai.Quantidade as TotalCMVP2, "
        SQL += "opinternai.quantidade AS 'QtdVendasP2', opinternai.Subtotal AS 'TotalVendasP2' "
        SQL += "FROM opinternai "
        SQL += vLeft + vWhere

        'somente com a query acima pode repetir produtos e estragar o valor do total vendido
        'por isso, usamos a função sum neste SQL, agrupando por produto
        SQL = "SELECT codigoproduto, DescricaoProduto, SUM(TotalCMVP2) AS TotalCMVP, SUM(QtdVendasP2) AS QtdVendasP, SUM(TotalVendasP2) AS TotalVendasP FROM (" + SQL
        SQL += ") tbl2 GROUP BY CodigoProduto"

        Dim dt As DataTable = vlADOCom.FillTable(SQL)
        cGridview.Fill(grdProdutos, dt, Nothing)

        Pinta_grdProdutos()

    End Sub


    ''' <summary>
    ''' Single-query variant that groups by product directly. Cost is the product's unit cost times
    ''' the summed quantity. Its description alias is DescricaoProdutoP, not DescricaoProduto as in
    ''' Preenche_grdProdutos, yet both feed the same grid and Pinta_grdProdutos.
    ''' </summary>
    Private Sub Preenche_grdProdutosAnt()

        tabAbas.SelectedTab = TabPage4

        'Preenche a parte de "Produtos"
        Dim vWhere As String = ConfigWhere()

        If lblGrupoInterno.Text <> "" Then
            vWhere += "And produtos.Grupo like '" + EscapaSQL(txtGrupoInterno.Text) + "%' "
        End If


        vWhere += "GROUP BY produtos.CodigoProduto "

        Dim vLeft As String = "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "
        vLeft += "LEFT JOIN produtos ON produtos.CodigoProduto = opinternai.CodigoProduto "
        If lblGrupo.Text <> "" Then
            vLeft += "LEFT JOIN usuarios ON usuarios.codigo = opinternai.CodigoTecnico "
        Else
            vLeft += "LEFT JOIN usuarios ON usuarios.codigo = opinternac.CodigoVendedor "
        End If

        Dim SQL As String = "SELECT opinternai.*, produtos.Descricao AS 'DescricaoProdutoP', produtos.UCusto_NotaFiscalGeral * SUM(opinternai.Quantidade) as TotalCMVP, "
        SQL += "sum(opinternai.quantidade) AS 'QtdVendasP', SUM(opinternai.Subtotal) AS 'TotalVendasP' "
        SQL += "FROM opinternai "
        SQL += vLeft + vWhere

        Dim dt As DataTable = vlADOCom.FillTable(SQL)
        cGridview.Fill(grdProdutos, dt, Nothing)

        Pinta_grdProdutos()

    End Sub


    ''' <summary>
    ''' The CMV total is kept in lblCMVTotal.Text itself, starting from "0" so that every call
    ''' starts a new sum.
    ''' </summary>
    Private Sub Pinta_grdProdutos()

        lblCMVTotal.Text = "0"

        Dim vValorTotalP As Double = 0
        Dim vQtdTotalP As Double = 0

        For i As Integer = 0 To grdProdutos.Rows.Count - 1 Step +1
            If IsNumeric(grdProdutos.Rows(i).Cells("pValorTotal").FormattedValue) Then
                vValorTotalP += grdProdutos.Rows(i).Cells("pValorTotal").FormattedValue
            End If

            'total do cmv agora está sendo atribuido dentro da grid
            If IsNumeric(grdProdutos.Rows(i).Cells("pCMV").FormattedValue) Then
                ' The * 1 turns the cell value into a number, so += on the label text adds instead
                ' of joining text. For example, "0" plus 20 gives "20", then "20" plus 30 gives
                ' "50".
                lblCMVTotal.Text += grdProdutos.Rows(i).Cells("pCMV").FormattedValue * 1
            End If

            If IsNumeric(grdProdutos.Rows(i).Cells("pQtdProd").FormattedValue) Then
                vQtdTotalP += grdProdutos.Rows(i).Cells("pQtdProd").FormattedValue * 1
            End If

        Next i

        lblValorTotalP.Text = cFormat.Moeda(vValorTotalP, "", -1)
        ' This is the total number of units sold, not the row count that the groups label shows.
        lblQtdProdutos.Text = "Total de " & vQtdTotalP & " produtos, no valor total de R$"
        ' Replaces the running number with the final formatted text. That is why the method must
        ' reset the label to "0" at its start before summing again.
        lblCMVTotal.Text = "Total do C.M.V. R$ " + cFormat.Moeda(lblCMVTotal.Text, "", -1)

    End Sub

#End Region


    Private Sub txtGrupoInterno_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoInterno.TextChangeComplete
        Procura_GrupoProdutos()
    End Sub

    ''' <summary>
    ''' Normalizes the code with cFormat.SubGrupo first. The method then returns early when the code
    ''' is unchanged and not empty, so repeated events cause no new lookup. An empty code still
    ''' clears the description.
    ''' </summary>
    Private Sub Procura_GrupoProdutos()
        txtGrupoInterno.Text = cFormat.SubGrupo(txtGrupoInterno.Text)
        If txtGrupoInterno.Text = txtGrupoInterno.TextAnterior And txtGrupoInterno.Text <> "" Then Exit Sub

        lblGrupoInterno.Text = ""
        Dim drGrupos As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" + EscapaSQL(txtGrupoInterno.Text) + "'")
        ' The description is filled only when the lookup finds the row. Preenche_grdProdutos uses
        ' this label to decide whether to filter by group.
        If vlADOCom.vIDNew = False Then lblGrupoInterno.Text = drGrupos("Descricao").ToString

    End Sub

    ''' <summary>
    ''' Sets up the shared pGeral search on produtos_grupos by description and opens it modally. The
    ''' chosen code and description are read from its labels before Dispose, then the product grid
    ''' is reloaded with the new group.
    ''' </summary>
    Private Sub btnFindGI_Click(sender As Object, e As EventArgs) Handles btnFindGI.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "Descricao"
        pGeral.Processa_Pesquisa()
        cForms.OpenModal(pGeral)

        txtGrupoInterno.Text = pGeral.lblCodigo.Text
        lblGrupoInterno.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()

        'selecionando o formulario principal e depois este!
        fPrincipal.Select()
        Me.Select()

        Preenche_grdProdutos()

    End Sub

    ''' <summary>
    ''' Drills down from the selected group row: copies its code and description into the group
    ''' filter, switches to the products tab, and shows btnVoltarG. This needs a current row in
    ''' grdGroups.
    ''' </summary>
    Private Sub btnProdutos_Click(sender As Object, e As EventArgs) Handles btnProdutosGp.Click
        btnACProdutos.PN_Checked = True
        txtGrupoInterno.Text = grdGrupos.CurrentRow.Cells("gCodigoGrupo").FormattedValue
        lblGrupoInterno.Text = grdGrupos.CurrentRow.Cells("gDescricaoGrupo").FormattedValue

        Preenche_grdProdutos()

        btnVoltarG.Visible = True
    End Sub

    ''' <summary>
    ''' Clears the group filter so Preenche_grdProdutos adds no group condition, and copies the
    ''' selected seller into the seller fields before loading products.
    ''' </summary>
    Private Sub btnProdutosVd_Click(sender As Object, e As EventArgs) Handles btnProdutosVd.Click
        btnACProdutos.PN_Checked = True
        txtGrupoInterno.Text = ""
        lblGrupoInterno.Text = ""
        txtVendedor.Text = grdVendedores.CurrentRow.Cells("vCodVendedor").FormattedValue
        lblVendedor.Text = grdVendedores.CurrentRow.Cells("vNomeVendedor").FormattedValue

        Preenche_grdProdutos()

    End Sub

    Private Sub btnGruposVd_Click(sender As Object, e As EventArgs) Handles btnGruposVd.Click
        btnAGrupos.PN_Checked = True
        txtGrupoInterno.Text = ""
        lblGrupoInterno.Text = ""
        txtVendedor.Text = grdVendedores.CurrentRow.Cells("vCodVendedor").FormattedValue
        lblVendedor.Text = grdVendedores.CurrentRow.Cells("vNomeVendedor").FormattedValue

        ' A seller row whose name contains "totais" in any letter case clears the seller fields
        ' again before the groups are loaded.
        If InStr(grdVendedores.CurrentRow.Cells("vNomeVendedor").FormattedValue.ToString.ToLower(), "totais") <> 0 Then
            txtVendedor.Text = ""
            lblVendedor.Text = ""
        End If

        Preenche_grdGrupos()

    End Sub


    Private Sub txtVendedor_KeyPressEnter(sender As Object, e As EventArgs) Handles txtVendedor.KeyPressEnter
        Procura_Vendedor()
    End Sub

    ''' <summary>
    ''' Opens the client form and, when an operation row is selected, loads that row's client by
    ''' code.
    ''' </summary>
    Private Sub btnACliente_Click(sender As Object, e As EventArgs) Handles btnACliente.Click
        cForms.openChildForm(fClientesCad)

        If IsNothing(grdOperacoes.CurrentRow) = False Then
            fClientesCad.txtCodigoCliente.Text = grdOperacoes.CurrentRow.Cells("cCodigoCliente").FormattedValue
            fClientesCad.Procura_ClienteId()
        End If

    End Sub

    ''' <summary>
    ''' Reads CurrentRow without a check. SelectionChanged enables this button only when a row with
    ''' a client code is selected.
    ''' </summary>
    Private Sub btnAReceber_Click(sender As Object, e As EventArgs) Handles btnAReceber.Click
        cForms.openChildForm(fContasReceber)

        fContasReceber.txtCodigoCliente.Text = grdOperacoes.CurrentRow.Cells("cCodigoCliente").FormattedValue
        fContasReceber.lblCliente.Text = grdOperacoes.CurrentRow.Cells("cNomeCliente").FormattedValue
        fContasReceber.MostraContas(Nothing)

    End Sub

    ''' <summary>
    ''' Keeps the action buttons in step with the selected operation. All three are disabled when no
    ''' row is selected.
    ''' </summary>
    Private Sub grdOperacoes_SelectionChanged(sender As Object, e As EventArgs) Handles grdOperacoes.SelectionChanged
        If IsNothing(grdOperacoes.CurrentRow) Then
            btnACliente.Enabled = False
            btnAReceber.Enabled = False
            btnCancelar.Enabled = False
            Exit Sub
        End If

        If grdOperacoes.CurrentRow.Cells("cCodigoCliente").FormattedValue <> "" Then
            btnACliente.Enabled = True
            btnAReceber.Enabled = True
        Else
            btnACliente.Enabled = False
            btnAReceber.Enabled = False
        End If

        btnCancelar.Enabled = False
        ' Cancelling is allowed only for Situacao "1" and types other than "Est". A row already
        ' set to "2" by Cancela_Operacao therefore cannot be cancelled again from the grid.
        If grdOperacoes.CurrentRow.Cells("cSituacao").FormattedValue = "1" And grdOperacoes.CurrentRow.Cells("cTipoOp").FormattedValue <> "Est" Then
            btnCancelar.Enabled = True
        End If
    End Sub


#Region "Operações - Por Mes"

    ''' <summary>
    ''' Uses the selected product row as the product for the monthly view. Setting lblProduto also
    ''' updates lblMProduto through its TextChanged handler.
    ''' </summary>
    Private Sub btnMensal_Click(sender As Object, e As EventArgs) Handles btnMensal.Click
        If IsNothing(grdProdutos.CurrentRow) Then Exit Sub

        txtCodProduto.Text = grdProdutos.CurrentRow.Cells("pCodigoProduto").FormattedValue
        lblProduto.Text = grdProdutos.CurrentRow.Cells("pDescricaoProduto").FormattedValue

        Preenche_grdProdMes()

    End Sub

    Private Sub lblProduto_TextChanged(sender As Object, e As EventArgs) Handles lblProduto.TextChanged
        lblMProduto.Text = lblProduto.Text
    End Sub

    ''' <summary>
    ''' Groups items by the year-month text of the header's operation date, as a four-digit year, a
    ''' hyphen and a two-digit month. QtdVendasPM counts item rows, not units. The client panel is
    ''' hidden here and shown again by btnVoltarM.
    ''' </summary>
    Public Sub Preenche_grdProdMes()

        tabAbas.SelectedTab = TabPage6

        pnlCliente.Visible = False

        Dim vWhere As String = ConfigWhere()

        vWhere += "GROUP BY AnoMes"

        Dim vLeft As String = "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "

        Dim SQL As String = "SELECT opinternai.*, DATE_FORMAT(opinternac.DataOperacao, '%Y-%m') AS 'AnoMes', "
        SQL += "COUNT(opinternai.Id) AS 'QtdVendasPM', SUM(opinternai.Subtotal) AS 'TotalVendasPM' "

        SQL += "FROM opinternai "
        SQL += vLeft + vWhere

        Dim dt As DataTable = vlADOCom.FillTable(SQL)
        cGridview.Fill(grdProdMes, dt, Nothing)

        Pinta_grdProdMes()

    End Sub

    Private Sub Pinta_grdProdMes()

        Dim vValorTotalM As Double = 0
        Dim vQtdTotalM As Integer = 0

        For i As Integer = 0 To grdProdMes.Rows.Count - 1 Step +1
            If IsNumeric(grdProdMes.Rows(i).Cells("mValorTotal").FormattedValue) Then
                vValorTotalM += grdProdMes.Rows(i).Cells("mValorTotal").FormattedValue
            End If

            ' Depends on the DATE_FORMAT layout: characters 0 to 3 are the year and characters 5
            ' to 6 the month. The month number becomes a month name in proper case, so the cell
            ' reads "Month / year". Empty cells are left as they are.
            If grdProdMes.Rows(i).Cells("mData").FormattedValue <> "" Then
                Dim dataformatada As String = grdProdMes.Rows(i).Cells("mData").FormattedValue
                Dim ano As String = dataformatada.Substring(0, 4)
                Dim mes As String = dataformatada.Substring(5, 2)
                mes = MonthName(mes, False)
                mes = StrConv(mes, VbStrConv.ProperCase, 0)

                grdProdMes.Rows(i).Cells("mData").Value = mes + " / " + ano
            End If

            If IsNumeric(grdProdMes.Rows(i).Cells("mQuantidade").FormattedValue) Then
                ' Adds up the per-month item counts into an Integer total for the label below.
                vQtdTotalM += grdProdMes.Rows(i).Cells("mQuantidade").FormattedValue
            End If

        Next i

        lblValorTotalM.Text = cFormat.Moeda(vValorTotalM, "", -1)
        lblQtdMes.Text = vQtdTotalM & " produtos, no valor total de R$"

    End Sub

    ''' <summary>
    ''' Opens the product search modally and copies its code and description before disposing it.
    ''' lblMProduto is set directly as well, then the monthly grid is reloaded.
    ''' </summary>
    Private Sub btnFindMProd_Click(sender As Object, e As EventArgs) Handles btnFindMProd.Click
        cForms.OpenModal(fConsultaProdutos)

        txtCodProduto.Text = fConsultaProdutos.lblCodigo.Text
        lblProduto.Text = fConsultaProdutos.lblDescricao.Text
        lblMProduto.Text = fConsultaProdutos.lblDescricao.Text

        fConsultaProdutos.Dispose()

        'selecionando o formulario principal e depois este!
        fPrincipal.Select()
        Me.Select()

        Preenche_grdProdMes()

    End Sub

    ''' <summary>
    ''' Clears the product filter, goes back to the products tab, and shows again the client panel
    ''' that Preenche_grdProdMes hid.
    ''' </summary>
    Private Sub btnVoltarM_Click(sender As Object, e As EventArgs) Handles btnVoltarM.Click
        lblProduto.Text = ""
        lblMProduto.Text = ""
        txtCodProduto.Text = ""

        tabAbas.SelectedTab = TabPage4
        pnlCliente.Visible = True
    End Sub

#End Region

    ''' <summary>
    ''' Steps run in this order: permission check under "OpInternas.Cancelar", a confirmation that
    ''' defaults to No, the cancellation, and finally a reload of the operations grid.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        If IsNothing(grdOperacoes.CurrentRow) Then Exit Sub

        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "OpInternas.Cancelar", MUsuarios.vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If

        Dim resposta As MsgBoxResult = MsgBox("Confirma cancelar esta operação ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + vbDefaultButton2, "Cancelamento")
        If resposta = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim vId As String = grdOperacoes.CurrentRow.Cells("cId").FormattedValue

        Cancela_Operacao(vId)
        Preenche_grdOperacoes()

    End Sub

    ''' <summary>
    ''' Marks the header with the current time and Situacao "2" and calls UpdateRow before any
    ''' reversal. Only type codes matching "V*", such as V01, go on to the stock and payment
    ''' reversals.
    ''' </summary>
    Private Sub Cancela_Operacao(varID As String)
        Dim dr As DataRow
        dr = vlADOCom.FindRow("opinternac", "Id = '" + EscapaSQL(varID) + "'")

        dr("DataCancelamento") = DateTime.Now
        dr("Situacao") = "2" 'cancelado
        vlADOCom.UpdateRow(Nothing)

        'só vendas
        If dr("CodigoTipoOp") Like "V*" Then

            'preenchendo estoque
            Dim iStock As Integer = 0
            ' Every item of the operation posts an entry of type "E" for its quantity, with
            ' reference "VDI-" plus the item ID and complement "Cancelamento".
            Dim dtStock As DataTable = vlADOCom.FillTable("opinternai", "Id_Referencia = '" + "OPC-" + EscapaSQL(varID) + "' ")
            For iStock = 0 To dtStock.Rows.Count - 1
                Dim vValorUnitario As Double = dtStock.Rows(iStock)("ValorUnitario") * dtStock.Rows(iStock)("Quantidade")
                Dim vCodigoP As String = dtStock.Rows(iStock)("CodigoProduto").ToString
                Dim vQtdP As Double = dtStock.Rows(iStock)("Quantidade").ToString
                Dim vIDP As String = dtStock.Rows(iStock)("ID").ToString
                cBDEstoque.Produtos_MovEstoque(vlADOCom, "VDI-" + vIDP, DateTime.Now, "000001", vCodigoP, vQtdP, "E", "Cancelamento", " ", 0)
            Next

            'preenchendo caixa
            Dim i As Integer
            ' Each payment of the operation with TipoES 'E' gives a copy with TipoES "S" and
            ' complement "Cancelamento", and every copy is posted through LancaPagamento whatever
            ' its type.
            Dim dtPG As DataTable = vlADOCom.FillTable("pagamentos", "Id_Referencia = '" + "OPC-" + EscapaSQL(varID) + "' and TipoES = 'E' ")
            For i = 0 To dtPG.Rows.Count - 1
                Dim vPag As New cCaixa.Pagamento With {
                    .Id_Referencia = dtPG.Rows(i)("Id_Referencia"),
                    .CodigoCaixa = dtPG.Rows(i)("Caixa"),
                    .Complemento = "Cancelamento",
                    .OrigemPagamento = dtPG.Rows(i)("OrigemPagamento"),
                    .CodigoPagamento = dtPG.Rows(i)("CodigoPagamento"),
                    .DescricaoPagamento = dtPG.Rows(i)("DescricaoPagamento"),
                    .Valor = dtPG.Rows(i)("Valor"),
                    .TipoES = "S"
                }

                ' The first three characters of CodigoPagamento choose the extra step: "Din" also
                ' posts a cash movement, "Prz" changes the receivable accounts, and "Crt" sets
                ' TipoCD from OrigemPagamento ("Déb" gives D, "Cré" gives C).
                Select Case Mid(dtPG.Rows(i)("CodigoPagamento"), 1, 3)
                    Case "Din"
                        If dtPG.Rows(i)("TipoES") <> "P" Then
                            Cancela_Dinheiro(dtPG.Rows(i)("Id_Referencia"), dtPG.Rows(i)("Valor"))
                        End If
                    Case "Prz"
                        ' Receives the raw header Id because Cancela_Prazo adds the "OPC-" prefix
                        ' itself. Several Prz payments rewrite the same accounts to the same
                        ' status.
                        Cancela_Prazo(varID)
                    Case "Crt"
                        Select Case Mid(dtPG.Rows(i)("OrigemPagamento"), 1, 3)
                            Case "Déb"
                                vPag.TipoCD = "D"
                            Case "Cré"
                                vPag.TipoCD = "C"
                        End Select
                End Select

                cCaixa.LancaPagamento(vPag, vlADOCom)
                Application.DoEvents()
            Next

        End If

        mPNAlert.ShowAlert("Cancelado com sucesso!", mPNAlert.PNAlertType.Success, "")

    End Sub

    ''' <summary>
    ''' Posts an outgoing movement on caixa "001" for the given value. The client comes from
    ''' grdOperacoes.CurrentRow, so this must run while the cancelled row is still selected, before
    ''' btnCancelar reloads the grid. Always returns True.
    ''' </summary>
    Private Function Cancela_Dinheiro(varIdR As String, varValor As String) As Boolean
        Dim vMov As New cCaixa.Movimento
        vMov.Id_Referencia = varIdR
        vMov.DataMovimento = DateTime.Now
        vMov.CodigoCaixa = "001"

        Dim vCliente As String = grdOperacoes.CurrentRow.Cells("cCodigoCliente").FormattedValue
        Dim vNCliente As String = grdOperacoes.CurrentRow.Cells("cNomeCliente").FormattedValue
        vMov.CodigoParticipante = vCliente
        vMov.NomeParticipante = vNCliente

        vMov.Complemento = "Cancelamento Venda"
        vMov.TipoES = "S"
        vMov.Valor = varValor

        cCaixa.LancaCaixaDemontrativo(vMov, vlADOCom)

        Return True
    End Function

    ''' <summary>
    ''' Sets every contas_rp row tied to the operation to Situacao "80" through Grava_Conta, giving
    ''' only Id and Situacao. No matching rows means nothing is written, and the result is always
    ''' True.
    ''' </summary>
    Private Function Cancela_Prazo(varIdR As String) As Boolean
        Dim dt As DataTable
        dt = vlADOCom.FillTable("contas_rp", "Id_Referencia = '" + "OPC-" + EscapaSQL(varIdR) + "'")

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim vConta As New cContasRP.Conta With {
                .Id = dt.Rows(i)("Id"),
                .Situacao = "80"
            }
            cContasRP.Grava_Conta(vConta, vlADOCom)
        Next

        Return True

    End Function

    ''' <summary>
    ''' Returns an empty string for Nothing. Otherwise it doubles each backslash and each single
    ''' quote, so a'b\c becomes a''b\\c inside a quoted SQL literal.
    ''' </summary>
    Private Function EscapaSQL(varTexto As String) As String
        If varTexto Is Nothing Then Return ""
        Return varTexto.Replace("\", "\\").Replace("'", "''")
    End Function

    Private Sub btnAUsuarios_Click(sender As Object, e As EventArgs) Handles btnAUsuarios.Click
        Preenche_grdUsuarios()
    End Sub

#Region "Usuarios"

    ''' <summary>
    ''' Sets up pGeral to search usu_grupos by group name. Only the code is taken back, and
    ''' Procura_Grupo then looks up the name.
    ''' </summary>
    Private Sub btnFindGrupo_Click(sender As Object, e As EventArgs) Handles btnFindGrupo.Click

        pGeral.grdAddColumn("ID", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Grupo", "Grupo", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "usu_grupos"
        pGeral.vCampoLike = "grupo"
        pGeral.Processa_Pesquisa()
        cForms.OpenModal(pGeral)

        txtGrupo.Text = pGeral.lblCodigo.Text

        pGeral.Dispose()

        'selecionando o formulario principal e depois este!
        fPrincipal.Select()
        Me.Select()
        txtGrupo.SetFocus()

        Procura_Grupo()

    End Sub

    Private Sub txtGrupo_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupo.TextChangeComplete
        Procura_Grupo()
    End Sub

    ''' <summary>
    ''' Clears the label first, so an empty code leaves it empty. The code is normalized with
    ''' cFormat.Digito3 before the usu_grupos lookup, and the name is read from vlADOCom.vRow.
    ''' Preenche_grdProdutos uses this label to choose which user join to apply.
    ''' </summary>
    Public Sub Procura_Grupo()
        lblGrupo.Text = ""
        If txtGrupo.Text = "" Then Exit Sub

        'prepara o campo antes de sua pesquisa
        txtGrupo.Text = cFormat.Digito3(txtGrupo.Text)

        Dim dr As DataRow
        dr = vlADOCom.FindRow("usu_grupos", "Id = '" + EscapaSQL(txtGrupo.Text) + "'")
        lblGrupo.Text = vlADOCom.vRow("Grupo").ToString

    End Sub

#End Region

End Class
