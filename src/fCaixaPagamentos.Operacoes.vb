Imports MySql.Data.MySqlClient

Partial Public Class fCaixaPagamentos
    Inherits System.Windows.Forms.Form

#Region "Movimento"
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' The static values keep the grab point between events; while dragging, the form moves by
        ' the offset from that point.
        Static deltaX As Single
        Static deltaY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            deltaX = e.X : deltaY = e.Y
        Else
            Me.Left += e.X - deltaX
            Me.Top += e.Y - deltaY
        End If
    End Sub
    ''' <summary>
    ''' Same drag for the title panel, with its own static grab point, since e.X and e.Y are
    ''' relative to the control that raised the event.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static deltaX As Single
        Static deltaY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            deltaX = e.X : deltaY = e.Y
        Else
            Me.Left += e.X - deltaX
            Me.Top += e.Y - deltaY
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Toggles the side menu; btnMFechar only hides it.
    ''' </summary>
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Close()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Placed a third of the way down the free body space of the main window, as its siblings.
        Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Height) / 3
        ' Starts 20 px right of the main window's fixed menu. The next line pulls the form back to
        ' end 4 px inside the main window's right edge: main window at Left 0 and Width 1000, menu
        ' 200 wide, form 900 wide gives Left 220; since 1120 > 1000, Left becomes 96.
        Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        If Left + Width > fPrincipal.Left + fPrincipal.Width Then Left = fPrincipal.Left + fPrincipal.Width - Width - 4

        ' Only the connection is chosen here. Opening it and loading data wait for Activated.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Each activation reopens the connection first. If that fails, the form closes before any
        ' setup or query runs.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Close()
            Exit Sub
        End If
        ' Activated fires each time the form regains focus; the setup runs on the first one only.
        If Not vLoad Then Active_Load()
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves to the next control like Tab.
        If e.KeyChar = Chr(Keys.Enter) Then
            Dim c As Control = sender
            c.SelectNextControl(ActiveControl, True, True, True, True)
            e.Handled = True
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up moves focus backwards, except in the grids, which keep it for their rows.
        If e.KeyCode = Keys.Up Then
            If TypeOf Me.ActiveControl Is DataGridView Then Exit Sub
            ' "+{TAB}" sends Shift+Tab, moving focus to the previous control.
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The combos must be filled before Carrega_Caixa, because the grid queries read
    ''' cboFFormaPagamento and cboFOrigemPag through SetWhere. vLoad is set last so a failed setup
    ''' runs again on the next activation.
    ''' </summary>
    Private Sub Active_Load()
        btnAResumo.PN_Checked = True
        Carrega_CboFormas()
        Carrega_CboFOrigemPag()
        If txtCaixa.Text = "" Then txtCaixa.Text = "001"
        Carrega_Caixa()
        vLoad = True
    End Sub

    ''' <summary>
    ''' Runs a query whose values travel as parameters @p0, @p1... in the order given.
    ''' </summary>
    Private Function FillTableP(varSql As String, ParamArray varValores() As Object) As DataTable
        Dim vTabela As New DataTable
        ' On a connection failure it returns an empty table, not Nothing, so callers can test
        ' Rows.Count directly.
        If Not vlADOCom.OpenBD("") Then Return vTabela
        Dim vCmd As New MySqlCommand(varSql, vlADOCom.vADOComLoc)
        ' Names come from the position in the array: FillTableP(sql, "L1", "002") binds @p0 = "L1"
        ' and @p1 = "002". The SQL must use the same numbering.
        For i As Integer = 0 To varValores.Length - 1
            vCmd.Parameters.AddWithValue("@p" & i, varValores(i))
        Next
        Using vAdapter As New MySqlDataAdapter(vCmd)
            vAdapter.Fill(vTabela)
        End Using
        Return vTabela
    End Function

    ''' <summary>
    ''' The filter combo gets the pseudo values "*" and "-p", which SetWhere interprets. The edit
    ''' combo gets only real payment codes, so Alterar can never store a pseudo code.
    ''' </summary>
    Private Sub Carrega_CboFormas()
        Dim vTabela As DataTable = vlADOCom.FillTable("Select CodigoPagamento, Descricao from pagamentos_formas Order by Descricao")
        cboFFormaPagamento.Items.Clear()
        cboEFormaPagamento.Items.Clear()
        cCombobox.AddItem(cboFFormaPagamento, "(Todas)", "*")
        cCombobox.AddItem(cboFFormaPagamento, "(Exceto Prazo)", "-p")
        If Not IsNothing(vTabela) Then
            For i = 0 To vTabela.Rows.Count - 1
                cCombobox.AddItem(cboFFormaPagamento, vTabela.Rows(i)("Descricao").ToString, vTabela.Rows(i)("CodigoPagamento").ToString)
                cCombobox.AddItem(cboEFormaPagamento, vTabela.Rows(i)("Descricao").ToString, vTabela.Rows(i)("CodigoPagamento").ToString)
            Next
        End If
        cboFFormaPagamento.SelectedIndex = 0
    End Sub
    Private Sub Carrega_CboFOrigemPag()
        cboFOrigemPag.Items.Clear()
        cCombobox.AddItem(cboFOrigemPag, "(Todas)", "*")
        ' Only origins already used in pagamentos appear, one entry per distinct non-empty value.
        Dim vTabela As DataTable = vlADOCom.FillTable("Select OrigemPagamento from pagamentos Where OrigemPagamento <> '' Group By OrigemPagamento")
        If Not IsNothing(vTabela) Then
            For i = 0 To vTabela.Rows.Count - 1
                cCombobox.AddItem(cboFOrigemPag, vTabela.Rows(i)("OrigemPagamento").ToString, vTabela.Rows(i)("OrigemPagamento").ToString)
            Next
        End If
        cboFOrigemPag.SelectedIndex = 0
    End Sub

#Region "Caixa e sequência"
    Private Sub txtCaixa_Load(sender As Object, e As EventArgs) Handles txtCaixa.Load

    End Sub

    Private Sub txtCaixa_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixa.TextChangeComplete
        Carrega_Caixa()
    End Sub

    ''' <summary>
    ''' The search lists tills of the current store plus the shared ones (CodigoLoja '*'). The store
    ''' code is escaped because vWhere is joined into the SQL text.
    ''' </summary>
    Private Sub btnFindCaixa_Click(sender As Object, e As EventArgs) Handles btnFindCaixa.Click
        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, CStr(False), True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        pGeral.vWhere = " and (CodigoLoja = '" & MySqlHelper.EscapeString(vgEmpresaCodigo) & "' or CodigoLoja = '*') "
        pGeral.Processa_Pesquisa()
        cForms.OpenModal(pGeral)
        ' An empty code means the search was closed without a choice.
        If pGeral.lblCodigo.Text <> "" Then
            txtCaixa.Text = pGeral.lblCodigo.Text
            Carrega_Caixa()
        End If
        ' The search form is disposed only after its lblCodigo has been read. Selecting the main
        ' window and then this form brings focus back here.
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Loads the till typed in txtCaixa: its name, balance, linked till (where withdrawals go and
    ''' supplies come from) and its current session, then refreshes the grids.
    ''' </summary>
    Public Sub Carrega_Caixa()
        ' The code is normalised by cFormat.SubGrupo before the lookup. All till state is cleared
        ' first, so an unknown code leaves lblCaixa and varCaixaVinculado empty. Retirada,
        ' Suprimento and Encerrar test these.
        txtCaixa.Text = cFormat.SubGrupo(txtCaixa.Text)
        lblCaixa.Text = ""
        LblSaldoCx.Text = ""
        varCaixaVinculado = ""
        varCaixaVinculadoLoja = ""
        grdCaixaResumo.Rows.Clear()
        grdCaixaDet.Rows.Clear()

        Dim vTabela As DataTable = FillTableP("Select * from caixas Where (CodigoLoja = @p0 or CodigoLoja = '*') and CodigoCaixa = @p1", vgEmpresaCodigo, txtCaixa.Text)
        If vTabela.Rows.Count = 0 Then
            lblRCaixaDest.Text = "" : lblSCaixaDest.Text = "" : lblFCaixaDest.Text = ""
            Exit Sub
        End If
        Dim vCaixa As DataRow = vTabela.Rows(0)
        lblCaixa.Text = vCaixa("Descricao").ToString
        ' A NULL balance is shown as zero.
        LblSaldoCx.Text = "Saldo R$ " & cFormat.Moeda(If(IsDBNull(vCaixa("Valor")), 0, vCaixa("Valor")), "", -1)

        Dim vDestino As String = "(sem caixa vinculado)"
        varCaixaVinculado = vCaixa("CaixaVinculado").ToString
        ' A linked code that matches no till is dropped. Movements then run without a transfer to
        ' another till.
        If varCaixaVinculado <> "" Then
            Dim vVinculado As DataTable = FillTableP("Select * from caixas Where (CodigoLoja = @p0 or CodigoLoja = '*') and CodigoCaixa = @p1", vgEmpresaCodigo, varCaixaVinculado)
            If vVinculado.Rows.Count > 0 Then
                varCaixaVinculadoLoja = vVinculado.Rows(0)("CodigoLoja").ToString
                ' A shared linked till ('*') is recorded under the current store, so its statement
                ' entry carries a real store code.
                If varCaixaVinculadoLoja = "*" Then varCaixaVinculadoLoja = vgEmpresaCodigo
                vDestino = varCaixaVinculado & " - " & vVinculado.Rows(0)("Descricao").ToString
            Else
                varCaixaVinculado = ""
            End If
        End If
        lblRCaixaDest.Text = vDestino
        lblSCaixaDest.Text = vDestino
        lblFCaixaDest.Text = vDestino

        ' The newest session number is the upper bound for btnSequenMais; the grids start on that
        ' session.
        varMaxSequencia = cCaixa.UltimaSequenciaCaixa(txtCaixa.Text, vlADOCom)
        lblSequencia.Text = varMaxSequencia
        Carrega_Grids()
    End Sub

    Private Sub Carrega_Grids()
        Carrega_GrdCaixaResumo()
        Carrega_GrdCaixaDet()
    End Sub

    Private Sub btnSequenMais_Click(sender As Object, e As EventArgs) Handles btnSequenMais.Click
        ' Stops at the newest session of the till.
        If Not IsNumeric(lblSequencia.Text) Then lblSequencia.Text = varMaxSequencia
        ' Text * 1 and Text + 1 use VB's late-bound numeric conversion. With newest session 5 and
        ' 5 shown, the click does nothing; with 4 shown, the label becomes 5.
        If lblSequencia.Text * 1 >= varMaxSequencia Then Exit Sub
        lblSequencia.Text = lblSequencia.Text + 1
        Carrega_Grids()
    End Sub

    Private Sub btnSequenMenos_Click(sender As Object, e As EventArgs) Handles btnSequenMenos.Click
        ' Sessions are numbered from 1.
        If Not IsNumeric(lblSequencia.Text) Then Exit Sub
        If lblSequencia.Text * 1 <= 1 Then Exit Sub
        lblSequencia.Text = lblSequencia.Text - 1
        Carrega_Grids()
    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Carrega_Caixa()
    End Sub
#End Region

#Region "Resumo e detalhe"
    ''' <summary>
    ''' The where clause of both grids: the till's payments of the session in lblSequencia, without
    ''' pre-payments (TipoES "P"). With varFiltros the detail filters are added too.
    ''' </summary>
    Private Function SetWhere(vValores As List(Of Object), varFiltros As Boolean) As String
        ' The order of Add calls must match @p0, @p1 and @p2 in the text, because FillTableP binds
        ' by position.
        Dim wrWhere As String = "Where pagamentos.CodigoLoja = @p0 and pagamentos.Caixa = @p1 and pagamentos.SequenciaCaixa = @p2 and pagamentos.TipoES <> 'P' "
        vValores.Add(vgEmpresaCodigo)
        vValores.Add(txtCaixa.Text)
        ' A non-numeric label binds session 0.
        vValores.Add(If(IsNumeric(lblSequencia.Text), CInt(lblSequencia.Text), 0))
        If Not varFiltros Then Return wrWhere

        Select Case cCombobox.GetValue(cboFFormaPagamento)
            Case "*", ""
            ' "-p" drops the 'Prz' payment code.
            Case "-p"
                wrWhere &= "and pagamentos.CodigoPagamento <> 'Prz' "
            Case Else
                ' Each extra parameter is named from vValores.Count before its Add, so names stay
                ' in step with positions. A form filter becomes @p3, and an origin filter after it
                ' becomes @p4.
                wrWhere &= "and pagamentos.CodigoPagamento = @p" & vValores.Count & " "
                vValores.Add(cCombobox.GetValue(cboFFormaPagamento))
        End Select
        If cCombobox.GetValue(cboFOrigemPag) <> "*" And cCombobox.GetValue(cboFOrigemPag) <> "" Then
            wrWhere &= "and pagamentos.OrigemPagamento = @p" & vValores.Count & " "
            vValores.Add(cCombobox.GetValue(cboFOrigemPag))
        End If
        If txtFComplemento.Text <> "" Then
            ' Both LIKE tests share one parameter, so only one value is added. The text is matched
            ' anywhere inside Complemento or DocumentoOrigem.
            wrWhere &= "and (pagamentos.Complemento like @p" & vValores.Count & " or pagamentos.DocumentoOrigem like @p" & vValores.Count & ") "
            vValores.Add("%" & txtFComplemento.Text & "%")
        End If
        Return wrWhere
    End Function

    Private Sub Carrega_GrdCaixaResumo()
        Dim vValores As New List(Of Object)
        ' Max(Descricao) gives each group a single description, which the loop below renames for
        ' card groups.
        Dim wrSql As String = "Select Count(pagamentos.Id) as Quantidade, Sum(pagamentos.Valor) as ValorTotal, Max(pagamentos_formas.Descricao) as FormaPagamento "
        wrSql &= "From pagamentos Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "
        wrSql &= SetWhere(vValores, False)
        ' Every card code starting with 'Crt' falls into one "Cartões" row.
        wrSql &= "Group By mid(pagamentos.CodigoPagamento,1,3) Order by Min(pagamentos.Id)"

        Dim vTabela As DataTable = FillTableP(wrSql, vValores.ToArray)
        cGridview.Fill(grdCaixaResumo, vTabela, Nothing)

        Dim vTotal As Double = 0
        For i = 0 To grdCaixaResumo.Rows.Count - 1
            Dim row As DataGridViewRow = grdCaixaResumo.Rows(i)
            ' The total is summed from the grid's own formatted values, so it matches what is
            ' shown. Non-numeric cells are skipped.
            If IsNumeric(row.Cells("rValorTotal").FormattedValue) Then vTotal += row.Cells("rValorTotal").FormattedValue * 1
            ' InStr returns the match position, and any non-zero position counts as True.
            If InStr(row.Cells("rFormaPagamento").FormattedValue, "Cartão") Then row.Cells("rFormaPagamento").Value = "Cartões"
        Next
        LblResumotxt.Text = "Total da sequência " & lblSequencia.Text
        LblTotalSeq.Text = cFormat.Moeda(vTotal, "", -1)
    End Sub

    ''' <summary>
    ''' One shared bold font is reused for every highlighted cell instead of a new Font per row.
    ''' </summary>
    Private Shared ReadOnly vlFonteDestaque As New Font("Segoe UI", 12, FontStyle.Bold)
    Private Sub Carrega_GrdCaixaDet()
        Dim vValores As New List(Of Object)
        Dim wrSql As String = "Select pagamentos.*, pagamentos_formas.Descricao as FormaPagamento from pagamentos "
        wrSql &= "Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "
        wrSql &= SetWhere(vValores, True)
        wrSql &= "Order by pagamentos.Id"

        Dim vTabela As DataTable = FillTableP(wrSql, vValores.ToArray)
        cGridview.Fill(grdCaixaDet, vTabela, Nothing)

        ' Session and cash movements are coloured by their origin, as in the payments query.
        For i = 0 To grdCaixaDet.Rows.Count - 1
            Dim row As DataGridViewRow = grdCaixaDet.Rows(i)
            ' Dates are shortened to day/month and hour:minute after the fill, overwriting the
            ' cell value.
            If IsDate(row.Cells("dDataMovimento").FormattedValue) Then row.Cells("dDataMovimento").Value = Format(CDate(row.Cells("dDataMovimento").FormattedValue), "dd/MM HH:mm")
            Select Case row.Cells("dOrigemPagamento").FormattedValue
                Case "Abertura"
                    row.Cells("dOrigemPagamento").Style.Font = vlFonteDestaque
                    row.Cells("dOrigemPagamento").Style.ForeColor = Color.FromArgb(155, 213, 166)
                Case "Encerramento"
                    row.Cells("dOrigemPagamento").Style.Font = vlFonteDestaque
                    row.Cells("dOrigemPagamento").Style.ForeColor = Color.FromArgb(222, 169, 169)
                Case "Venda"
                    row.Cells("dOrigemPagamento").Style.ForeColor = Color.Blue
                Case "Retirada"
                    row.Cells("dOrigemPagamento").Style.ForeColor = Color.Red
                Case "Suprimento"
                    row.Cells("dOrigemPagamento").Style.ForeColor = Color.Green
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Each tab button switches the page, sets the heading and reloads that grid, so it shows the
    ''' current session in lblSequencia.
    ''' </summary>
    Private Sub btnAResumo_Click(sender As Object, e As EventArgs) Handles btnAResumo.Click
        tabAbas.SelectedTab = TabPage1
        LblTituloAba.Text = "Resumo da sequência"
        Carrega_GrdCaixaResumo()
    End Sub

    Private Sub btnADetalhado_Click(sender As Object, e As EventArgs) Handles btnADetalhado.Click
        tabAbas.SelectedTab = TabPage2
        LblTituloAba.Text = "Pagamentos - detalhamento"
        Carrega_GrdCaixaDet()
    End Sub

    Private Sub btnFiltrar_Click(sender As Object, e As EventArgs) Handles btnFiltrar.Click
        Carrega_GrdCaixaDet()
    End Sub

    ''' <summary>
    ''' The report merges the form's fields, as JSON, and the summary grid, as a table, into the
    ''' HTML template, then opens the resulting PDF.
    ''' </summary>
    Private Sub btnRImprimir_Click(sender As Object, e As EventArgs) Handles btnRImprimir.Click
        Dim pdfForm As New cPDF
        pdfForm.JSonObj = cForms.Form2JSon(Me)
        pdfForm.DatatableObj.Add(cForms.GridviewToDataTable(grdCaixaResumo, -1))
        pdfForm.Imprime_HTML(App_Path() & "\Relatorios\Caixa\PDF3-PagamentosResumo.html")
        pdfForm.PDFOpen(pdfForm.HTMLMascara, True)
    End Sub

    ''' <summary>
    ''' Same report flow as the summary, using the detail grid with its current filters and the
    ''' detail template.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim pdfForm As New cPDF
        pdfForm.JSonObj = cForms.Form2JSon(Me)
        pdfForm.DatatableObj.Add(cForms.GridviewToDataTable(grdCaixaDet, -1))
        pdfForm.Imprime_HTML(App_Path() & "\Relatorios\Caixa\PDF3-CaixaPagamentosDet.html")
        pdfForm.PDFOpen(pdfForm.HTMLMascara, True)
    End Sub
#End Region

#Region "Alterar pagamento"
    ''' <summary>
    ''' Loads the clicked payment into the edit page. The new-form combo is cleared so btnAlterar
    ''' refuses until a form is chosen again.
    ''' </summary>
    Private Sub grdCaixaDet_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdCaixaDet.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        Dim row As DataGridViewRow = grdCaixaDet.Rows(e.RowIndex)
        lblEId.Text = row.Cells("dId").FormattedValue
        lblEData.Text = row.Cells("dDataMovimento").FormattedValue
        lblEValor.Text = row.Cells("dValor").FormattedValue
        lblEDocumento.Text = row.Cells("dDocumentoOrigem").FormattedValue
        lblEFormaPagAtual.Text = row.Cells("dDescricao").FormattedValue
        txtEComplemento.Text = row.Cells("dComplemento").FormattedValue
        cboEFormaPagamento.SelectedIndex = -1
        tabAbas.SelectedTab = TabPage6
        LblTituloAba.Text = "Alterar forma de pagamento"
    End Sub

    Private Sub btnAlterar_Click(sender As Object, e As EventArgs) Handles btnAlterar.Click
        If lblEId.Text = "" Then Exit Sub
        Dim vCodigo As String = cCombobox.GetValue(cboEFormaPagamento)
        If vCodigo = "" Then
            mPNAlert.ShowAlert("Selecione a nova forma de pagamento.", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If
        ' Only the payment form, its description (taken from the combo text) and the complement
        ' change. Value, date and session stay as they were.
        Dim vCmd As New MySqlCommand("Update pagamentos set CodigoPagamento = @p0, DescricaoPagamento = @p1, Complemento = @p2 Where Id = @p3", vlADOCom.vADOComLoc)
        vCmd.Parameters.AddWithValue("@p0", vCodigo)
        vCmd.Parameters.AddWithValue("@p1", cboEFormaPagamento.Text)
        vCmd.Parameters.AddWithValue("@p2", txtEComplemento.Text)
        vCmd.Parameters.AddWithValue("@p3", lblEId.Text)
        vCmd.ExecuteNonQuery()
        mPNAlert.ShowAlert("Pagamento alterado.", mPNAlert.PNAlertType.Success, "")
        ' Returns to the detail page, which reloads the grid with the change.
        btnADetalhado.PerformClick()
    End Sub

    Private Sub btnEstoqueEdit_Click(sender As Object, e As EventArgs) Handles btnEstoqueEdit.Click
        btnADetalhado.PerformClick()
    End Sub
#End Region

#Region "Retirada e suprimento"
    ''' <summary>
    ''' Opening the page clears the previous entry, so an old value cannot be posted again by
    ''' mistake.
    ''' </summary>
    Private Sub btnARetirada_Click(sender As Object, e As EventArgs) Handles btnARetirada.Click
        tabAbas.SelectedTab = TabPage3
        LblTituloAba.Text = "Retirada (sangria)"
        txtRRetirada.Text = ""
        txtRMotivo.Text = ""
    End Sub

    Private Sub btnASuprimento_Click(sender As Object, e As EventArgs) Handles btnASuprimento.Click
        tabAbas.SelectedTab = TabPage4
        LblTituloAba.Text = "Suprimento"
        txtSSuprimento.Text = ""
        txtSMotivo.Text = ""
    End Sub

    Private Sub btnRetirar_Click(sender As Object, e As EventArgs) Handles btnRetirar.Click
        ' OrElse keeps CDbl from running on non-numeric text. Zero and negative amounts are
        ' refused.
        If Not IsNumeric(txtRRetirada.Text) OrElse CDbl(txtRRetirada.Text) <= 0 Then
            mPNAlert.ShowAlert("Informe o valor da retirada.", mPNAlert.PNAlertType.Warning, "")
            txtRRetirada.SetFocus()
            Exit Sub
        End If
        ' With no till loaded, nothing is posted. This is tested after the amount check.
        If lblCaixa.Text = "" Then Exit Sub
        Lanca_Movimento("Retirada", "S", CDbl(txtRRetirada.Text), txtRMotivo.Text)
        txtRRetirada.Text = ""
        txtRMotivo.Text = ""
        mPNAlert.ShowAlert("Retirada realizada.", mPNAlert.PNAlertType.Success, "")
    End Sub

    Private Sub btnSuprimento_Click(sender As Object, e As EventArgs) Handles btnSuprimento.Click
        If Not IsNumeric(txtSSuprimento.Text) OrElse CDbl(txtSSuprimento.Text) <= 0 Then
            mPNAlert.ShowAlert("Informe o valor do suprimento.", mPNAlert.PNAlertType.Warning, "")
            txtSSuprimento.SetFocus()
            Exit Sub
        End If
        If lblCaixa.Text = "" Then Exit Sub
        ' A supply is cash entering the till ("E"); the withdrawal above is "S".
        Lanca_Movimento("Suprimento", "E", CDbl(txtSSuprimento.Text), txtSMotivo.Text)
        txtSSuprimento.Text = ""
        txtSMotivo.Text = ""
        mPNAlert.ShowAlert("Suprimento realizado.", mPNAlert.PNAlertType.Success, "")
    End Sub

    ''' <summary>
    ''' Cash leaving ("S") or entering ("E") the till: a cash payment in the current session, and
    ''' the till statement entry, mirrored on the linked till as a transfer ("LS"/"LE") when the
    ''' till has one. Returns the shared reference.
    ''' </summary>
    Private Function Lanca_Movimento(varOrigem As String, varTipoES As String, varValor As Double, varComplemento As String, Optional varSequencia As String = Nothing) As String
        ' "CX-" plus a yyMMddHHmmss timestamp plus a 4-character key. It is stored on the payment,
        ' the statement entry and both linked entries, tying them together.
        Dim vReferencia As String = "CX-" & Format(DateTime.Now, "yyMMddHHmmss") & cFuncoes.GeraBigKeyString(4)
        Dim vSeta As String = If(varTipoES = "S", "-> ", "<- ")

        Dim vPag As New cCaixa.Pagamento
        vPag.Id_Referencia = vReferencia
        vPag.CodigoCaixa = txtCaixa.Text
        ' Callers in this form never pass a session, so SequenciaCaixa is left as Nothing for
        ' cCaixa.LancaPagamento.
        vPag.SequenciaCaixa = varSequencia
        vPag.OrigemPagamento = varOrigem
        vPag.CodigoPagamento = "Din"
        vPag.DescricaoPagamento = "Dinheiro"
        vPag.Complemento = varComplemento
        vPag.TipoES = varTipoES
        vPag.Valor = varValor
        cCaixa.LancaPagamento(vPag, vlADOCom)

        ' The statement and the linked till are written only for positive values. Both callers
        ' already refuse amounts of zero or less.
        If varValor > 0 Then
            Dim vMov As New cCaixa.Movimento
            vMov.Id_Referencia = vReferencia
            vMov.DataMovimento = DateTime.Now
            vMov.CodigoLoja = vgEmpresaCodigo
            vMov.CodigoCaixa = txtCaixa.Text
            If varCaixaVinculado <> "" Then
                ' With a linked till the entry is a transfer ("LS" out, "LE" in) and its text
                ' names the other till.
                vMov.CPlanoContas = If(varTipoES = "S", "LS", "LE")
                vMov.Complemento = vSeta & "(Cx." & varCaixaVinculado & ") " & varOrigem & " " & varComplemento
            Else
                vMov.Complemento = varOrigem & " " & varComplemento
            End If
            vMov.TipoES = varTipoES
            vMov.Valor = varValor
            cCaixa.LancaCaixaDemontrativo(vMov, vlADOCom)

            ' The linked side takes the opposite direction: a 50.00 Retirada ("S") here is posted
            ' as a 50.00 entry ("E") there.
            If varCaixaVinculado <> "" Then Lanca_Vinculado(vReferencia, varOrigem, If(varTipoES = "S", "E", "S"), varValor, varComplemento)
        End If

        ' Reloads the till so the balance and both grids include the new movement.
        Carrega_Caixa()
        Return vReferencia
    End Function

    ''' <summary>
    ''' The other side of a movement on the linked till: its statement entry ("LE"/"LS") and its
    ''' cash payment, so both of its balances agree.
    ''' </summary>
    Private Sub Lanca_Vinculado(varReferencia As String, varOrigem As String, varTipoES As String, varValor As Double, varComplemento As String)
        Dim vMov As New cCaixa.Movimento
        vMov.Id_Referencia = varReferencia
        vMov.DataMovimento = DateTime.Now
        ' Store code resolved in Carrega_Caixa, where a shared '*' linked till takes the current
        ' store.
        vMov.CodigoLoja = varCaixaVinculadoLoja
        vMov.CodigoCaixa = varCaixaVinculado
        ' The direction here is the linked till's own: "E" is money arriving from this till, "S"
        ' money leaving towards it.
        vMov.CPlanoContas = If(varTipoES = "E", "LE", "LS")
        vMov.Complemento = If(varTipoES = "E", "<- ", "-> ") & "(Cx." & txtCaixa.Text & ") " & varOrigem & " " & varComplemento
        vMov.TipoES = varTipoES
        vMov.Valor = varValor
        cCaixa.LancaCaixaDemontrativo(vMov, vlADOCom)

        Dim vPag As New cCaixa.Pagamento
        vPag.Id_Referencia = varReferencia
        ' No session is set, so the payment is not tied to any session of the linked till.
        vPag.CodigoCaixa = varCaixaVinculado
        vPag.OrigemPagamento = varOrigem
        vPag.CodigoPagamento = "Din"
        vPag.DescricaoPagamento = "Dinheiro"
        vPag.Complemento = vMov.Complemento
        vPag.TipoES = varTipoES
        vPag.Valor = varValor
        cCaixa.LancaPagamento(vPag, vlADOCom)
    End Sub
#End Region

#Region "Fechamento"
    ''' <summary>
    ''' The result icons stay hidden until Encerrar has compared the counts. Change defaults to
    ''' "0,00", written with a comma decimal.
    ''' </summary>
    Private Sub btnAFechamento_Click(sender As Object, e As EventArgs) Handles btnAFechamento.Click
        tabAbas.SelectedTab = TabPage5
        LblTituloAba.Text = "Fechamento da sequência"
        Carrega_Fechamento()
        btnSetaOK.Visible = False
        btnSetaBan.Visible = False
        txtValorFisico.Text = ""
        If txtTrocoIni.Text = "" Then txtTrocoIni.Text = "0,00"
    End Sub

    Private Sub Carrega_Fechamento()
        ' The session being closed is always the newest one, and the next one is that number plus
        ' 1.
        Dim vSequencia As Integer = cCaixa.UltimaSequenciaCaixa(txtCaixa.Text, vlADOCom)
        lblFecSequencia.Text = vSequencia
        lblProxSequencia.Text = vSequencia + 1
        Dim vCaixa As New cCaixa
        vCaixa.vcsADOCom = vlADOCom
        ' Label12 holds the system's cash for the till. Encerrar reads it back as a number to
        ' compare with the count.
        Label12.Text = cFormat.Moeda(vCaixa.CaixaPagamento_GetDinheiro(vgEmpresaCodigo, txtCaixa.Text), "", -1)
    End Sub

    ''' <summary>
    ''' Closes the current session with an "Encerramento" of the cash counted in the drawer and
    ''' opens the next with an "Abertura" of the change left in it; the difference goes to the
    ''' linked till. A count that differs from the system's cash is shown, not refused.
    ''' </summary>
    Private Sub btnEncerrar_Click(sender As Object, e As EventArgs) Handles btnEncerrar.Click
        If lblCaixa.Text = "" Then Exit Sub
        ' A counted amount of zero is accepted; only negative or non-numeric input is refused.
        If Not IsNumeric(txtValorFisico.Text) OrElse CDbl(txtValorFisico.Text) < 0 Then
            mPNAlert.ShowAlert("Informe o valor físico em caixa.", mPNAlert.PNAlertType.Warning, "")
            txtValorFisico.SetFocus()
            Exit Sub
        End If
        ' A non-numeric change value is reset to zero rather than refused.
        If Not IsNumeric(txtTrocoIni.Text) Then txtTrocoIni.Text = "0,00"
        Dim vFisico As Double = txtValorFisico.Text
        Dim vTroco As Double = txtTrocoIni.Text
        ' The change left in the drawer must lie between 0 and the counted cash: 500.00 counted
        ' with 600.00 of change is refused.
        If vTroco < 0 Or vTroco > vFisico Then
            mPNAlert.ShowAlert("Troco inicial maior que o valor em caixa.", mPNAlert.PNAlertType.Warning, "")
            txtTrocoIni.SetFocus()
            Exit Sub
        End If

        ' System cash is read again just before the comparison, so payments made after the tab
        ' opened are counted.
        Carrega_Fechamento()
        Dim vSistema As Double = Label12.Text
        ' Compared at cents: 150.004 and 150.00 both round to 150.00 and count as equal.
        btnSetaOK.Visible = (Math.Round(vSistema, 2) = Math.Round(vFisico, 2))
        btnSetaBan.Visible = Not btnSetaOK.Visible
        If btnSetaBan.Visible Then mPNAlert.ShowAlert("Diferença de caixa", mPNAlert.PNAlertType.Warning, "Sistema " & cFormat.Moeda(vSistema, "", -1) & " / Físico " & cFormat.Moeda(vFisico, "", -1))

        Dim vComplemento As String = "Sistema " & cFormat.Moeda(vSistema, "", -1) & " / Físico " & cFormat.Moeda(vFisico, "", -1)
        ' The closing takes all the counted cash out of the session; what is not left as change
        ' goes to the linked till.
        Dim vPag As New cCaixa.Pagamento
        ' Fixed references from till and session: till 001 closing session 4 gives "CX-001-Fec-4",
        ' and the opening below gives "CX-001-Abe-5".
        vPag.Id_Referencia = "CX-" & txtCaixa.Text & "-Fec-" & lblFecSequencia.Text
        vPag.CodigoCaixa = txtCaixa.Text
        vPag.SequenciaCaixa = lblFecSequencia.Text
        vPag.OrigemPagamento = "Encerramento"
        vPag.CodigoPagamento = "Din"
        vPag.DescricaoPagamento = "Dinheiro"
        vPag.Complemento = vComplemento
        vPag.TipoES = "S"
        vPag.Valor = vFisico
        cCaixa.LancaPagamento(vPag, vlADOCom)

        ' Only cash above the change leaves the till. With 500.00 counted and 100.00 kept, 400.00
        ' goes out. When all the cash is kept as change, no statement entry is made.
        Dim vSaida As Double = Math.Round(vFisico - vTroco, 2)
        If vSaida > 0 Then
            Dim vMov As New cCaixa.Movimento
            vMov.Id_Referencia = vPag.Id_Referencia
            vMov.DataMovimento = DateTime.Now
            vMov.CodigoLoja = vgEmpresaCodigo
            vMov.CodigoCaixa = txtCaixa.Text
            vMov.Complemento = "Encerramento " & lblFecSequencia.Text & " " & vComplemento
            ' With a linked till the exit becomes a transfer ("LS"), prefixed with the arrow and
            ' the linked till's code.
            If varCaixaVinculado <> "" Then vMov.CPlanoContas = "LS" : vMov.Complemento = "-> (Cx." & varCaixaVinculado & ") " & vMov.Complemento
            vMov.TipoES = "S"
            vMov.Valor = vSaida
            cCaixa.LancaCaixaDemontrativo(vMov, vlADOCom)
            ' The linked till's complement is just the closed session number.
            If varCaixaVinculado <> "" Then Lanca_Vinculado(vPag.Id_Referencia, "Encerramento", "E", vSaida, lblFecSequencia.Text)
        End If

        ' The opening row carries the new session number; every later payment joins it.
        vPag = New cCaixa.Pagamento
        vPag.Id_Referencia = "CX-" & txtCaixa.Text & "-Abe-" & lblProxSequencia.Text
        vPag.CodigoCaixa = txtCaixa.Text
        vPag.SequenciaCaixa = lblProxSequencia.Text
        vPag.OrigemPagamento = "Abertura"
        vPag.CodigoPagamento = "Din"
        vPag.DescricaoPagamento = "Dinheiro"
        vPag.Complemento = "Troco inicial"
        vPag.TipoES = "E"
        ' The change kept in the drawer opens the new session as an entry. A zero value still
        ' records the opening row.
        vPag.Valor = vTroco
        cCaixa.LancaPagamento(vPag, vlADOCom)

        mPNAlert.ShowAlert("Caixa encerrado.", mPNAlert.PNAlertType.Success, "Sequência " & lblProxSequencia.Text & " aberta.")
        ' Carrega_Caixa reloads the till so lblSequencia moves to the new session;
        ' Carrega_Fechamento then shows the next pair of numbers.
        Carrega_Caixa()
        Carrega_Fechamento()
    End Sub
#End Region

#Region "Atalhos"
    ''' <summary>
    ''' Shortcuts that open the payments query and the till statement inside the main window.
    ''' </summary>
    Private Sub btnAPagamentos_Click(sender As Object, e As EventArgs) Handles btnAPagamentos.Click
        cForms.openChildForm(fPagamentosCons)
    End Sub
    Private Sub btnDemonstrativo_Click(sender As Object, e As EventArgs) Handles btnDemonstrativo.Click
        cForms.openChildForm(fDemonstrativoCaixa)
    End Sub
#End Region

End Class
