' Drives the stock screens of the form: a per-group totals grid, a per-product drill-down, a
' filtered list of stock movements, a list of stock write-offs taken from the cash ledger, and the
' minimum-stock tab. Each listing follows the same path: filter controls are turned into a WHERE
' string, a Preenche_ method runs the query through vlADOCom.FillTable and fills its grid, then
' the matching Pinta_ method recolours rows and rebuilds the total labels from the grid cells. The
' Procura_ helpers resolve a typed code into a description label. Most filters apply only when
' that label is non-empty, so a code that was never looked up, or not found, is ignored by the
' queries.
Imports System.Data.SqlClient
Imports MessagingToolkit.QRCode.Codec
Imports MessagingToolkit.QRCode.Codec.Data
Imports MySql.Data.MySqlClient
Imports SolviVo.mForms

Partial Public Class fEstoque
    Inherits Form

    ''' <summary>
    ''' Walks every group row and sums cost and sale values into local totals. A row contributes
    ''' only when its formatted cell is numeric; otherwise the cell is overwritten with 0 and
    ''' nothing is added.
    ''' </summary>
    Private Sub Pinta_grdEstoque()
        Dim _TotCusto As Double = 0, _TotVenda As Double = 0

        For i = 0 To grdEstoque.Rows.Count - 1
            ' A blank group name gets a placeholder, so btnDetEstoque later copies "-> (sem
            ' grupo)" into lblEGrupo instead of an empty label.
            If grdEstoque.Rows(i).Cells("coleGrupo").FormattedValue = "" Then
                grdEstoque.Rows(i).Cells("coleGrupo").Value = "(sem grupo)"
            End If

            If IsNumeric(grdEstoque.Rows(i).Cells("coleValorCusto").FormattedValue) Then
                _TotCusto += Moeda(grdEstoque.Rows(i).Cells("coleValorCusto").FormattedValue, "", -1)
            Else
                ' Writing 0 means btnDetEstoque copies a number, not blank text, into the
                ' per-group total labels.
                grdEstoque.Rows(i).Cells("coleValorCusto").Value = 0
            End If

            If IsNumeric(grdEstoque.Rows(i).Cells("coleValorVenda").FormattedValue) Then
                _TotVenda += Moeda(grdEstoque.Rows(i).Cells("coleValorVenda").FormattedValue, "", -1)
            Else
                grdEstoque.Rows(i).Cells("coleValorVenda").Value = 0
            End If
        Next

        ' These grand totals are what btnDetEstoque shows when chkSomar is checked, so this method
        ' must have run on the current grid first.
        lblETotCusto.Text = Moeda(_TotCusto, "", -1)
        lblETotVenda.Text = Moeda(_TotVenda, "", -1)
    End Sub

    Private Sub btnEVoltar_Click(sender As Object, e As EventArgs) Handles btnEVoltar.Click
        tabEstoque.SelectedTab = Me.TabPage7
    End Sub

    Private Sub btnDetEstoque_Click(sender As Object, e As EventArgs) Handles btnDetEstoque.Click
        ' Checked means all groups: the code "%" with a non-empty label reaches the LIKE branch of
        ' Preenche_grdEDetalhado. With either subgroup setting that builds "like '%%'", which
        ' matches any non-null Grupo.
        If chkSomar.Checked Then
            txtECodGrupo.Text = "%"
            lblEGrupo.Text = "-> (GERAL - Todos os grupos)"
            lblETotCustoG.Text = lblETotCusto.Text
            lblETotVendaG.Text = lblETotVenda.Text
        Else
            ' With no selected row the drill-down is refused and the tab is not changed.
            If IsNothing(grdEstoque.CurrentRow) Then
                SolviVo.ShowAlert("Selecionar grupo de produtos na grade", mPNAlert.PNAlertType.Info, "")
                Exit Sub
            End If
            txtECodGrupo.Text = grdEstoque.CurrentRow.Cells("coleCodGrupo").FormattedValue
            lblEGrupo.Text = "-> " & grdEstoque.CurrentRow.Cells("coleGrupo").FormattedValue
            lblETotCustoG.Text = grdEstoque.CurrentRow.Cells("coleValorCusto").FormattedValue
            lblETotVendaG.Text = grdEstoque.CurrentRow.Cells("coleValorVenda").FormattedValue
        End If

        ' The tab is switched before the grid is filled, and the filled grid then depends on the
        ' code and label set just above.
        tabEstoque.SelectedTab = Me.TabPage8
        Preenche_grdEDetalhado()
    End Sub

    ''' <summary>
    ''' Adds a group clause to Config_WhereEst, chosen by the code and label text. An empty code
    ''' selects products with an empty Grupo. A code whose label is empty (lookup failed) adds no
    ''' group filter. Otherwise a prefix LIKE is used.
    ''' </summary>
    Private Sub Preenche_grdEDetalhado()
        Dim _Where As String = Me.Config_WhereEst

        If txtECodGrupo.Text = "" Then
            _Where += " and Grupo = '' "
        ElseIf lblEGrupo.Text = "" Then '---> TODOS OS GRUPOS
        Else
            ' When the subgroup box is unchecked, only the first three characters are kept: code
            ' "0010203" gives "001%". When it is checked, the whole code is used: "0010203%".
            If Not Me.chkEstoqueSubgrupos.Checked Then
                _Where += " and Grupo like '" & MySqlHelper.EscapeString(cFormat.Left(txtECodGrupo.Text, 3)) & "%' "
            Else
                _Where += " and Grupo like '" & MySqlHelper.EscapeString(txtECodGrupo.Text) & "%' "
            End If
        End If

        _Where += " "

        ' The stock column is rebound before Fill, so the grid reads the per-location column, e.g.
        ' location "000001" binds "EstQuantidade_000001". With no location label it binds
        ' "EstoqueTotal".
        If Me.lblECLocal.Text <> "" Then
            grdEDetalhado.Columns("coldProdEstoque").DataPropertyName = "EstQuantidade_" & txtECLocal.Text
        Else
            grdEDetalhado.Columns("coldProdEstoque").DataPropertyName = "EstoqueTotal"
        End If
        ' The cboCusto value prefixes the cost column name: "M" binds "MCusto_NotaFiscalGeral" and
        ' "U" binds "UCusto_NotaFiscalGeral".
        grdEDetalhado.Columns("coldValorCusto").DataPropertyName = cboCusto.GetValue & "Custo_NotaFiscalGeral"

        Dim SQL, _LeftJoin As String
        _LeftJoin = ""

        SQL = "Select * "
        SQL += "From produtos "

        ' _LeftJoin is empty, so the query is just "Select * From produtos " followed by the WHERE
        ' string.
        SQL += _LeftJoin & _Where

        Dim FT As DataTable = vlADOCom.FillTable(SQL)
        grdEDetalhado.Fill(FT, Nothing)

        Call Pinta_grdEDetalhado()

    End Sub

    ''' <summary>
    ''' Colours each product row by its stock value. Non-numeric stock becomes "-" with a firebrick
    ''' background, and its text colour is left as is. Zero greys the whole row, negative turns it
    ''' firebrick, and positive keeps it black.
    ''' </summary>
    Private Sub Pinta_grdEDetalhado()
        For i = 0 To grdEDetalhado.Rows.Count - 1
            Dim _cor As Color = Color.Black

            If Not IsNumeric(grdEDetalhado.Rows(i).Cells("coldProdEstoque").FormattedValue) Then
                grdEDetalhado.Rows(i).Cells("coldProdEstoque").Value = "-"
                grdEDetalhado.Rows(i).Cells("coldProdEstoque").Style.BackColor = Color.Firebrick
            Else
                If grdEDetalhado.Rows(i).Cells("coldProdEstoque").FormattedValue * 1 = 0 Then
                    _cor = Color.Silver
                End If
                If grdEDetalhado.Rows(i).Cells("coldProdEstoque").FormattedValue * 1 < 0 Then
                    _cor = Color.Firebrick
                End If
                ' The colour goes to every cell of the row, not only the stock cell.
                For c = 0 To grdEDetalhado.Columns.Count - 1
                    grdEDetalhado.Rows(i).Cells(c).Style.ForeColor = _cor
                Next
            End If
        Next

    End Sub

    Private Sub btnEFiltro_Click(sender As Object, e As EventArgs) Handles btnEFiltro.Click
        ' Acts as a toggle: on the tab at index 2 it returns to TabPage7, and from any other tab
        ' it opens TabPage9.
        If tabEstoque.SelectedIndex = 2 Then
            tabEstoque.SelectedTab = TabPage7
        Else
            tabEstoque.SelectedTab = Me.TabPage9
        End If
    End Sub

    ''' <summary>
    ''' Normalises the code through SubGrupo, then looks up its description in produtos_groups. When
    ''' vIDNew is false the row was found. If it was not found, the label stays empty, and
    ''' Preenche_grdEDetalhado then applies no group filter.
    ''' </summary>
    Private Sub Procura_Grupo()
        Dim _Row As DataRow
        txtECodGrupo.Text = SubGrupo(txtECodGrupo.Text)

        ' An unchanged code returns before the label is cleared, so a repeated completion keeps
        ' the current description.
        If txtECodGrupo.Text = txtECodGrupo.TextAnterior Then Exit Sub
        lblEGrupo.Text = ""
        If txtECodGrupo.Text = "" Then Exit Sub

        _Row = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & MySqlHelper.EscapeString(txtECodGrupo.Text) & "'")
        If Not vlADOCom.vIDNew Then
            lblEGrupo.Text = _Row.Item("Descricao").ToString
        End If
    End Sub

    Private Sub txtECodGrupo_TextChangeComplete(sender As Object, e As EventArgs) Handles txtECodGrupo.TextChangeComplete
        Call Procura_Grupo()
    End Sub

    Private Sub btnFindEGrupo_Click(sender As Object, e As EventArgs) Handles btnFindEGrupo.Click
        ' The lookup form is configured on every call, by adding columns, title, table and the
        ' search field, because it is disposed after each use.
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "Descricao"
        pGeral.OpenModal()

        ' The chosen code is read before Dispose. The explicit Procura_Grupo call then fills the
        ' label.
        txtECodGrupo.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        fPrincipal.Select() : Me.Select()
        txtECodGrupo.SetFocus()
        Call Procura_Grupo()
    End Sub

    Private Sub btnAMovimentacao_Click(sender As Object, e As EventArgs) Handles btnAMovimentacao.Click
        Call Preenche_grdMovimentos()
    End Sub

    ''' <summary>
    ''' The item texts of cboTipoMov matter: Config_WhereMov filters CodigoHistorico by the first
    ''' five characters of the chosen text. "Compras" gives "Compr%" and "Transferências" gives
    ''' "Trans%", so renaming an item changes which movements match.
    ''' </summary>
    Private Sub Carrega_CboTipoMov()
        cboTipoMov.Items.Clear() : cboTipoMov.AddItem("(Todos)", "")
        cboTipoMov.AddItem("Cadastro", "") : cboTipoMov.AddItem("Correções", "")
        cboTipoMov.AddItem("Baixas", "") : cboTipoMov.AddItem("Transferências", "")
        cboTipoMov.AddItem("Compras", "") : cboTipoMov.AddItem("Vendas", "")
        cboTipoMov.AddItem("Operações NF-e", "") : cboTipoMov.SelectedIndex = 0

        cboDirecao.Items.Clear() : cboDirecao.AddItem("(Ambas)", "")
        cboDirecao.AddItem("Entradas", "E") : cboDirecao.AddItem("Saídas", "S")
        cboDirecao.SelectedIndex = 0

        ' The cboCusto values "M"/"U" become the prefix of the cost column name. The starting
        ' choice comes from the "Estoque.Custo" setting, with "M" as the fallback.
        cboCusto.Items.Clear() : cboCusto.AddItem("Custo Médio", "M") : cboCusto.AddItem("Último Custo", "U")
        cboCusto.SetIndex(vlADOCom.Config_Get("Estoque.Custo", "M", "*"), -1)

        cboAtivos.Items.Clear() : cboAtivos.AddItem("(Todos)", "") : cboAtivos.AddItem("Ativos", "1") : cboAtivos.AddItem("Inativos", "0")
        ' The filter starts on active items (value "1").
        cboAtivos.SetIndex("1", -1)
    End Sub

    ''' <summary>
    ''' Normalises the code with Digito6 and looks up the product. It clears the barcode and
    ''' description first and refills them only if the row is found. The early exit skips the query
    ''' only for an unchanged, non-empty code, so clearing the field always clears the dependent
    ''' controls.
    ''' </summary>
    Public Sub Procura_ProdutoCod()
        Dim _Row As DataRow
        txtCodigoProduto.Text = Digito6(txtCodigoProduto.Text)
        If txtCodigoProduto.Text = txtCodigoProduto.TextAnterior And txtCodigoProduto.Text <> "" Then Exit Sub
        lblProduto.Text = ""

        txtCodigoBarras.Text = ""
        If txtCodigoProduto.Text = "" Then Exit Sub

        _Row = vlADOCom.FindRow("produtos", "CodigoProduto = '" & MySqlHelper.EscapeString(txtCodigoProduto.Text) & "' ")
        If Not vlADOCom.vIDNew Then
            txtCodigoBarras.Text = _Row.Item("CodigoBarras").ToString
            ' The code is rewritten from the stored row, so the field shows the value as kept in
            ' the table.
            txtCodigoProduto.Text = _Row.Item("CodigoProduto").ToString
            lblProduto.Text = _Row.Item("Descricao").ToString
        End If
    End Sub

    Private Sub Procura_ProdutoCodBarras()
        Dim _Row As DataRow
        ' The code is emptied and is refilled only if the barcode is found.
        If txtCodigoBarras.Text = txtCodigoBarras.TextAnterior Then Exit Sub
        lblProduto.Text = ""

        txtCodigoProduto.Text = ""
        If txtCodigoBarras.Text = "" Then Exit Sub

        ' No wildcard is added, so the stored CodigoBarras must equal the typed code between two
        ' '|' characters, e.g. "123" matches "|123|".
        _Row = vlADOCom.FindRow("produtos", "CodigoBarras like '|" & MySqlHelper.EscapeString(txtCodigoBarras.Text) & "|'")
        If Not vlADOCom.vIDNew Then
            txtCodigoBarras.Text = _Row.Item("CodigoBarras").ToString
            txtCodigoProduto.Text = _Row.Item("CodigoProduto").ToString
            lblProduto.Text = _Row.Item("Descricao").ToString
        End If
    End Sub

    Private Sub txtCodigoProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoProduto.TextChangeComplete
        Call Procura_ProdutoCod()
    End Sub

    Private Sub txtCodigoBarras_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoBarras.TextChangeComplete
        Call Procura_ProdutoCodBarras()
    End Sub

    Private Sub btnFindProduto_Click(sender As Object, e As EventArgs) Handles btnFindProduto.Click
        fConsultaProdutos.OpenModal()
        ' The product code is taken from the consultation form's label after the modal closes.
        ' Procura_ProdutoCod then fills the barcode and description.
        txtCodigoProduto.Text = fConsultaProdutos.lblCodigo.Text
        fPrincipal.Select() : Me.Select()
        Call Procura_ProdutoCod()
    End Sub

    ''' <summary>
    ''' Unlike the group and product lookups, this one has no unchanged-value check, so every
    ''' completed edit queries empresas again.
    ''' </summary>
    Private Sub Procura_Local()
        Dim _Row As DataRow
        txtLocal.Text = Digito6(txtLocal.Text)

        lblLocal.Text = ""
        If txtLocal.Text = "" Then Exit Sub

        _Row = vlADOCom.FindRow("empresas", "Codigo = '" & MySqlHelper.EscapeString(txtLocal.Text) & "' ")
        If Not vlADOCom.vIDNew Then
            txtLocal.Text = _Row.Item("Codigo").ToString
            ' lblLocal must be non-empty for Config_WhereMov to filter by CodigoLoja.
            lblLocal.Text = _Row.Item("ApelidoPasta").ToString
        End If
    End Sub

    Private Sub txtLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtLocal.TextChangeComplete
        Call Procura_Local()
    End Sub

    Private Sub btnFindLocal_Click(sender As Object, e As EventArgs) Handles btnFindLocal.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("ApelidoPasta", "Apelido", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Locais"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "ApelidoPasta"
        pGeral.OpenModal()
        txtLocal.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        fPrincipal.Select() : Me.Select()
        txtLocal.SetFocus()
        Call Procura_Local()
    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizarMov.Click
        Call Preenche_grdMovimentos()
    End Sub

    ''' <summary>
    ''' The base condition "Id &lt;&gt; ''" lets every optional clause start with "And". The product
    ''' filter depends on lblProduto, not just the code, so a code that failed lookup is ignored.
    ''' </summary>
    Private Function Config_WhereMov() As String
        'Where Principal
        Dim _Where As String = "Where produtos_movestoquef.Id <> '' "

        'Filtros de Produto
        If Me.lblProduto.Text <> "" Then _Where += "And produtos_movestoquef.CodigoProduto = '" & MySqlHelper.EscapeString(Me.txtCodigoProduto.Text) & "' "


        'Filtro de Data
        If Me.dtMovDataInicio.Checked Then _Where += "And DataMovimento >= '" & DataMySQL(dtMovDataInicio.Value) & " 00:00:00' "
        ' Dates cover whole days: the start date from 00:00:00 and the end date up to 23:59:59.
        If Me.dtMovDataFinal.Checked Then _Where += "And DataMovimento <= '" & DataMySQL(dtMovDataFinal.Value) & " 23:59:59' "

        'Filtro de Unidade
        If Me.lblLocal.Text <> "" And Me.txtLocal.Text <> "" Then _Where += "And CodigoLoja = '" & MySqlHelper.EscapeString(Me.txtLocal.Text) & "' "

        'Filtro de Complemento
        If Me.txtComplemento.Text <> "" Then _Where += "And produtos_movestoquef.Complemento like '%" & MySqlHelper.EscapeString(Me.txtComplemento.Text) & "%' "

        'Filtro de Tipo de Movimento
        If Me.cboTipoMov.GetTexto <> "(Todos)" Then _Where += "And CodigoHistorico Like '" & Me.cboTipoMov.GetTexto.Substring(0, 5) & "%'"

        'Filtro de Entrada/Saída
        If Me.cboDirecao.GetValue <> "" Then _Where += "And produtos_movestoquef.TipoES = '" & Me.cboDirecao.GetValue & "' "

        ' Every clause except the movement-type one ends with a space. That clause is built from a
        ' fixed item text, so it is not escaped.
        Return _Where
    End Function

    ''' <summary>
    ''' Switches to the movements tab and clears the grid before refilling it. Joining empresas
    ''' supplies NomeLocal, and joining produtos supplies the product description.
    ''' </summary>
    Public Sub Preenche_grdMovimentos()
        tabAbas.SelectedTab = TabPage3
        grdMovimentos.Rows.Clear()
        Dim _Where As String = Me.Config_WhereMov

        Dim SQL, _LeftJoin As String

        _LeftJoin = "Left Join empresas On produtos_movestoquef.CodigoLoja = empresas.Codigo "
        _LeftJoin += "Left Join produtos On produtos_movestoquef.CodigoProduto = Produtos.CodigoProduto "

        SQL = "Select *, empresas.ApelidoPasta as 'NomeLocal', Produtos.descricao "
        SQL += "from produtos_movestoquef "

        ' Sorting by date and then by movement id keeps movements of the same moment in id order.
        SQL += _LeftJoin & _Where & " Order by DataMovimento, produtos_movestoquef.id"

        Dim FT As DataTable = vlADOCom.FillTable(SQL)
        grdMovimentos.Fill(FT, Nothing)

        Call Pinta_grdMovimento()
    End Sub

    Private Sub Pinta_grdMovimento()
        ' The totals are kept as plain numbers in the label text while rows are added, so they
        ' must start at 0 on each repaint.
        lblTotMovEntradas.Text = 0 : lblTotMovSaidas.Text = 0 : lblTotCustoMov.Text = "0"
        For i = 0 To grdMovimentos.Rows.Count - 1
            Dim _Font As New Font("Segoe UI", 12, FontStyle.Bold)
            grdMovimentos.Rows(i).Cells("colmQuantidade").Style.Font = _Font
            grdMovimentos.Rows(i).Cells("colmData").Style.ForeColor = Color.DimGray
            grdMovimentos.Rows(i).Cells("colmLocal").Style.ForeColor = Color.DimGray

            ' Rows of type "A" get a reformatted date and a blank quantity. The cost step below
            ' then fails on the blank quantity and adds nothing for that row.
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "A" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.DarkGoldenrod
                grdMovimentos.Rows(i).Cells("colmData").Value = Data(grdMovimentos.Rows(i).Cells("colmData").FormattedValue)
                grdMovimentos.Rows(i).Cells("colmQuantidade").Value = ""
            End If
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "E" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.DarkGreen
                lblTotMovEntradas.Text = lblTotMovEntradas.Text * 1 + grdMovimentos.Rows(i).Cells("colmQuantidade").FormattedValue * 1
            End If
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "S" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.Firebrick
                ' Exit quantities are made negative before they are summed, so lblTotMovSaidas
                ' holds a negative total. Exits of 3 and 2 give -5.
                grdMovimentos.Rows(i).Cells("colmQuantidade").Value = "-" & grdMovimentos.Rows(i).Cells("colmQuantidade").FormattedValue
                lblTotMovSaidas.Text = lblTotMovSaidas.Text * 1 + grdMovimentos.Rows(i).Cells("colmQuantidade").FormattedValue * 1
            End If
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "C" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.SteelBlue
            End If

            If IsNumeric(grdMovimentos.Rows(i).Cells("colmSaldo").FormattedValue) Then
                If grdMovimentos.Rows(i).Cells("colmSaldo").FormattedValue * 1 < 0 Then
                    grdMovimentos.Rows(i).Cells("colmSaldo").Style.ForeColor = Color.Firebrick
                    grdMovimentos.Rows(i).Cells("colmSaldo").Style.Font = _Font
                End If
            End If

            ' Line cost is quantity times unit cost, so exits give negative costs and
            ' lblTotCustoMov is a net figure. Any row whose cells do not convert is skipped
            ' silently.
            Try
                grdMovimentos.Rows(i).Cells("colmTotCusto").Value = Moeda(grdMovimentos.Rows(i).Cells("colmQuantidade").FormattedValue * grdMovimentos.Rows(i).Cells("colmCusto").FormattedValue, "", -1)
                lblTotCustoMov.Text = lblTotCustoMov.Text * 1 + grdMovimentos.Rows(i).Cells("colmTotCusto").FormattedValue
            Catch ex As Exception

            End Try
            ' Copies the quantity colour to the movement-type cell. This only works after all the
            ' type checks above have run.
            grdMovimentos.Rows(i).Cells("colmTipoMov").Style.ForeColor = grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor

        Next
        ' Currency formatting is applied once, after all sums, because the running total is parsed
        ' back as a number on each row.
        lblTotCustoMov.Text = Moeda(lblTotCustoMov.Text, "", -1)
    End Sub

    ''' <summary>
    ''' Lists cash-ledger entries of the 'Estoque' cash box. Each is linked to its stock movement
    ''' through Id_Referencia: movement 125 matches 'Mov-125'. The plan-of-accounts and cost-centre
    ''' filters are prefix matches, the client filter is exact, and each applies only when its
    ''' description label is filled.
    ''' </summary>
    Public Sub Preenche_grdBaixas()
        tabAbas.SelectedTab = TabPage11
        grdBaixas.Rows.Clear()
        Dim _Where As String = " Where CodigoCaixa = 'Estoque' "

        'Filtro de Data
        If Me.dtBxDataInicio.Checked Then _Where += "And Data >= '" & DataMySQL(dtBxDataInicio.Value) & " 00:00:00' "
        If Me.dtBxDataFinal.Checked Then _Where += "And Data <= '" & DataMySQL(dtBxDataFinal.Value) & " 23:59:59' "

        'Filtro de Plano de Contas
        If Me.lblEBPlanoContas.Text <> "" Then _Where += "And caixa_demonstrativo.CodigoHistorico like '" & MySqlHelper.EscapeString(Me.txtEBPlanoContas.Text) & "%' "

        'Filtro de Centro de Custo
        If Me.lblEBCentroCusto.Text <> "" Then _Where += "And caixa_demonstrativo.CentroCusto like '" & MySqlHelper.EscapeString(Me.txtEBCentroCusto.Text) & "%' "

        'Filtro de Cliente
        If Me.lblCliente.Text <> "" Then _Where += "And caixa_demonstrativo.CodigoParticipante = '" & MySqlHelper.EscapeString(Me.txtCodigoCliente.Text) & "' "


        'Filtro de Complemento
        If Me.txtBxComplemento.Text <> "" Then _Where += "And caixa_demonstrativo.Complemento like '%" & MySqlHelper.EscapeString(Me.txtBxComplemento.Text) & "%' "

        Dim SQL, _LeftJoin As String

        _LeftJoin = " "
        _LeftJoin += "Left Join produtos_movestoquef ON caixa_demonstrativo.Id_Referencia = CONCAT('Mov-', produtos_movestoquef.Id) "
        _LeftJoin += " Left Join centrocusto ON centrocusto.Codigo = caixa_demonstrativo.centrocusto "
        _LeftJoin += " Left Join caixa_planocontas ON caixa_planocontas.Codigo = caixa_demonstrativo.CodigoHistorico "
        _LeftJoin += "Left Join produtos ON produtos.codigoproduto = caixa_demonstrativo.numerodocumento "

        ' The unit cost is the negated ledger value divided by the quantity: value -50 for 5 units
        ' gives 10. A zero quantity, or no linked movement, gives NULL in MySQL.
        SQL = "Select produtos_movestoquef.codigoproduto, produtos_movestoquef.Quantidade, ((caixa_demonstrativo.valor / produtos_movestoquef.Quantidade) * -1) as custoBaixa, caixa_demonstrativo.*, "
        SQL += " produtos.descricao as produto, caixa_planocontas.descricao as planocontas, centrocusto.descricao as centrocustodesc, produtos_movestoquef.CodigoLoja as BxLocal, produtos_movestoquef.Id as IdMovEst, "
        SQL += " caixa_demonstrativo.CodigoParticipante, caixa_demonstrativo.NomeParticipante "
        SQL += " from caixa_demonstrativo "

        SQL += _LeftJoin & _Where & " Order by Data, caixa_demonstrativo.id"

        Dim FT As DataTable = vlADOCom.FillTable(SQL)
        grdBaixas.Fill(FT, Nothing)

        Call Pinta_grdBaixas()
    End Sub

    ''' <summary>
    ''' Flips the sign of each numeric subtotal and sums the flipped values, so a ledger value of
    ''' -50 shows and counts as 50.
    ''' </summary>
    Private Sub Pinta_grdBaixas()
        lblCustoBaixa.Text = 0

        For i = 0 To grdBaixas.Rows.Count - 1
            If IsNumeric(grdBaixas.Rows(i).Cells("cBxSubtotal").FormattedValue) Then
                grdBaixas.Rows(i).Cells("cBxSubtotal").Value = grdBaixas.Rows(i).Cells("cBxSubtotal").FormattedValue * -1
                lblCustoBaixa.Text = lblCustoBaixa.Text * 1 + grdBaixas.Rows(i).Cells("cBxSubtotal").FormattedValue
            End If
        Next
        lblCustoBaixa.Text = Moeda(lblCustoBaixa.Text, "", -1)
    End Sub

    Private Sub btnAMinimo_Click(sender As Object, e As EventArgs) Handles btnAMinimo.Click
        ' Defaults are set only while the day count is not numeric: a start date 90 days back and
        ' 20 days. Values the user entered are kept.
        If Not IsNumeric(txtDiasMin.Text) Then
            dtMinDataInicio.Value = DateTime.Now.AddDays(-90)
            txtDiasMin.Text = "20"
        End If
        tabAbas.SelectedTab = Me.TabPage2

    End Sub

    Private Sub btnAtualizarMin_Click(sender As Object, e As EventArgs) Handles btnAtualizarMin.Click
        ' EstoqueTotal is recalculated before the grid is filled, so the minimum-stock list reads
        ' current totals.
        cBDEstoque.Calcula_EstoqueTotal(vlADOCom)
        Call Preenche_grdMinios()
    End Sub
End Class
