' Searches payable bills (contas_rp rows with TipoRP 'P') and shows them in grdContas, either as a
' plain list or with MySQL ROLLUP subtotals by supplier, due date or plan of accounts. The filter
' fields are filled by typing or through modal pickers, and ConfigWhere turns them into one WHERE
' clause. Each Procura_ method adds its own GROUP BY or ORDER BY and LIMIT, joins the lookup
' tables, loads a DataTable and fills the grid. Pinta_grdContas then styles summary and paid rows
' and writes the count and total labels from what the grid holds. Printing renders an HTML
' template, and double-clicking a row opens that supplier in fContasPagar.
Imports MySql.Data.MySqlClient
Imports SolviVo.mForms
Imports SolviVo.Veltatia_PDF_Form
Imports System.IO
Imports System.Math

Partial Public Class fConsultaPagar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the plan-of-accounts picker modally, then copies its chosen code and description into
    ''' the filter. The picker is disposed only after its labels are read. Selecting fPrincipal and
    ''' then Me brings focus back to this form.
    ''' </summary>
    Private Sub btnFindPC_Click(sender As Object, e As EventArgs) Handles btnFindPC.Click
        mForms.cForms.OpenModal(fPlanoContasCons)
        txtCodigoPC.Text = fPlanoContasCons.lblCodigo.Text
        lblPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        fPlanoContasCons.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Configures the shared pGeral picker for cost centers before opening it modally: two grid
    ''' columns, the title, the table and the column matched with LIKE. After it closes, its code
    ''' and description fill the cost-center filter and it is disposed.
    ''' </summary>
    Private Sub btnFindCC_Click(sender As Object, e As EventArgs) Handles btnFindCC.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Centro de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        mForms.cForms.OpenModal(pGeral)
        txtCentroCusto.Text = pGeral.lblCodigo.Text
        lblCentroCusto.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub btnFindVd_Click(sender As Object, e As EventArgs) Handles btnFindVd.Click
        pGeral.grdAddColumn("codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Vendedores"
        pGeral.vTabela = "usuarios"
        ' Restricts the picker's list to users with both Ativo and Vendedor equal to '1'.
        pGeral.vWhere = "And Ativo = '1' And Vendedor = '1' "
        pGeral.vCampoLike = "Nome"
        mForms.cForms.OpenModal(pGeral)
        txtVendedor.Text = pGeral.lblCodigo.Text
        lblVendedor.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        If tabAbas.SelectedIndex = 0 Then
            tabAbas.SelectedIndex = 1
        Else
            tabAbas.SelectedIndex = 0
        End If
    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        ' Selecting tab 0 first matters because Pinta_grdContas skips painting and totals unless
        ' the selected tab is named TabPage1.
        tabAbas.SelectedIndex = 0
        ' Indexes 0, 1 and 2 give the plain list and the supplier and due-date subtotals. The
        ' plan-of-accounts format is matched by its text instead of an index.
        If cboFormato.SelectedIndex = 0 Then Procura_Contas()
        If cboFormato.SelectedIndex = 1 Then Procura_ContasSubCliente()
        If cboFormato.SelectedIndex = 2 Then Procura_ContasSubVencimento()
        If mForms.cCombobox.GetTexto(cboFormato) = "Subtotalizada por Plano de Contas" Then Procura_ContasSubPlanoContas()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        ' The plan-of-accounts layout has its own template, built from form JSON and grid data.
        ' Every other format goes through Veltatia_PDF_Form with PDF2-Consulta.html.
        If mForms.cCombobox.GetTexto(cboFormato) = "Subtotalizada por Plano de Contas" Then
            ImprimePContas()
            Exit Sub
        End If

        Dim vImpressoraPadrao As String = Config_VeltaTia2("ImpressoraPadrao-A4", "", True, False)
        Dim vArquivoOrigem As String = App_Path() & "\Relatorios\ContasPagar\PDF2-Consulta.html"

        ' Without the template the report can't be built, so the expected path is shown and
        ' printing stops.
        If Not File.Exists(vArquivoOrigem) Then
            MsgBox("Relatório não disponível : " & vbNewLine & vArquivoOrigem, vbInformation, "Aviso")
            Exit Sub
        End If

        Dim Impressao As New Veltatia_PDF_Form
        Impressao._ModoDesign = False
        Impressao.GeraPDF(Me, vArquivoOrigem)
        Impressao.PDF_Open(vArquivoOrigem)
    End Sub

    ''' <summary>
    ''' Serializes the whole form to JSON and the result grid to a DataTable and attaches both to a
    ''' cPDF. It then renders the plan-of-accounts HTML template and opens the output held in
    ''' HTMLMascara.
    ''' </summary>
    Private Sub ImprimePContas()
        Dim X As New cPDF
        X.JSonObj = cForms.Form2JSon(Me)
        X.DatatableObj.Add(cForms.GridviewToDataTable(Me.grdContas, -1))
        X.Imprime_HTML(App_Path() & "\Relatorios\ContasPagar\PDF3-PlanoContas.html")
        X.PDFOpen(X.HTMLMascara, True)
    End Sub

    ''' <summary>
    ''' Builds the WHERE clause shared by all four searches from the filter tab. Every fragment ends
    ''' with a space, so callers can append GROUP BY or ORDER BY directly. Typed text is escaped
    ''' with MySqlHelper.EscapeString before being quoted. Situacao '00' marks an open bill and '90'
    ''' a paid one, matching how Pinta_grdContas counts them.
    ''' </summary>
    Private Function ConfigWhere() As String

        Dim vSQLWhere As String = ""
        vSQLWhere += "Where contas_rp.TipoRP = 'P' AND clientes.Ativo = '1' "
        ' With CtasRP.porLoja set, only bills of the current company (vgEmpresaCodigo) are
        ' searched.
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then
            vSQLWhere += "And contas_rp.Empresa = '" & vgEmpresaCodigo & "' "
        End If

        'Situacao
        If chkCAbertas.Checked And chkCPagas.Checked Then
            vSQLWhere += "AND (contas_rp.Situacao = '00' OR contas_rp.Situacao = '90') "
        ElseIf chkCAbertas.Checked Then
            vSQLWhere += "AND contas_rp.Situacao = '00' "
        ElseIf chkCPagas.Checked Then
            vSQLWhere += "AND contas_rp.Situacao = '90' "
        Else
            ' With neither status box checked, only rows whose Situacao is an empty string match.
            vSQLWhere += "AND contas_rp.Situacao = '' "
        End If

        'CAMPOS DA TELA Contas_Filtro
        'Nome Cliente  
        If txtNomeCliente.Text <> "" Then
            vSQLWhere += "AND clientes.Nome like '%" & MySqlHelper.EscapeString(txtNomeCliente.Text) & "%' "
        End If
        'Codigo Cliente  
        If txtCodigoCliente.Text <> "" Then
            vSQLWhere += "AND CodigoParticipante = '" & MySqlHelper.EscapeString(txtCodigoCliente.Text) & "' "
        End If

        'Plano de Contas
        If txtCodigoPC.Text <> "" Then
            ' Plan and cost-center codes match as prefixes, so filtering by 1.02 also returns
            ' bills under 1.02.003. Name, document and note filters match anywhere in the text.
            vSQLWhere += "AND CPlanoContas like '" & MySqlHelper.EscapeString(txtCodigoPC.Text) & "%' "
        End If

        'Centro de Custo
        If txtCentroCusto.Text <> "" Then
            vSQLWhere += "AND CCentroCusto like '" & MySqlHelper.EscapeString(txtCentroCusto.Text) & "%' "
        End If

        'Responsavel(Vendedor)      
        If txtVendedor.Text <> "" Then
            vSQLWhere += "AND Responsavel = '" & MySqlHelper.EscapeString(txtVendedor.Text) & "' "
        End If

        'TipoCobranca = cboFormaCobranca
        If cCombobox.GetTexto(cboFormaCobranca) <> "(Todas)" Then
            ' The stored code comes from the combo's value, not its visible text. (Todas) means no
            ' payment-type filter.
            vSQLWhere += "AND TipoCobranca = '" & cCombobox.GetValue(cboFormaCobranca) & "' "
        End If

        'Documento = txtDocumentoOrigem      
        If txtDocumentoOrigem.Text <> "" Then
            vSQLWhere += "AND NumeroDocumento like '%" & MySqlHelper.EscapeString(txtDocumentoOrigem.Text) & "%' "
        End If

        'txtValorIni                
        If txtValorIni.Text <> "" Then
            ' Both value bounds are inclusive, and either may be left blank for an open-ended
            ' range.
            vSQLWhere += "AND ValorParcela >= '" & cFormat.MoedaMySQL(txtValorIni.Text, "") & "' "
        End If

        'txtValorFim
        If txtValorFim.Text <> "" Then
            vSQLWhere += "AND ValorParcela <= '" & cFormat.MoedaMySQL(txtValorFim.Text, "") & "' "

        End If

        'txtObservacao
        If txtObservacao.Text <> "" Then
            vSQLWhere += "AND contas_rp.Observacao like '%" & MySqlHelper.EscapeString(txtObservacao.Text) & "%' "

        End If

        'Vencimentos 
        Dim vVDataInicio As String = cFormat.DataMySQL(dtVDataInicio.Value)
        Dim vVDataFinal As String = cFormat.DataMySQL(dtVDataFinal.Value)
        Dim vPDataInicio As String = cFormat.DataMySQL(dtPDataInicio.Value)
        Dim vPDataFinal As String = cFormat.DataMySQL(dtPDataFinal.Value)
        Dim vVencimentos As String = ""
        Dim vPagamentos As String = ""

        ' Date bounds cover whole days: a start date gets 00:00:00 and an end date 23:59:59, so
        ' bills on both edge days are kept.
        If dtVDataInicio.Checked = True Then
            vVencimentos += "AND Vencimento >= '" & vVDataInicio & " 00:00:00' "
        End If

        If dtVDataFinal.Checked = True Then
            vVencimentos += "AND Vencimento <= '" & vVDataFinal & " 23:59:59' "

        End If

        ' Open bills always get a due-date condition, even with no dates chosen, and paid bills
        ' likewise get a payment-date one below. This way neither half of the combined clause is
        ' ever empty.
        If chkCAbertas.Checked = True And vVencimentos = "" Then
            vVencimentos = "and Vencimento is not null "
        End If

        If dtPDataInicio.Checked = True Then
            vPagamentos += "and DataPagamento >= '" & vPDataInicio & " 00:00:00' "
        End If

        If dtPDataFinal.Checked = True Then
            vPagamentos += "and DataPagamento <= '" & vPDataFinal & " 23:59:59' "

        End If

        If chkCPagas.Checked = True And vPagamentos = "" Then
            vPagamentos = "and DataPagamento is not null "
        End If

        If chkCAbertas.Checked = True And chkCPagas.Checked = True Then
            ' When both statuses are wanted, each date range applies only to its own status: due
            ' dates to open bills and payment dates to paid ones. Mid from position 4 drops the
            ' leading AND or and of each fragment so it can sit inside the parentheses. For
            ' example, 'AND Vencimento >= ...' becomes ' Vencimento >= ...'.
            vSQLWhere += " and ((" & Mid(vVencimentos, 4, 999) & " and contas_rp.Situacao = '00')" & " or " & "(" & Mid(vPagamentos, 4, 999) & " and contas_rp.Situacao = '90'))"
        Else
            If chkCAbertas.Checked = True Then vSQLWhere += vVencimentos
            ' Paid-only searches apply the payment range and also any due-date bounds that were
            ' picked.
            If chkCPagas.Checked = True Then vSQLWhere += vPagamentos & vVencimentos
        End If

        'Faturamento
        Dim vIDataInicio As String = cFormat.DataMySQL(dtIDataInicio.Value)
        Dim vIDataFinal As String = cFormat.DataMySQL(dtIDataFinal.Value)
        ' Invoice-date bounds apply to every status, on the same whole-day basis.
        If dtIDataInicio.Checked = True Then
            vSQLWhere += "AND DataFaturamento >= '" & vIDataInicio & " 00:00:00' "
        End If

        If dtIDataFinal.Checked = True Then
            vSQLWhere += "AND DataFaturamento <= '" & vIDataFinal & " 23:59:59' "

        End If

        Return vSQLWhere

    End Function

    ''' <summary>
    ''' Plain list ordered by due date. LIMIT 2001 fetches one row beyond the 2000 allowed, so too
    ''' many matches are detected without loading them all. For example, 5000 matches return 2001
    ''' rows and trigger the warning, while exactly 2000 are shown.
    ''' </summary>
    Private Sub Procura_Contas()

        Dim vSQLWhere As String = ConfigWhere()

        'FINALIZACAO        
        vSQLWhere += "Order By Vencimento Asc Limit 2001"

        Dim vSQLTabelas As String = ""
        vSQLTabelas += "LEFT JOIN caixa_planocontas ON caixa_planocontas.Codigo = contas_rp.CPlanoContas "
        vSQLTabelas += "LEFT JOIN centrocusto ON centrocusto.Codigo = contas_rp.CCentroCusto "
        vSQLTabelas += "LEFT JOIN tipocobranca ON tipocobranca.codigo = contas_rp.TipoCobranca "
        ' The clientes join acts as required, because ConfigWhere filters on clientes.Ativo = '1'
        ' and so drops bills without a matching client row.
        vSQLTabelas += "LEFT JOIN clientes ON clientes.Codigo = contas_rp.CodigoParticipante "

        'Select
        Dim vSQLSelect As String = ""
        vSQLSelect += "Select contas_rp.*, "
        vSQLSelect += "tipocobranca.Descricao as DescTipoCobranca, clientes.Nome as NomeCliente, centrocusto.Descricao as DescCentroCusto, "
        vSQLSelect += "caixa_planocontas.Descricao as DescPlanoContas "
        vSQLSelect += "from contas_rp "
        vSQLSelect += vSQLTabelas & vSQLWhere

        'Retorna datatable
        Dim vTabela As DataTable = vlADOCom.FillTable(vSQLSelect)

        ' On overflow the grid keeps whatever it showed before, since Fill is never reached.
        If vTabela.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, " & "utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        '----------------------------------
        'Saida dos registros
        lblCarregando.Visible = True
        grdContas.Visible = False
        cGridview.Fill(grdContas, vTabela, lblCarregando)
        Pinta_grdContas()
        grdContas.Visible = True
        lblCarregando.Visible = False

    End Sub

    ''' <summary>
    ''' Uses the same filter with ROLLUP over supplier name and bill id. After each supplier's bills
    ''' MySQL adds a row with a NULL id (the subtotal), and at the end a row with both values NULL
    ''' (the grand total). The IF labels these rows in NomeCliente so that Pinta_grdContas
    ''' recognises them. Summary rows also count toward the 2001-row limit.
    ''' </summary>
    Private Sub Procura_ContasSubCliente()

        Dim vSQLWhere As String = ConfigWhere()

        'FINALIZACAO        
        vSQLWhere += "GROUP BY clientes.Nome, contas_rp.id  WITH ROLLUP Limit 2001 "

        Dim vSQLTabelas As String = ""
        vSQLTabelas += "LEFT JOIN caixa_planocontas ON caixa_planocontas.Codigo = contas_rp.CPlanoContas "
        vSQLTabelas += "LEFT JOIN centrocusto ON centrocusto.Codigo = contas_rp.CCentroCusto "
        vSQLTabelas += "LEFT JOIN tipocobranca ON tipocobranca.codigo = contas_rp.TipoCobranca "
        vSQLTabelas += "LEFT JOIN clientes ON clientes.Codigo = contas_rp.CodigoParticipante "


        'Select
        Dim vSQLSelect As String = ""


        vSQLSelect += "SELECT SUM(valorparcela) AS valorparcela, contas_rp.*, "
        vSQLSelect += "IF(clientes.Nome IS NULL,'Total Geral',IF (contas_rp.id IS not NULL, clientes.Nome, '  -> Subtotal')) AS NomeCliente, "
        vSQLSelect += "contas_rp.id,centrocusto.Descricao as DescCentroCusto, caixa_planocontas.Descricao as DescPlanoContas, "
        vSQLSelect += "tipocobranca.Descricao as DescTipoCobranca from contas_rp "
        vSQLSelect += vSQLTabelas & vSQLWhere

        'Retorna datatable
        Dim vTabela As DataTable = vlADOCom.FillTable(vSQLSelect)

        If vTabela.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, " & "utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        '----------------------------------
        'Saida dos registros
        lblCarregando.Visible = True
        grdContas.Visible = False
        cGridview.Fill(grdContas, vTabela, lblCarregando)
        Pinta_grdContas()
        grdContas.Visible = True
        lblCarregando.Visible = False

    End Sub

    ''' <summary>
    ''' Works like the supplier version but rolls up per due date. Each date with bills gets a
    ''' subtotal row, and the final row, with a NULL Vencimento, is labelled Total Geral.
    ''' </summary>
    Private Sub Procura_ContasSubVencimento()

        Dim vSQLWhere As String = ConfigWhere()

        'FINALIZACAO        
        vSQLWhere += "GROUP BY contas_rp.Vencimento, contas_rp.id  WITH ROLLUP Limit 2001 "

        Dim vSQLTabelas As String = ""
        vSQLTabelas += "LEFT JOIN caixa_planocontas ON caixa_planocontas.Codigo = contas_rp.CPlanoContas "
        vSQLTabelas += "LEFT JOIN centrocusto ON centrocusto.Codigo = contas_rp.CCentroCusto "
        vSQLTabelas += "LEFT JOIN tipocobranca ON tipocobranca.codigo = contas_rp.TipoCobranca "
        vSQLTabelas += "LEFT JOIN clientes ON clientes.Codigo = contas_rp.CodigoParticipante "


        'Select
        Dim vSQLSelect As String = ""


        vSQLSelect += "SELECT SUM(valorparcela) AS valorparcela, contas_rp.*, "
        vSQLSelect += "IF(contas_rp.Vencimento IS NULL,'Total Geral',IF (contas_rp.id IS not NULL, clientes.Nome, '  -> Subtotal')) AS NomeCliente, "
        vSQLSelect += "contas_rp.id,centrocusto.Descricao as DescCentroCusto, caixa_planocontas.Descricao as DescPlanoContas, "
        vSQLSelect += "tipocobranca.Descricao as DescTipoCobranca, clientes.Nome as NomeCliente from contas_rp "
        vSQLSelect += vSQLTabelas & vSQLWhere

        'Retorna datatable
        Dim vTabela As DataTable = vlADOCom.FillTable(vSQLSelect)

        If vTabela.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, " & "utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        '----------------------------------
        'Saida dos registros
        lblCarregando.Visible = True
        grdContas.Visible = False
        cGridview.Fill(grdContas, vTabela, lblCarregando)
        Pinta_grdContas()
        grdContas.Visible = True
        lblCarregando.Visible = False

    End Sub

    ''' <summary>
    ''' Rolls up per plan code and bill id. This is the format that prints through ImprimePContas.
    ''' </summary>
    Private Sub Procura_ContasSubPlanoContas()

        Dim vSQLWhere As String = ConfigWhere()

        'FINALIZACAO        
        vSQLWhere += "GROUP BY contas_rp.CPlanoContas, contas_rp.id WITH ROLLUP Limit 2001 "

        Dim vSQLTabelas As String = ""
        vSQLTabelas += "LEFT JOIN caixa_planocontas ON caixa_planocontas.Codigo = contas_rp.CPlanoContas "
        vSQLTabelas += "LEFT JOIN centrocusto ON centrocusto.Codigo = contas_rp.CCentroCusto "
        vSQLTabelas += "LEFT JOIN tipocobranca ON tipocobranca.codigo = contas_rp.TipoCobranca "
        vSQLTabelas += "LEFT JOIN clientes ON clientes.Codigo = contas_rp.CodigoParticipante "


        'Select
        Dim vSQLSelect As String = ""

        vSQLSelect += "SELECT SUM(valorparcela) AS valorparcela, contas_rp.*, "
        ' The label goes to NomeClienteX so NomeCliente can still carry the supplier name.
        ' Pinta_grdContas copies the label into cNomeCliente on summary rows. Bill rows carry an
        ' id, so a bill without a plan keeps its supplier name. A rollup row without a plan is
        ' the grand total, or the subtotal of the bills that have no plan.
        vSQLSelect += "IF(contas_rp.id IS not NULL, clientes.Nome, IF(contas_rp.CPlanoContas IS NULL, 'Total Geral', '  -> Subtotal')) AS NomeClienteX, "
        vSQLSelect += "contas_rp.id,centrocusto.Descricao as DescCentroCusto, caixa_planocontas.Descricao as DescPlanoContas, "
        vSQLSelect += "tipocobranca.Descricao as DescTipoCobranca, clientes.Nome as NomeCliente from contas_rp "
        vSQLSelect += vSQLTabelas & vSQLWhere

        'Retorna datatable
        Dim vTabela As DataTable = vlADOCom.FillTable(vSQLSelect)

        If vTabela.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, " & "utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        '----------------------------------
        'Saida dos registros
        lblCarregando.Visible = True
        grdContas.Visible = False
        cGridview.Fill(grdContas, vTabela, lblCarregando)
        Pinta_grdContas()
        grdContas.Visible = True
        lblCarregando.Visible = False
    End Sub

    ' Grid fonts are shared by every cell and created only once.
    Private ReadOnly vFonteGrade As New Font("Segoe UI", 12)
    Private ReadOnly vFonteGradeNegrito As New Font("Segoe UI", 12, FontStyle.Bold)

    ''' <summary>
    ''' Walks every grid row once. Summary rows, found by their label in cNomeCliente or
    ''' cNomeClienteX, get the label copied into cNomeCliente, bold text and every other cell
    ''' blanked except name and value. Bill rows are totalled by status, and paid ones are shown in
    ''' dark green. The status and overall labels are written afterwards.
    ''' </summary>
    Private Sub Pinta_grdContas()
        ' Nothing is painted or totalled while another tab is selected.
        If tabAbas.SelectedTab.Name <> "TabPage1" Then Exit Sub

        Dim vTotalQuit As Double = 0
        Dim vTotalAber As Double = 0
        Dim vTotalValor As Double = 0
        Dim vContQuit As Double = 0
        Dim vContAbert As Double = 0

        For X As Integer = 0 To grdContas.Rows.Count - 1

            Dim oFonte As Font = vFonteGrade

            'Pinta Conta Tela
            If grdContas.Rows(X).Cells("cNomeCliente").FormattedValue = "  -> Subtotal" Or grdContas.Rows(X).Cells("cNomeClienteX").FormattedValue = "  -> Subtotal" Or grdContas.Rows(X).Cells("cNomeCliente").FormattedValue = "Total Geral" Or grdContas.Rows(X).Cells("cNomeClienteX").FormattedValue = "Total Geral" Then
                If grdContas.Rows(X).Cells("cNomeClienteX").FormattedValue = "  -> Subtotal" Then
                    grdContas.Rows(X).Cells("cNomeCliente").Value = "  -> Subtotal"
                End If
                If grdContas.Rows(X).Cells("cNomeClienteX").FormattedValue = "Total Geral" Then
                    grdContas.Rows(X).Cells("cNomeCliente").Value = "Total Geral"
                End If
                oFonte = vFonteGradeNegrito
                For Each vColuna In grdContas.Columns
                    If vColuna.Name <> "cNomeCliente" And vColuna.Name <> "cValor" Then
                        grdContas.Rows(X).Cells.Item(vColuna.Name).Value = ""
                    End If
                Next
            Else
                If grdContas.Rows(X).Cells("cPago").FormattedValue = "90" Then
                    ' FormattedValue * 1 turns the displayed text into a number through late
                    ' binding. Each paid bill adds to the paid total and the paid count.
                    vTotalQuit = vTotalQuit + grdContas.Rows(X).Cells("cValor").FormattedValue * 1
                    vContQuit += 1
                    For vColuna = 0 To grdContas.Columns.Count - 1
                        grdContas.Rows(X).Cells(vColuna).Style.ForeColor = Color.DarkGreen
                    Next
                Else
                    If grdContas.Rows(X).Cells("cPago").FormattedValue = "00" Then
                        vTotalAber += grdContas.Rows(X).Cells("cValor").FormattedValue * 1
                        vContAbert += 1
                    End If
                End If

                ' The overall total adds every bill row whatever its status. Summary rows never
                ' reach this branch, so subtotals are not counted twice.
                vTotalValor += grdContas.Rows(X).Cells("cValor").FormattedValue * 1

            End If

            ' Every cell gets the row's font: regular for bills, bold for summaries.
            For vColuna = 0 To grdContas.Columns.Count - 1
                grdContas.Rows(X).Cells(vColuna).Style.Font = oFonte
            Next

        Next

        Dim vvTotalAber As String = cFormat.Moeda(vTotalAber, "", -1)
        Dim vvTotalQuit As String = cFormat.Moeda(vTotalQuit, "", -1)

        lblTotalValor.Text = cFormat.Moeda(vTotalValor, "", -1)

        Select Case vContAbert
            Case 0
                lblContEB.Text = "Nenhuma conta em aberto."
            Case 1
                lblContEB.Text = "Em aberto, 01 conta, no valor de R$ " & vvTotalAber
            Case Else
                ' Formatting with 00 pads counts below ten, so 7 open bills read 07 contas while
                ' 123 stays 123.
                lblContEB.Text = "Em aberto, " & Format(vContAbert, "00") & " contas, no valor de R$ " & vvTotalAber
        End Select

        Select Case vContQuit
            Case 0
                lblContP.Text = "Nenhuma conta paga."
            Case 1
                lblContP.Text = "Conta paga, 01 conta, no valor de R$ " & vvTotalQuit
            Case Else
                lblContP.Text = "Contas pagas, " & Format(vContQuit, "00") & " contas, no valor de R$ " & vvTotalQuit
        End Select

        ' The count comes from the grid rows, so in subtotal formats the summary rows are
        ' included. For exactly one row, replacing 'as' with 'a' turns contas into conta.
        lblQtdContas.Text = "Total de " & grdContas.Rows.Count & " contas, no valor de R$"
        If grdContas.Rows.Count = 0 Then lblQtdContas.Text = ""
        If grdContas.Rows.Count = 1 Then lblQtdContas.Text = lblQtdContas.Text.Replace("as", "a")

        cGridview.PaintReadOnly(grdContas, Nothing)

    End Sub

    ''' <summary>
    ''' Header clicks arrive with RowIndex -1 and are ignored. The supplier code and status boxes
    ''' are copied into fContasPagar before Procura_ClienteId is called on that form, and its edit
    ''' button is clicked last.
    ''' </summary>
    Private Sub grdContas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdContas.CellDoubleClick

        If e.RowIndex < 0 Then Exit Sub

        cForms.openChildForm(fContasPagar)
        fContasPagar.txtCodigoCliente.Text = grdContas.Rows(e.RowIndex).Cells("cCodigoCliente").FormattedValue
        fContasPagar.chkCAbertas.Checked = chkCAbertas.Checked
        fContasPagar.chkCPagas.Checked = chkCPagas.Checked
        fContasPagar.Procura_ClienteId()
        fContasPagar.btnAEditar.PerformClick()

    End Sub


    ''' <summary>
    ''' Normalises the typed code with cFormat.SubGrupo and looks it up only when the text differs
    ''' from TextAnterior; an unchanged empty code just clears the label. The description is written
    ''' only when vlADOCom.vIDNew is false after FindRow.
    ''' </summary>
    Public Sub Procura_PlanoContas()
        'Função de procura pela Descrição
        txtCodigoPC.Text = cFormat.SubGrupo(txtCodigoPC.Text)
        If txtCodigoPC.Text = txtCodigoPC.TextAnterior Then
            If txtCodigoPC.Text = "" Then lblPlanoContas.Text = ""
            Exit Sub
        End If
        lblPlanoContas.Text = ""
        Dim Tabela As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & MySqlHelper.EscapeString(txtCodigoPC.Text) & "'")
        If Not vlADOCom.vIDNew Then lblPlanoContas.Text = Tabela.Item("Descricao").ToString
    End Sub

    ''' <summary>
    ''' Same lookup for cost centers, except that an unchanged code returns without touching the
    ''' label.
    ''' </summary>
    Private Sub Procura_CentroCusto()
        txtCentroCusto.Text = cFormat.SubGrupo(txtCentroCusto.Text)
        If txtCentroCusto.Text = txtCentroCusto.TextAnterior Then Exit Sub
        lblCentroCusto.Text = ""
        Dim Tabela As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & MySqlHelper.EscapeString(txtCentroCusto.Text) & "'")
        If Not vlADOCom.vIDNew Then lblCentroCusto.Text = Tabela.Item("Descricao").ToString
    End Sub


    ''' <summary>
    ''' After cFormat.Somente_Numero, a numeric code is padded to six places, so 123 becomes 000123.
    ''' The code is saved before Limpa_Tela and written back before the lookup. When vlADOCom.vIDNew
    ''' is set after FindRow, the name and CPF fields stay as Limpa_Tela left them.
    ''' </summary>
    Private Sub Procura_ClienteId()
        txtCodigoCliente.Text = cFormat.Somente_Numero(txtCodigoCliente.Text, "")
        If IsNumeric(txtCodigoCliente.Text) Then txtCodigoCliente.Text = Format(txtCodigoCliente.Text * 1, "000000")
        Dim vCodTela As String = txtCodigoCliente.Text
        Limpa_Tela()
        txtCodigoCliente.Text = vCodTela
        Dim Tabela As DataRow = vlADOCom.FindRow("clientes", "Codigo = '" & txtCodigoCliente.Text & "'")
        If vlADOCom.vIDNew Then
            Exit Sub
        End If
        txtCodigoCliente.Text = Tabela.Item("Codigo")
        txtNomeCliente.Text = Tabela.Item("Nome")
        txtCPF.Text = Tabela.Item("CPF")
    End Sub

    ''' <summary>
    ''' The code lookups run when the TextChangeComplete event fires, not on every keystroke.
    ''' </summary>
    Private Sub txtCodigoPC_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoPC.TextChangeComplete
        Procura_PlanoContas()
    End Sub

    Private Sub txtCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCentroCusto.TextChangeComplete
        Procura_CentroCusto()
    End Sub

End Class
