Imports MySql.Data.MySqlClient
Imports SolviVo.mForms

''' <summary>
''' The movement, negative-stock and write-off tabs (TabPage3, TabPage10, TabPage11) that
''' fEstoqueInv's designer copies from fEstoque, with the handlers of fEstoque that fit the same
''' control names.
''' </summary>
Partial Public Class fEstoqueInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each backslash and each single quote so the text can sit inside a single-quoted
    ''' MySQL literal. Nothing gives an empty string. Example: O'Neil becomes O''Neil. The
    ''' plan-of-accounts, cost-centre and client lookups use this, while the product, location and
    ''' filter code use MySqlHelper.EscapeString.
    ''' </summary>
    Private Function SqlTexto(ByVal vTexto As String) As String
        If vTexto Is Nothing Then
            Return ""
        End If
        Return vTexto.Replace("\", "\\").Replace("'", "''")
    End Function

#Region "Movimentos"

    Private Sub Carrega_CboTipoMov()
        cboTipoMov.Items.Clear() : cboTipoMov.AddItem("(Todos)", "")
        cboTipoMov.AddItem("Cadastro", "") : cboTipoMov.AddItem("Correções", "")
        cboTipoMov.AddItem("Baixas", "") : cboTipoMov.AddItem("Transferências", "")
        cboTipoMov.AddItem("Compras", "") : cboTipoMov.AddItem("Vendas", "")
        cboTipoMov.AddItem("Operações NF-e", "") : cboTipoMov.AddItem("Inventario", "") : cboTipoMov.SelectedIndex = 0

        cboDirecao.Items.Clear() : cboDirecao.AddItem("(Ambas)", "")
        cboDirecao.AddItem("Entradas", "E") : cboDirecao.AddItem("Saídas", "S")
        cboDirecao.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The code is padded by Digito6 before comparing, so typing 42 and 000042 count as the same
    ''' text. Label and barcode are cleared before the lookup, so a code with no product leaves both
    ''' empty.
    ''' </summary>
    Public Sub Procura_ProdutoCod()
        Dim _Row As DataRow
        txtCodigoProduto.Text = Digito6(txtCodigoProduto.Text)
        ' An unchanged, non-empty code returns at once, without querying again or clearing the
        ' label. An empty code falls through, so clearing the field also clears label and barcode.
        If txtCodigoProduto.Text = txtCodigoProduto.TextAnterior And txtCodigoProduto.Text <> "" Then Exit Sub
        lblProduto.Text = ""

        txtCodigoBarras.Text = ""
        If txtCodigoProduto.Text = "" Then Exit Sub

        _Row = vlADOCom.FindRow("produtos", "CodigoProduto = '" & MySqlHelper.EscapeString(txtCodigoProduto.Text) & "' ")
        ' vIDNew set after FindRow means no product matched. The fields then stay cleared.
        If Not vlADOCom.vIDNew Then
            txtCodigoBarras.Text = _Row.Item("CodigoBarras").ToString
            txtCodigoProduto.Text = _Row.Item("CodigoProduto").ToString
            lblProduto.Text = _Row.Item("Descricao").ToString
        End If
    End Sub

    ''' <summary>
    ''' Unlike the code lookup, there is no Digito6 and the early return also covers empty text.
    ''' Clearing an already empty barcode therefore changes nothing.
    ''' </summary>
    Private Sub Procura_ProdutoCodBarras()
        Dim _Row As DataRow
        If txtCodigoBarras.Text = txtCodigoBarras.TextAnterior Then Exit Sub
        lblProduto.Text = ""

        txtCodigoProduto.Text = ""
        If txtCodigoBarras.Text = "" Then Exit Sub

        ' The pattern has no % wildcard, so it matches a stored value equal to the typed barcode
        ' between two pipe characters.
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

    ''' <summary>
    ''' Runs the product lookup on the code chosen in the modal search. It selects the main form and
    ''' then this one so focus comes back here.
    ''' </summary>
    Private Sub btnFindProduto_Click(sender As Object, e As EventArgs) Handles btnFindProduto.Click
        fConsultaProdutos.OpenModal()
        txtCodigoProduto.Text = fConsultaProdutos.lblCodigo.Text
        fPrincipal.Select() : Me.Select()
        Call Procura_ProdutoCod()
    End Sub

    ''' <summary>
    ''' There is no TextAnterior check here, so every completed edit queries empresas again. The
    ''' label shows the ApelidoPasta of the matching row.
    ''' </summary>
    Private Sub Procura_Local()
        Dim _Row As DataRow
        txtLocal.Text = Digito6(txtLocal.Text)

        lblLocal.Text = ""
        If txtLocal.Text = "" Then Exit Sub

        _Row = vlADOCom.FindRow("empresas", "Codigo = '" & MySqlHelper.EscapeString(txtLocal.Text) & "' ")
        If Not vlADOCom.vIDNew Then
            txtLocal.Text = _Row.Item("Codigo").ToString
            lblLocal.Text = _Row.Item("ApelidoPasta").ToString
        End If
    End Sub

    Private Sub txtLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtLocal.TextChangeComplete
        Call Procura_Local()
    End Sub

    ''' <summary>
    ''' The shared pGeral search form is set up with its columns, title, table and the column
    ''' searched with LIKE before it opens. It is disposed after its code is read, and the lookup
    ''' then fills the label.
    ''' </summary>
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

    Private Sub btnAtualizarMov_Click(sender As Object, e As EventArgs) Handles btnAtualizarMov.Click
        Call Preenche_grdMovimentos()
    End Sub

    ''' <summary>
    ''' Starts from a base condition so that each filter can be appended beginning with "And". The
    ''' product and location filters apply only when their label is filled, that is, when the lookup
    ''' succeeded. Dates cover whole days. Example: type "Compras" adds CodigoHistorico Like
    ''' 'Compr%'.
    ''' </summary>
    Private Function Config_WhereMov() As String
        Dim _Where As String = "Where produtos_movestoquef.Id <> '' "
        If Me.lblProduto.Text <> "" Then _Where += "And produtos_movestoquef.CodigoProduto = '" & MySqlHelper.EscapeString(Me.txtCodigoProduto.Text) & "' "
        If Me.dtMovDataInicio.Checked Then _Where += "And DataMovimento >= '" & DataMySQL(dtMovDataInicio.Value) & " 00:00:00' "
        If Me.dtMovDataFinal.Checked Then _Where += "And DataMovimento <= '" & DataMySQL(dtMovDataFinal.Value) & " 23:59:59' "
        If Me.lblLocal.Text <> "" And Me.txtLocal.Text <> "" Then _Where += "And CodigoLoja = '" & MySqlHelper.EscapeString(Me.txtLocal.Text) & "' "
        If Me.txtComplemento.Text <> "" Then _Where += "And produtos_movestoquef.Complemento like '%" & MySqlHelper.EscapeString(Me.txtComplemento.Text) & "%' "
        If Me.cboTipoMov.GetTexto <> "(Todos)" Then _Where += "And CodigoHistorico Like '" & Me.cboTipoMov.GetTexto.Substring(0, 5) & "%'"
        If Me.cboDirecao.GetValue <> "" Then _Where += "And produtos_movestoquef.TipoES = '" & Me.cboDirecao.GetValue & "' "
        Return _Where
    End Function

    ''' <summary>
    ''' Switches to the movements tab and reloads the grid from scratch. It joins in the location
    ''' nickname and the product description, and orders by date and then id so moves on the same
    ''' day keep insertion order.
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

        SQL += _LeftJoin & _Where & " Order by DataMovimento, produtos_movestoquef.id"

        Dim FT As DataTable = vlADOCom.FillTable(SQL)
        grdMovimentos.Fill(FT, Nothing)

        Call Pinta_grdMovimento()
    End Sub

    ''' <summary>
    ''' As fEstoque's, without the entry and exit totals this tab has no labels for.
    ''' </summary>
    Private Sub Pinta_grdMovimento()
        ' The label holds the running total as text, converted with *1 at each step and formatted
        ' by Moeda after the loop.
        lblTotCustoMov.Text = "0"
        For i = 0 To grdMovimentos.Rows.Count - 1
            Dim _Font As New Font("Segoe UI", 12, FontStyle.Bold)
            grdMovimentos.Rows(i).Cells("colmQuantidade").Style.Font = _Font
            grdMovimentos.Rows(i).Cells("colmData").Style.ForeColor = Color.DimGray
            grdMovimentos.Rows(i).Cells("colmLocal").Style.ForeColor = Color.DimGray

            ' "A" rows get a reformatted date and an empty quantity. Multiplying the empty
            ' quantity by the cost then throws, so the Catch leaves those rows out of the total.
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "A" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.DarkGoldenrod
                grdMovimentos.Rows(i).Cells("colmData").Value = cFormat.Data(grdMovimentos.Rows(i).Cells("colmData").FormattedValue)
                grdMovimentos.Rows(i).Cells("colmQuantidade").Value = ""
            End If
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "E" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.DarkGreen
            End If
            ' Exit quantities get a leading minus before the cost is computed, so they subtract
            ' from the total. Example: S, quantity 3, cost 10 gives -30.
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "S" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.Firebrick
                grdMovimentos.Rows(i).Cells("colmQuantidade").Value = "-" & grdMovimentos.Rows(i).Cells("colmQuantidade").FormattedValue
            End If
            If grdMovimentos.Rows(i).Cells("colmTipoES").FormattedValue = "C" Then
                grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor = Color.SteelBlue
            End If

            ' Only numeric balances below zero are shown in red and bold.
            If IsNumeric(grdMovimentos.Rows(i).Cells("colmSaldo").FormattedValue) Then
                If grdMovimentos.Rows(i).Cells("colmSaldo").FormattedValue * 1 < 0 Then
                    grdMovimentos.Rows(i).Cells("colmSaldo").Style.ForeColor = Color.Firebrick
                    grdMovimentos.Rows(i).Cells("colmSaldo").Style.Font = _Font
                End If
            End If

            ' Any row whose quantity or cost is not numeric throws here and is skipped. Its total
            ' cell and the running sum stay unchanged.
            Try
                grdMovimentos.Rows(i).Cells("colmTotCusto").Value = Moeda(grdMovimentos.Rows(i).Cells("colmQuantidade").FormattedValue * grdMovimentos.Rows(i).Cells("colmCusto").FormattedValue, "", -1)
                lblTotCustoMov.Text = lblTotCustoMov.Text * 1 + grdMovimentos.Rows(i).Cells("colmTotCusto").FormattedValue
            Catch ex As Exception

            End Try
            ' The type column takes the quantity's colour. Rows with any other TipoES keep the
            ' default colour.
            grdMovimentos.Rows(i).Cells("colmTipoMov").Style.ForeColor = grdMovimentos.Rows(i).Cells("colmQuantidade").Style.ForeColor
        Next
        lblTotCustoMov.Text = Moeda(lblTotCustoMov.Text, "", -1)
    End Sub

    ''' <summary>
    ''' The report template is an HTML file under the application folder. If it is missing, only an
    ''' alert is shown.
    ''' </summary>
    Private Sub btnImpMov_Click(sender As Object, e As EventArgs) Handles btnImpMov.Click

        Dim vlRelatorio = App_Path() & "\Relatorios\Produtos\PDF3-EstoqueMovimentacao.html"

        If IO.File.Exists(vlRelatorio) Then

            ' The button is disabled and the status set first, and DoEvents repaints them before
            ' the slow PDF generation. Both are restored on either path.
            btnImpMov.Enabled = False
            lblStatus.Text = "Gerando relatório..."
            Application.DoEvents()

            Dim vlP As New cPDF
            ' The form's fields go in as JSON and the grid as a DataTable. Imprime_HTML fills the
            ' template from them, and PDFOpen opens the result.
            vlP.JSonObj = mForms.cForms.Form2JSon(Me)
            vlP.DatatableObj.Add(mForms.cForms.GridviewToDataTable(grdMovimentos, -1))
            vlP.Imprime_HTML(vlRelatorio)
            vlP.PDFOpen(vlP.HTMLMascara, True)

        Else
            mPNAlert.ShowAlert("Relatório indisponível", mPNAlert.PNAlertType.Warning, vlRelatorio)
        End If

        btnImpMov.Enabled = True
        lblStatus.Text = ""
    End Sub

#End Region

#Region "Negativos"

    ''' <summary>
    ''' The tab button and the refresh button share this handler.
    ''' </summary>
    Private Sub btnANegativos_Click(sender As Object, e As EventArgs) Handles btnANegativos.Click, btnAtuNegativos.Click
        Pesquisa_Negativos()
    End Sub

    ''' <summary>
    ''' Lists products whose quantity is negative in either stock column, ordered by description.
    ''' </summary>
    Public Sub Pesquisa_Negativos()
        lblStatus.Text = "Pesquisando produtos negativos..."
        Application.DoEvents()
        ' These updates store '0' in the products table itself wherever either stock quantity is
        ' null, not only in this query's result.
        vlADOCom.Comando_SQL("Update produtos set EstQuantidade_000001 = '0' where EstQuantidade_000001 is null", False)
        vlADOCom.Comando_SQL("Update produtos set EstQuantidade_000002 = '0' where EstQuantidade_000002 is null", False)
        btnANegativos.PN_Checked = True
        Me.tabAbas.SelectedTab = TabPage10

        Dim vWe As String = " Where produtos.EstQuantidade_000001 < 0 or EstQuantidade_000002 < 0 "
        vWe = vWe & "Order by Descricao"

        Dim vSQL As String = "Select produtos.* from produtos " & vWe
        Dim vTableProdutos As DataTable = vlADOCom.FillTable(vSQL)

        mForms.cGridview.Fill(grdNegativos, vTableProdutos, Nothing)

        lblStatus.Text = ""
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Same flow as btnImpMov, but Imprime_HTML is called without first checking that the template
    ''' file exists.
    ''' </summary>
    Private Sub btnImpNegativos_Click(sender As Object, e As EventArgs) Handles btnImpNegativos.Click
        Me.btnImpNegativos.Enabled = False
        lblStatus.Text = "Gerando relatório..."
        Application.DoEvents()

        Dim vPDF As New cPDF
        vPDF.JSonObj = mForms.cForms.Form2JSon(Me)
        vPDF.DatatableObj.Add(mForms.cForms.GridviewToDataTable(Me.grdNegativos, -1))
        vPDF.Imprime_HTML(Funcoes.App_Path() & "\Relatorios\Produtos\PDF3-EstNegativos.html")
        vPDF.PDFOpen(vPDF.HTMLMascara, True)

        lblStatus.Text = ""
        Me.btnImpNegativos.Enabled = True
    End Sub

#End Region

#Region "Baixas"

    Private Sub btnABaixas_Click(sender As Object, e As EventArgs) Handles btnABaixas.Click, btnAtuBaixas.Click
        Preenche_grdBaixas()
    End Sub

    ''' <summary>
    ''' Write-offs are cash-statement rows with CodigoCaixa 'Estoque'. A reversal relabels them
    ''' 'EstBaixa', so they drop out of this list. The plan and cost-centre filters match by prefix,
    ''' so a group code also covers its sub-codes.
    ''' </summary>
    Public Sub Preenche_grdBaixas()
        tabAbas.SelectedTab = TabPage11
        grdBaixas.Rows.Clear()
        Dim _Where As String = " Where CodigoCaixa = 'Estoque' "

        If Me.dtBxDataInicio.Checked Then _Where += "And Data >= '" & DataMySQL(dtBxDataInicio.Value) & " 00:00:00' "
        If Me.dtBxDataFinal.Checked Then _Where += "And Data <= '" & DataMySQL(dtBxDataFinal.Value) & " 23:59:59' "
        If Me.lblEBPlanoContas.Text <> "" Then _Where += "And caixa_demonstrativo.CodigoHistorico like '" & MySqlHelper.EscapeString(Me.txtEBPlanoContas.Text) & "%' "
        If Me.lblEBCentroCusto.Text <> "" Then _Where += "And caixa_demonstrativo.CentroCusto like '" & MySqlHelper.EscapeString(Me.txtEBCentroCusto.Text) & "%' "
        If Me.lblCliente.Text <> "" Then _Where += "And caixa_demonstrativo.CodigoParticipante = '" & MySqlHelper.EscapeString(Me.txtCodigoCliente.Text) & "' "
        If Me.txtBxComplemento.Text <> "" Then _Where += "And caixa_demonstrativo.Complemento like '%" & MySqlHelper.EscapeString(Me.txtBxComplemento.Text) & "%' "

        Dim SQL, _LeftJoin As String

        _LeftJoin = " "
        ' Each write-off row points to its stock movement through Id_Referencia, which is 'Mov-'
        ' followed by the movement Id. The product is matched through the cash row's document
        ' number.
        _LeftJoin += "Left Join produtos_movestoquef ON caixa_demonstrativo.Id_Referencia = CONCAT('Mov-', produtos_movestoquef.Id) "
        _LeftJoin += " Left Join centrocusto ON centrocusto.Codigo = caixa_demonstrativo.centrocusto "
        _LeftJoin += " Left Join caixa_planocontas ON caixa_planocontas.Codigo = caixa_demonstrativo.CodigoHistorico "
        _LeftJoin += "Left Join produtos ON produtos.codigoproduto = caixa_demonstrativo.numerodocumento "

        ' custoBaixa is the unit cost with the sign flipped. Example: valor -50 and quantity 5
        ' give 10. In MySQL a zero quantity gives NULL.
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
    ''' Each numeric subtotal is shown with its sign flipped and added to the total. Example: a
    ''' stored -50 shows as 50. grdBaixas_CellEndEdit flips the sign back when saving.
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

    ''' <summary>
    ''' Code and description both come from the consultation form, so the label is filled without a
    ''' separate lookup. The form is disposed after it is read.
    ''' </summary>
    Private Sub btnFindEBPC_Click(sender As Object, e As EventArgs) Handles btnFindEBPC.Click
        mForms.cForms.OpenModal(fPlanoContasCons)
        txtEBPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
        lblEBPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        fPlanoContasCons.Dispose()

        fPrincipal.Select()
        Me.Select()

        txtEBPlanoContas.SetFocus()
    End Sub

    Private Sub btnFindEBCC_Click(sender As Object, e As EventArgs) Handles btnFindEBCC.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Centro Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        mForms.cForms.OpenModal(pGeral)
        txtEBCentroCusto.Text = pGeral.lblCodigo.Text
        lblEBCentroCusto.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()

        txtEBCentroCusto.SetFocus()
    End Sub

    ''' <summary>
    ''' The label is cleared first and refilled only on a match. Preenche_grdBaixas filters by plan
    ''' only when this label is filled.
    ''' </summary>
    Private Sub Procura_PlanoContasB()
        txtEBPlanoContas.Text = cFormat.SubGrupo(txtEBPlanoContas.Text)
        lblEBPlanoContas.Text = ""

        Dim xRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & SqlTexto(txtEBPlanoContas.Text) & "'")

        If Not vlADOCom.vIDNew Then
            lblEBPlanoContas.Text = xRow("Descricao").ToString
        End If
    End Sub

    Private Sub txtEBPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBPlanoContas.TextChangeComplete
        Procura_PlanoContasB()
    End Sub

    Private Sub txtEBCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBCentroCusto.TextChangeComplete
        Procura_CentroCustoB()
    End Sub

    ''' <summary>
    ''' The early return comes before the label is cleared, so an unchanged code keeps its
    ''' description.
    ''' </summary>
    Private Sub Procura_CentroCustoB()
        txtEBCentroCusto.Text = cFormat.SubGrupo(txtEBCentroCusto.Text)
        If txtEBCentroCusto.Text = txtEBCentroCusto.TextAnterior Then Exit Sub

        lblEBCentroCusto.Text = ""

        Dim xRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & SqlTexto(txtEBCentroCusto.Text) & "'")

        If Not vlADOCom.vIDNew Then
            lblEBCentroCusto.Text = xRow("Descricao").ToString
        End If
    End Sub

    ''' <summary>
    ''' Cell editing is allowed only for ADM users or the user whose Id is 10. Anyone else gets an
    ''' alert, and the edit is cancelled.
    ''' </summary>
    Private Sub grdBaixas_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdBaixas.CellBeginEdit
        If vgUsuario.Id <> 10 And Not vgUsuario.ADM Then
            mPNAlert.ShowAlert("Usuario sem acesso", mPNAlert.PNAlertType.Warning, "")
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Dispatches on the edited column's name. The plan and cost-centre columns run their lookups.
    ''' A numeric subtotal is negated back and written at once as Valor of the row's cash record,
    ''' for example shown 50 becomes stored -50. Rows without a numeric Id are not written.
    ''' </summary>
    Private Sub grdBaixas_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdBaixas.CellEndEdit
        Dim IndexLin As Integer = e.ColumnIndex.ToString * 1

        Dim vlColName As String = sender.Columns(IndexLin).Name
        Dim vlRow As Integer = sender.CurrentRow.Index

        If vlColName = "colBxPC" Then Procura_PlanoContasGrdEd()
        If vlColName = "colBxCC" Then Procura_CentroCustoGrdEd()

        If vlColName = "cBxSubtotal" Then
            If IsNumeric(grdBaixas.Rows(vlRow).Cells("cBxSubtotal").FormattedValue) Then
                If IsNumeric(grdBaixas.Rows(vlRow).Cells("colBxId").FormattedValue) Then
                    Dim vlV = cFormat.MoedaMySQL(grdBaixas.Rows(vlRow).Cells("cBxSubtotal").FormattedValue * -1, "")
                    vlADOCom.Comando_SQL("Update caixa_demonstrativo set Valor = '" & vlV & "' where id = " & grdBaixas.Rows(vlRow).Cells("colBxId").FormattedValue, False)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The typed code is normalised by SubGrupo and the cell is blanked. On a match, the cell shows
    ''' the plan description instead of the code, and the row's CodigoHistorico is updated in the
    ''' database. With no match the cell stays blank, and nothing is written.
    ''' </summary>
    Public Sub Procura_PlanoContasGrdEd()
        Dim vlIndexCC As Integer = grdBaixas.CurrentRow.Index
        Dim vlCodigo As String = cFormat.SubGrupo(grdBaixas.Rows(vlIndexCC).Cells("colBxPC").FormattedValue).ToString
        grdBaixas.Rows(vlIndexCC).Cells("colBxPC").Value = ""
        ' Returns only for a code made only of blanks. An empty string still goes to the lookup.
        If Trim(vlCodigo) = "" And vlCodigo.Length > 0 Then Exit Sub

        Dim vlRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & SqlTexto(vlCodigo) & "'")

        If Not vlADOCom.vIDNew Then
            grdBaixas.Rows(vlIndexCC).Cells("colBxPC").Value = vlRow("Descricao").ToString
            If IsNumeric(grdBaixas.Rows(vlIndexCC).Cells("colBxId").FormattedValue) Then
                vlADOCom.Comando_SQL("Update caixa_demonstrativo set CodigoHistorico = '" & SqlTexto(vlCodigo) & "' where id = " & grdBaixas.Rows(vlIndexCC).Cells("colBxId").FormattedValue, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Procura_PlanoContasGrdEd, for the cost-centre column and the CentroCusto
    ''' field.
    ''' </summary>
    Public Sub Procura_CentroCustoGrdEd()
        Dim vlIndexCC As Integer = grdBaixas.CurrentRow.Index
        Dim vlCodigo As String = cFormat.SubGrupo(grdBaixas.Rows(vlIndexCC).Cells("colBxCC").FormattedValue).ToString
        grdBaixas.Rows(vlIndexCC).Cells("colBxCC").Value = ""
        If Trim(vlCodigo) = "" And vlCodigo.Length > 0 Then Exit Sub

        Dim vlRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & SqlTexto(vlCodigo) & "'")

        If Not vlADOCom.vIDNew Then
            grdBaixas.Rows(vlIndexCC).Cells("colBxCC").Value = vlRow("Descricao").ToString
            If IsNumeric(grdBaixas.Rows(vlIndexCC).Cells("colBxId").FormattedValue) Then
                vlADOCom.Comando_SQL("Update caixa_demonstrativo set CentroCusto = '" & SqlTexto(vlCodigo) & "' where id = " & grdBaixas.Rows(vlIndexCC).Cells("colBxId").FormattedValue, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses the selected write-off. It needs a selected row, the "Produtos.EstornarBaixa"
    ''' permission and a Yes, with No as the default button.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        If IsNothing(grdBaixas.CurrentRow) Then Exit Sub

        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Produtos.EstornarBaixa", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If

        Dim Msg = MsgBox("Confirma o estorno desta baixa ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Estornar")
        If Msg = vbNo Then Exit Sub

        Dim vlIdMov As String = grdBaixas.CurrentRow.Cells("cIdMovEst").FormattedValue
        Dim vlCodigoLocal As String = grdBaixas.CurrentRow.Cells("cBxCodLocal").FormattedValue
        ' The quantity cell must convert to Double, or the reversal stops here before anything is
        ' written.
        Dim vlQuantidade As Double = grdBaixas.CurrentRow.Cells("cBxQuantidade").FormattedValue

        ' Posts an entry ("E") of the same quantity at the write-off's location, passing the value
        ' in Column1. This happens before the cash rows are relabelled.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "", Date.Now, vlCodigoLocal, grdBaixas.CurrentRow.Cells("Column1").FormattedValue, vlQuantidade, "E", "Est. Baixa", "Estorno de Baixa", 0)

        ' Relabelling the cash rows that point to this movement moves them out of the 'Estoque'
        ' filter, so the refresh below no longer lists them.
        Dim qSQL = "Update caixa_demonstrativo Set CodigoCaixa = 'EstBaixa' Where Id_Referencia = 'Mov-" & vlIdMov & "' "
        vgADOComLoc.Comando_SQL(qSQL, False)

        mPNAlert.ShowAlert("Estorno realizado", mPNAlert.PNAlertType.Success, "")

        Preenche_grdBaixas()
    End Sub

    ''' <summary>
    ''' Looks up the chosen code by client code, not by CPF.
    ''' </summary>
    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        mForms.cForms.OpenModal(fConsultaClientes)
        txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        Procura_Cliente(txtCodigoCliente.Text, False)
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' In CPF mode the CPF is formatted and matched. Otherwise the code is padded to six digits.
    ''' This FindRow receives a complete select instead of a table and condition.
    ''' </summary>
    Private Sub Procura_Cliente(varCodigo As String, varIsCPF As Boolean)
        Dim WSQL = ""

        If varIsCPF Then
            varCodigo = cFormat.Format_CPFCNPJ(varCodigo, False)
            WSQL = "Where CPF = '" & SqlTexto(varCodigo) & "' "
        Else
            varCodigo = cFormat.Digito6(varCodigo)
            WSQL = "Where Codigo = '" & SqlTexto(varCodigo) & "' "
            txtCodigoCliente.Text = varCodigo
        End If

        ' Both fields are cleared before the search. They are refilled only when an active client
        ' is found.
        lblCliente.Text = ""
        txtCodigoCliente.Text = ""

        Dim vlRow = vlADOCom.FindRow("Select * from clientes " & WSQL)

        ' Returns when no row came back or vIDNew is set, leaving the fields empty.
        If IsNothing(vlRow) Or Not vlADOCom.vIDNew = False Then Exit Sub
        ' An inactive client, Ativo "0", raises a warning and is not filled in.
        If vlRow("Ativo").ToString = "0" Then
            mPNAlert.ShowAlert("Cliente inativo.", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If

        txtCodigoCliente.Text = vlRow("Codigo").ToString
        lblCliente.Text = vlRow("Nome").ToString
    End Sub

    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Procura_Cliente(txtCodigoCliente.Text, False)
    End Sub

#End Region

    Private Sub picIcon_Click(sender As Object, e As EventArgs) Handles picIcon.Click
    End Sub

End Class
