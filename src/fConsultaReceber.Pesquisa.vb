Imports MySql.Data.MySqlClient
Imports System.IO

Partial Public Class fConsultaReceber
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user drag the window by its title label. The Static pair keeps the cursor position
    ''' from the last move made with no button down. While a button is held, the form moves by the
    ''' distance from that anchor. For example, with the anchor at (10,5) and the cursor now at
    ''' (30,8), the form moves 20 pixels right and 3 down. The cursor then sits near the anchor
    ''' again, so the next move adds only a small step.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static aX As Single, aY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            aX = e.X
            aY = e.Y
        Else
            Me.Left += e.X - aX
            Me.Top += e.Y - aY
        End If
    End Sub
    ''' <summary>
    ''' Same drag logic for the title panel. Its own Static pair means the label and the panel each
    ''' keep a separate anchor.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static aX As Single, aY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            aX = e.X
            aY = e.Y
        Else
            Me.Left += e.X - aX
            Me.Top += e.Y - aY
        End If
    End Sub

    ''' <summary>
    ''' Opening the side menu hides the print button, and closing the menu through this button shows
    ''' it again.
    ''' </summary>
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
        btnImprimir.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    ''' <summary>
    ''' Places the form just below fPrincipal's title panel, one third of the way into the spare
    ''' body height. For example, a body of 900 and a form of 600 put it 100 pixels below the title.
    ''' It sits 20 pixels to the right of the fixed side menu.
    ''' </summary>
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        ' Every query on this form goes through vlADOCom, so the web or local connection must be
        ' chosen here, before Activated first uses it.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    ''' <summary>
    ''' Runs each time the form gets focus, so the connection is checked on every activation.
    ''' Active_Load runs only while vLoad is still False.
    ''' </summary>
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If Not vLoad Then
            Active_Load()
        End If
    End Sub

    Private Sub Active_Load()
        ' Checks the "CtasRec.Acessar" permission for the current user and the company CNPJ.
        If Not Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasRec.Acessar", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
        End If

        ' Default filters are open accounts only, with due dates from six months back to one month
        ' ahead of today.
        chkCAbertas.Checked = True
        chkCPagas.Checked = False

        dtVDataInicio.Checked = True
        dtVDataFinal.Checked = True

        dtVDataInicio.Value = Date.Now.AddMonths(-6)
        dtVDataFinal.Value = Date.Now.AddMonths(+1)

        Carrega_CboCartoes()

        Carrega_cboFormaCobranca()

        Limpa_Tela()

        ' vLoad is set last so that the Limpa_Tela call just above still runs the full
        ' cForms.Clear on the first load.
        vLoad = True
    End Sub

    ''' <summary>
    ''' The whole form is cleared only before the first load finishes. Later calls, such as the one
    ''' in Procura_ClienteId, reset only the three combos and keep the other filters.
    ''' </summary>
    Private Sub Limpa_Tela()
        If Not vLoad Then cForms.Clear(Me)

        cCombobox.SetIndex(cboCartoes, "(Todos)", -1)
        cCombobox.SetIndex(cboFormato, "Geral - Simplificada", -1)
        cCombobox.SetIndex(cboFormaCobranca, "(Todas)", -1)
    End Sub

    Private Sub Carrega_CboCartoes()
        Dim vTable As DataTable = vlADOCom.FillTable("Select CodigoBandeira, Descricao From cartoes Where Descricao <> '' Order by CodigoBandeira ASC ")

        cboCartoes.Items.Clear()
        cboCartoes.Items.Add("(Todos)")
        For i = 0 To vTable.Rows.Count - 1
            cCombobox.AddItem(cboCartoes, vTable.Rows(i).Item("Descricao").ToString, vTable.Rows(i).Item("CodigoBandeira").ToString)
        Next
    End Sub

    ''' <summary>
    ''' Lists only active billing types whose tipoRP contains R. Two fixed entries come first.
    ''' "(Todas)" makes ConfigWhere skip this filter, matched by its text. "(Indefinida)" sends its
    ''' value "-" as TipoCobranca.
    ''' </summary>
    Public Sub Carrega_cboFormaCobranca()
        Dim vDt As DataTable = vlADOCom.FillTable("Select * from TipoCobranca where ativo = '1' and tipoRP like '%R%' Order by Descricao")

        cboFormaCobranca.Items.Clear()
        cCombobox.AddItem(cboFormaCobranca, "(Todas)", "*")
        cCombobox.AddItem(cboFormaCobranca, "(Indefinida)", "-")
        cCombobox.Fill(cboFormaCobranca, vDt, "Codigo", "Descricao")
    End Sub

    ''' <summary>
    ''' The six columns are set before the modal opens. Only the chosen code is read back, and
    ''' Procura_ClienteId then fetches the name and CPF.
    ''' </summary>
    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome / Razão Social", 400, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome Fantasia", 150, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("CPF", "CPF/CNPJ", 150, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Telefone", "Telefone", 120, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("Endereco", "Endereço", 150, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Clientes"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"

        cForms.OpenModal(pGeral)

        txtCodigoCliente.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

        Procura_ClienteId()
    End Sub

    ''' <summary>
    ''' Keeps only digits in the code and zero-pads numeric codes to six places, so "42" is searched
    ''' as "000042". If no client row matches, vIDNew is set and the method returns without touching
    ''' the name or CPF fields.
    ''' </summary>
    Private Sub Procura_ClienteId()
        txtCodigoCliente.Text = cFormat.Somente_Numero(txtCodigoCliente.Text, "")
        If IsNumeric(txtCodigoCliente.Text) Then txtCodigoCliente.Text = Format(txtCodigoCliente.Text * 1, "000000")
        Dim vCodTela As String = txtCodigoCliente.Text
        Limpa_Tela()
        txtCodigoCliente.Text = vCodTela
        Dim Tabela As DataRow = vlADOCom.FindRow("clientes", "Codigo = '" & MySqlHelper.EscapeString(txtCodigoCliente.Text) & "'")
        If vlADOCom.vIDNew Then Exit Sub
        txtCodigoCliente.Text = Tabela.Item("Codigo")
        txtNomeCliente.Text = Tabela.Item("Nome").ToString
        txtCPF.Text = Tabela.Item("CPF").ToString
    End Sub

    ''' <summary>
    ''' The lookup's result lives on its own labels, so code and description are copied before
    ''' Dispose discards them.
    ''' </summary>
    Private Sub btnFindPC_Click(sender As Object, e As EventArgs) Handles btnFindPC.Click
        cForms.OpenModal(fPlanoContasCons)
        txtCodigoPC.Text = fPlanoContasCons.lblCodigo.Text
        lblPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        fPlanoContasCons.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' pGeral is set up again before every open. Disposing it afterwards means the next lookup does
    ''' not inherit these columns or table.
    ''' </summary>
    Private Sub btnFindCC_Click(sender As Object, e As EventArgs) Handles btnFindCC.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Centro de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        cForms.OpenModal(pGeral)
        txtCentroCusto.Text = pGeral.lblCodigo.Text
        lblCentroCusto.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' vWhere limits the list to active salespeople, the same rule that Procura_Vendedor applies
    ''' when a code is typed.
    ''' </summary>
    Private Sub btnFindVd_Click(sender As Object, e As EventArgs) Handles btnFindVd.Click
        pGeral.grdAddColumn("codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Vendedores"
        pGeral.vTabela = "usuarios"
        pGeral.vWhere = "And Ativo = '1' And Vendedor = '1' "
        pGeral.vCampoLike = "Nome"
        cForms.OpenModal(pGeral)
        txtVendedor.Text = pGeral.lblCodigo.Text
        lblVendedor.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Switches between the first two tabs. TabPage1 holds the results grid.
    ''' </summary>
    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        If tabAbas.SelectedIndex = 0 Then
            tabAbas.SelectedIndex = 1
        Else
            tabAbas.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' All three formats share Procura_Contas. Index 0 orders detail rows by due date. Indexes 1
    ''' and 2 use WITH ROLLUP, which adds one row per group with a NULL id (the subtotal) and a
    ''' final row with both keys NULL (the grand total). The IF expression labels these rows. For
    ''' example, a client with bills 1 and 2 gives two rows with the client name, then "  -&gt;
    ''' Subtotal" with their sum. "Total Geral" comes after all groups.
    ''' </summary>
    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        ' Pinta_grdContas works on the results page only, so it is selected first.
        tabAbas.SelectedIndex = 0
        If cboFormato.SelectedIndex = 0 Then Procura_Contas("Order By Vencimento Asc Limit 2001", "clientes.Nome as NomeCliente")
        If cboFormato.SelectedIndex = 1 Then Procura_Contas("GROUP BY clientes.Nome, contas_rp.id WITH ROLLUP Limit 2001 ", "IF(clientes.Nome IS NULL,'Total Geral',IF (contas_rp.id IS not NULL, clientes.Nome, '  -> Subtotal')) AS NomeCliente")
        If cboFormato.SelectedIndex = 2 Then Procura_Contas("GROUP BY contas_rp.Vencimento, contas_rp.id WITH ROLLUP Limit 2001 ", "IF(contas_rp.Vencimento IS NULL,'Total Geral',IF (contas_rp.id IS not NULL, clientes.Nome, '  -> Subtotal')) AS NomeCliente")
    End Sub

    ''' <summary>
    ''' Index 0 returns without changing any column's sort mode. Each other index sets every current
    ''' column to NotSortable.
    ''' </summary>
    Private Sub cboFormato_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFormato.SelectedIndexChanged
        ' Subtotal rows only make sense in the order the query gives them.
        If cboFormato.SelectedIndex = 0 Then Exit Sub
        For vCol = 0 To grdContas.Columns.Count - 1
            grdContas.Columns(vCol).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    ''' <summary>
    ''' If the receivables template is missing, only a message is shown. Otherwise GeraPDF takes
    ''' this form's fields and the PDF is opened.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim vArquivoOrigem As String = App_Path() & "\Relatorios\ContasReceber\PDF2-Consulta.html"

        If Not File.Exists(vArquivoOrigem) Then
            MsgBox("Relatório não disponível : " & vbNewLine & vArquivoOrigem, vbInformation, "Aviso")
            Exit Sub
        End If

        Dim Impressao As New Veltatia_PDF_Form
        Impressao._ModoDesign = False
        Impressao.GeraPDF(Me, vArquivoOrigem)
        Impressao.PDF_Open(vArquivoOrigem)
    End Sub

    Private Function ConfigWhere() As String
        vValoresWhere.Clear()
        ' Testing clientes.Ativo here drops receivables whose client row is missing or inactive,
        ' even though clientes is a LEFT JOIN.
        Dim vSQLWhere As String = "Where contas_rp.TipoRP = 'R' AND clientes.Ativo = '1' "
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) Then
            vSQLWhere += "And contas_rp.Empresa = " & Parametro(vgEmpresaCodigo) & " "
        End If

        'Situacao
        If chkCAbertas.Checked And chkCPagas.Checked Then
            vSQLWhere += "AND (contas_rp.Situacao = '00' OR contas_rp.Situacao = '90') "
        ElseIf chkCAbertas.Checked Then
            vSQLWhere += "AND contas_rp.Situacao = '00' "
        ElseIf chkCPagas.Checked Then
            vSQLWhere += "AND contas_rp.Situacao = '90' "
        Else
            vSQLWhere += "AND contas_rp.Situacao = '' "
        End If

        ' Name, document and note filters are wrapped in % for a contains match. Plan and cost
        ' center get only a trailing %, so "1.2" matches "1.2.05". Because the values are bound as
        ' parameters, a % or _ typed by the user still acts as a LIKE wildcard.
        If txtNomeCliente.Text <> "" Then vSQLWhere += "AND clientes.Nome like " & Parametro("%" & txtNomeCliente.Text & "%") & " "
        If txtCodigoCliente.Text <> "" Then vSQLWhere += "AND CodigoParticipante = " & Parametro(txtCodigoCliente.Text) & " "
        If txtCodigoPC.Text <> "" Then vSQLWhere += "AND CPlanoContas like " & Parametro(txtCodigoPC.Text & "%") & " "
        If txtCentroCusto.Text <> "" Then vSQLWhere += "AND CCentroCusto like " & Parametro(txtCentroCusto.Text & "%") & " "
        If txtVendedor.Text <> "" Then vSQLWhere += "AND Responsavel = " & Parametro(txtVendedor.Text) & " "
        If cCombobox.GetTexto(cboFormaCobranca) <> "(Todas)" Then vSQLWhere += "AND TipoCobranca = " & Parametro(cCombobox.GetValue(cboFormaCobranca)) & " "
        If txtDocumentoOrigem.Text <> "" Then vSQLWhere += "AND NumeroDocumento like " & Parametro("%" & txtDocumentoOrigem.Text & "%") & " "
        ' Amounts go through cFormat.MoedaMySQL before binding. Both bounds are inclusive.
        If txtValorIni.Text <> "" Then vSQLWhere += "AND ValorParcela >= " & Parametro(cFormat.MoedaMySQL(txtValorIni.Text, "")) & " "
        If txtValorFim.Text <> "" Then vSQLWhere += "AND ValorParcela <= " & Parametro(cFormat.MoedaMySQL(txtValorFim.Text, "")) & " "
        If txtObservacao.Text <> "" Then vSQLWhere += "AND contas_rp.Observacao like " & Parametro("%" & txtObservacao.Text & "%") & " "

        'Vencimentos e pagamentos
        Dim vVencimentos As String = ""
        ' Date bounds get 00:00:00 and 23:59:59, so each chosen day is covered whole on datetime
        ' columns.
        Dim vPagamentos As String = ""
        If dtVDataInicio.Checked Then vVencimentos += "AND Vencimento >= " & Parametro(cFormat.DataMySQL(dtVDataInicio.Value) & " 00:00:00") & " "
        If dtVDataFinal.Checked Then vVencimentos += "AND Vencimento <= " & Parametro(cFormat.DataMySQL(dtVDataFinal.Value) & " 23:59:59") & " "
        ' The "is not null" fallback keeps vVencimentos non-empty, so the combined clause below
        ' always has a condition for open rows.
        If chkCAbertas.Checked And vVencimentos = "" Then vVencimentos = "and Vencimento is not null "
        If dtPDataInicio.Checked Then vPagamentos += "and DataPagamento >= " & Parametro(cFormat.DataMySQL(dtPDataInicio.Value) & " 00:00:00") & " "
        If dtPDataFinal.Checked Then vPagamentos += "and DataPagamento <= " & Parametro(cFormat.DataMySQL(dtPDataFinal.Value) & " 23:59:59") & " "
        If chkCPagas.Checked And vPagamentos = "" Then vPagamentos = "and DataPagamento is not null "

        ' Mid from position 4 drops the leading three-letter "AND"/"and" so each range can start
        ' inside parentheses. For example, "AND Vencimento >= @p3 " becomes " Vencimento >= @p3 ".
        ' Open rows are then held to the due-date range and paid rows to the payment range.
        If chkCAbertas.Checked And chkCPagas.Checked Then
            vSQLWhere += " and ((" & Mid(vVencimentos, 4, 999) & " and contas_rp.Situacao = '00')" & " or " & "(" & Mid(vPagamentos, 4, 999) & " and contas_rp.Situacao = '90'))"
        Else
            If chkCAbertas.Checked Then vSQLWhere += vVencimentos
            ' In a paid-only search the due-date bounds apply too. vVencimentos holds only
            ' user-chosen bounds here, because its fallback requires chkCAbertas.
            If chkCPagas.Checked Then vSQLWhere += vPagamentos & vVencimentos
        End If

        'Faturamento
        If dtIDataInicio.Checked Then vSQLWhere += "AND DataFaturamento >= " & Parametro(cFormat.DataMySQL(dtIDataInicio.Value) & " 00:00:00") & " "
        ' Invoice date bounds apply in every mode, outside the open/paid grouping.
        If dtIDataFinal.Checked Then vSQLWhere += "AND DataFaturamento <= " & Parametro(cFormat.DataMySQL(dtIDataFinal.Value) & " 23:59:59") & " "

        Return vSQLWhere
    End Function

    ''' <summary>
    ''' Shared between ConfigWhere, which fills it through Parametro, and Procura_Contas, which
    ''' binds it. It must not change between those two calls.
    ''' </summary>
    Private vValoresWhere As New List(Of Object)
    ''' <summary>
    ''' Guarda um valor do filtro e devolve o nome do seu parâmetro (@p0, @p1...).
    ''' </summary>
    Private Function Parametro(varValor As Object) As String
        ' The name comes from the value's position in the list, so the i-th value added is bound
        ' as "@p" & i in Procura_Contas.
        vValoresWhere.Add(varValor)
        Return "@p" & (vValoresWhere.Count - 1)
    End Function

    ''' <summary>
    ''' One query for the three formats: vFinal holds the ORDER BY or the GROUP BY ... WITH ROLLUP,
    ''' vNomeCliente the expression that fills NomeCliente (the subtotal labels in grouped modes).
    ''' </summary>
    Private Sub Procura_Contas(vFinal As String, vNomeCliente As String)
        ' vFinal is appended straight after the filters, so the ORDER BY or GROUP BY always comes
        ' last.
        Dim vSQLWhere As String = ConfigWhere() & vFinal

        Dim vSQLTabelas As String = ""
        vSQLTabelas += "LEFT JOIN caixa_planocontas ON caixa_planocontas.Codigo = contas_rp.CPlanoContas "
        vSQLTabelas += "LEFT JOIN centrocusto ON centrocusto.Codigo = contas_rp.CCentroCusto "
        vSQLTabelas += "LEFT JOIN tipocobranca ON tipocobranca.codigo = contas_rp.TipoCobranca "
        vSQLTabelas += "LEFT JOIN clientes ON clientes.Codigo = contas_rp.CodigoParticipante "
        ' This join supplies NomeVendedor from the Responsavel code.
        vSQLTabelas += "LEFT JOIN usuarios ON usuarios.Codigo = contas_rp.Responsavel "

        Dim vSQLSelect As String = "Select "
        ' In grouped modes, valorparcela is the sum over each output row. A detail row, with one
        ' id, shows its own amount, and a subtotal shows its group's total.
        If vFinal.StartsWith("GROUP") Then vSQLSelect += "SUM(valorparcela) AS valorparcela, "
        vSQLSelect += "contas_rp.*, " & vNomeCliente & ", "
        vSQLSelect += "tipocobranca.Descricao as DescTipoCobranca, centrocusto.Descricao as DescCentroCusto, "
        vSQLSelect += "caixa_planocontas.Descricao as DescPlanoContas, usuarios.Nome as NomeVendedor "
        vSQLSelect += "from contas_rp "
        vSQLSelect += vSQLTabelas & vSQLWhere

        Dim vTabela As New DataTable
        ' If the connection cannot be opened, the search ends silently and the grid keeps its old
        ' rows.
        If Not vlADOCom.OpenBD("") Then Exit Sub
        Dim vCmd As New MySqlCommand(vSQLSelect, vlADOCom.vADOComLoc)
        ' Binds each stored value under the same @p name that Parametro returned for it.
        For i As Integer = 0 To vValoresWhere.Count - 1
            vCmd.Parameters.AddWithValue("@p" & i, vValoresWhere(i))
        Next
        Using vAdapter As New MySqlDataAdapter(vCmd)
            vAdapter.Fill(vTabela)
        End Using

        ' The query fetches at most 2001 rows, so a count above 2000 signals there were more. The
        ' grid then keeps its previous contents and totals.
        If vTabela.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, " & "utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        ' The grid stays hidden while it is filled and styled, with the loading label shown in its
        ' place.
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
    ''' Styles summary rows and totals detail rows. Summary rows are found only by the label text
    ''' that the SQL IF wrote into cNomeCliente.
    ''' </summary>
    Private Sub Pinta_grdContas()
        ' On any other tab neither the grid styles nor the total labels are updated.
        If tabAbas.SelectedTab.Name <> "TabPage1" Then Exit Sub

        Dim vTotalQuit As Double = 0
        Dim vTotalAber As Double = 0
        Dim vTotalValor As Double = 0
        Dim vContQuit As Double = 0
        Dim vContAbert As Double = 0

        For X As Integer = 0 To grdContas.Rows.Count - 1
            Dim oFonte As Font = vFonteGrade

            ' The match is exact, including the two leading spaces of the subtotal label.
            If grdContas.Rows(X).Cells("cNomeCliente").FormattedValue = "  -> Subtotal" Or grdContas.Rows(X).Cells("cNomeCliente").FormattedValue = "Total Geral" Then
                oFonte = vFonteGradeNegrito
                For Each vColuna As DataGridViewColumn In grdContas.Columns
                    If vColuna.Name <> "cNomeCliente" And vColuna.Name <> "cValor" Then
                        ' Blanking the other columns hides the contas_rp.* values MySQL returns on
                        ' rollup rows, so only the label and the sum remain.
                        grdContas.Rows(X).Cells.Item(vColuna.Name).Value = ""
                    End If
                Next
            Else
                ' Received rows ('90') are painted dark green. Open rows ('00') are counted apart.
                ' Rows with any other Situacao enter only the overall total.
                If grdContas.Rows(X).Cells("cPago").FormattedValue = "90" Then
                    ' Multiplying by 1 makes VB turn the displayed cell text into a number before
                    ' adding.
                    vTotalQuit += grdContas.Rows(X).Cells("cValor").FormattedValue * 1
                    vContQuit += 1
                    For vColuna = 0 To grdContas.Columns.Count - 1
                        grdContas.Rows(X).Cells(vColuna).Style.ForeColor = Color.DarkGreen
                    Next
                ElseIf grdContas.Rows(X).Cells("cPago").FormattedValue = "00" Then
                    vTotalAber += grdContas.Rows(X).Cells("cValor").FormattedValue * 1
                    vContAbert += 1
                End If

                vTotalValor += grdContas.Rows(X).Cells("cValor").FormattedValue * 1
            End If

            ' Every cell gets a font, bold on summary rows, so fonts from an earlier fill do not
            ' linger.
            For vColuna = 0 To grdContas.Columns.Count - 1
                grdContas.Rows(X).Cells(vColuna).Style.Font = oFonte
            Next
        Next

        Dim vvTotalAber As String = cFormat.Moeda(vTotalAber, "", -1)
        Dim vvTotalQuit As String = cFormat.Moeda(vTotalQuit, "", -1)

        ' Only detail rows were added, so subtotals are not counted twice.
        lblTotalValor.Text = cFormat.Moeda(vTotalValor, "", -1)

        ' Counts of two or more are padded to two digits, so 7 reads "07 contas".
        Select Case vContAbert
            Case 0
                lblContEB.Text = "Nenhuma conta em aberto."
            Case 1
                lblContEB.Text = "Em aberto, 01 conta, no valor de R$ " & vvTotalAber
            Case Else
                lblContEB.Text = "Em aberto, " & Format(vContAbert, "00") & " contas, no valor de R$ " & vvTotalAber
        End Select

        Select Case vContQuit
            Case 0
                lblContP.Text = "Nenhuma conta recebida."
            Case 1
                lblContP.Text = "Conta recebida, 01 conta, no valor de R$ " & vvTotalQuit
            Case Else
                lblContP.Text = "Contas recebidas, " & Format(vContQuit, "00") & " contas, no valor de R$ " & vvTotalQuit
        End Select

        ' This count is of grid rows, so it includes subtotal and total lines. With one row,
        ' Replace turns "Total de 1 contas, no valor de R$" into "Total de 1 conta, no valor de
        ' R$", because "contas" holds the only "as".
        lblQtdContas.Text = "Total de " & grdContas.Rows.Count & " contas, no valor de R$"
        If grdContas.Rows.Count = 0 Then lblQtdContas.Text = ""
        If grdContas.Rows.Count = 1 Then lblQtdContas.Text = lblQtdContas.Text.Replace("as", "a")

        cGridview.PaintReadOnly(grdContas, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the receivables screen for the row's client with the same open and paid filters, then
    ''' runs its client search and its edit button. On summary rows the code cell was blanked, so an
    ''' empty code is passed.
    ''' </summary>
    Private Sub grdContas_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdContas.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub

        cForms.openChildForm(fContasReceber)
        fContasReceber.txtCodigoCliente.Text = grdContas.Rows(e.RowIndex).Cells("cCodigoCliente").FormattedValue
        fContasReceber.chkCAbertas.Checked = chkCAbertas.Checked
        fContasReceber.chkCPagas.Checked = chkCPagas.Checked
        fContasReceber.Procura_ClienteId()
        fContasReceber.btnAEditar.PerformClick()
    End Sub

    ''' <summary>
    ''' Handling DataError keeps the grid from showing its default error dialog for a value it
    ''' cannot display.
    ''' </summary>
    Private Sub grdContas_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles grdContas.DataError
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' SubGrupo reformats the code first. When the code equals TextAnterior, no lookup runs, and
    ''' the description is cleared only if the code is empty. Otherwise the description is cleared
    ''' and then filled if caixa_planocontas has the code.
    ''' </summary>
    Public Sub Procura_PlanoContas()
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
    ''' Same steps as Procura_PlanoContas, but an unchanged code returns without clearing the
    ''' description.
    ''' </summary>
    Private Sub Procura_CentroCusto()
        txtCentroCusto.Text = cFormat.SubGrupo(txtCentroCusto.Text)
        If txtCentroCusto.Text = txtCentroCusto.TextAnterior Then Exit Sub
        lblCentroCusto.Text = ""
        Dim Tabela As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & MySqlHelper.EscapeString(txtCentroCusto.Text) & "'")
        If Not vlADOCom.vIDNew Then lblCentroCusto.Text = Tabela.Item("Descricao").ToString
    End Sub

    ''' <summary>
    ''' Digito3 reformats the code. Only an active salesperson is accepted, so any other code leaves
    ''' the name label blank.
    ''' </summary>
    Public Sub Procura_Vendedor()
        txtVendedor.Text = cFormat.Digito3(txtVendedor.Text)
        If txtVendedor.Text = txtVendedor.TextAnterior Then Exit Sub
        lblVendedor.Text = ""
        Dim vRow As DataRow = vlADOCom.FindRow("usuarios", "Codigo = '" & MySqlHelper.EscapeString(txtVendedor.Text) & "' and Ativo = '1' and Vendedor = '1' ")
        If vlADOCom.vIDNew Then Exit Sub
        lblVendedor.Text = vRow("Nome").ToString
    End Sub

    ''' <summary>
    ''' Each code box looks up its description once typing completes.
    ''' </summary>
    Private Sub txtCodigoPC_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoPC.TextChangeComplete
        Procura_PlanoContas()
    End Sub

    Private Sub txtCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCentroCusto.TextChangeComplete
        Procura_CentroCusto()
    End Sub

    Private Sub txtVendedor_TextChangeComplete(sender As Object, e As EventArgs) Handles txtVendedor.TextChangeComplete
        Procura_Vendedor()
    End Sub

End Class
