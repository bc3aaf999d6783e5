' Searches purchase invoice headers (fiscalc) by supplier, invoice number, entry date range and
' product, and shows the selected invoice's items and payable entries in detail grids.
' Config_Where builds one WHERE clause that both the per-invoice query and the per-product query
' share. btnAtualizar chooses between them by the lblAba caption, which the tab buttons keep in
' step with the visible tab. Supplier and product filters are switched on by label texts that only
' the lookups fill, so a typed code counts only once its lookup writes the label. Deleting an
' invoice also posts stock exits for its items and sets its payables' Situacao to "80".
Partial Public Class fConsultaCompras
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user drag the form by its title label. While no button is pressed, the Static
    ''' locals remember the pointer position. While a button is held, the form moves by the offset
    ''' from that anchor: with the anchor at X=50 and the pointer at X=62, Left grows by 12. Because
    ''' the label moves with the form, the pointer returns near the anchor, so each event adds only
    ''' the latest step.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static mbX As Single
        Static mbY As Single
        If e.Button = MouseButtons.None Then
            mbX = e.X
            mbY = e.Y
        Else
            Me.Left += e.X - mbX
            Me.Top += e.Y - mbY
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic for the title panel. It keeps its own Static anchor, since offsets are
    ''' measured in each control's own coordinates.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static mtX As Single
        Static mtY As Single
        If e.Button = MouseButtons.None Then
            mtX = e.X
            mtY = e.Y
        Else
            Me.Left += e.X - mtX
            Me.Top += e.Y - mtY
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

#Region "Form Padrão - Somente Abertura"
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form below the main window's title panel, a third of the way into the spare
        ' body height, and 20 pixels right of the fixed menu. For example, a body 600 high and a
        ' form 300 high put the top 100 below the title panel.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        ' Chooses the web or local connection that every query in this form goes through; vlADOCom
        ' must be set here before Activated uses it.
        If varServidorWebBool = True Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, so the connection is checked every
        ' time. Active_Load sets vLoad to True, so the setup and access check run only on the
        ' first activation that passes this check.
        If vlADOCom.OpenBD("") = False Then
            ShowAlert("Problema na conexão com o servidor.", PNAlertType.Warning, "")
            Me.Close()
            Exit Sub
        End If
        'Troca de formulário.
        If vLoad = False Then
            Call Active_Load()
            ' The access check uses the company CNPJ, the form's title text and the permission
            ' key; without access the form closes right after its setup.
            If cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Compras.Fornec.Consultar", vgUsuario, vlADOCom) = False Then
                ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                Me.Close()
            End If
        End If
    End Sub
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' In txtCPF, Enter is left to the control instead of moving focus.
            If Me.ActiveControl.Name = "txtCPF" Then
                Exit Sub
            End If
            Dim vlControl As Control
            vlControl = CType(sender, Control)
            ' Sender is the form here, so SelectNextControl walks the form's tab order from the
            ' active control and wraps at the end, the same as Tab.
            vlControl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        If e.KeyChar = Chr(Keys.Escape) Then
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow acts as Shift+Tab, except in txtObservacao and grdContatos, where Up keeps its
        ' normal meaning inside the text or grid.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            End If
            If Me.ActiveControl.Name = "grdContatos" Then
                Exit Sub
            End If
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F1 Then
        End If
    End Sub
#End Region

#Region "Fetch Dados"
    Private Sub Active_Load()
        btnANotas.PN_Checked = True

        ' The labels button shows only when the "Produtos.Etiquetas" setting is true; it defaults
        ' to "0".
        btnEtiquetas.Visible = CBool(Config_VeltaTia2("Produtos.Etiquetas", "0", False, False))

        ' Limpa_Tela runs before vLoad is set, so on this first load it also clears the form's
        ' fields.
        Call Limpa_Tela()
        vLoad = True
    End Sub

    Private Sub Limpa_Tela()
        ' Once vLoad is True, only the tab and caption are reset and the user's filters stay.
        If vLoad = False Then
            cForms.Clear(Me)
        End If
        tabAbas.SelectedTab = TabPage1
        lblAba.Text = "por Notas Fiscais"
    End Sub

    Private Function SQLTexto(varTexto As String) As String
        ' Escapes text for a single-quoted SQL literal by doubling backslashes and single quotes,
        ' so a'b\ becomes a''b\\.
        Return Replace(Replace(varTexto, "\", "\\"), "'", "''")
    End Function

    Private Function Config_Where() As String
        Dim vlWhere As String

        ' Starts with a condition on Id so that every later filter can be appended the same way,
        ' with "And".
        vlWhere = "Where fiscalc.Id <> '' "

        ' Fills a missing CodigoLoja with "000001" before filtering, so the per-store filter below
        ' also matches rows saved without a store. This update is written to the database on every
        ' search.
        vlADOCom.Comando_SQL("Update fiscalc set CodigoLoja = '000001' where CodigoLoja is null", False)

        If CBool(Config_VeltaTia2("CtasRP.porLoja", "0", False, False)) Then
            vlWhere += "And fiscalc.CodigoLoja = '" & vgEmpresaCodigo & "' "
        End If
        ' Supplier and product filters test the label that the lookups fill, but they filter by
        ' the code in the text box.
        If lblFornecedor.Text <> "" Then
            vlWhere += "And fiscalc.CodigoParticipante = '" & SQLTexto(txtFornecedor.Text) & "' "
        End If
        If txtNotaFiscal.Text <> "" Then
            vlWhere += "And fiscalc.NumeroNFe like '%" & SQLTexto(txtNotaFiscal.Text) & "%' "
        End If
        If dtCDataInicio.Checked = True Then
            vlWhere += "And fiscalc.DataEntrada >= '" & cFormat.DataMySQL(dtCDataInicio.Value) & "' "
        End If
        If dtCDataFinal.Checked = True Then
            ' Appends 23:59:59 so the whole final day is included; the start date has no time, so
            ' it begins at midnight.
            vlWhere += "And fiscalc.DataEntrada <= '" & cFormat.DataMySQL(dtCDataFinal.Value) & " 23:59:59' "
        End If

        ' This filter names fiscali, so every query that uses this clause must bring fiscali into
        ' the FROM. Atualiza_grdCompras joins it only when a product is set, and
        ' Atualiza_grdNotasProd selects from it directly.
        If lblProduto.Text <> "" Then
            vlWhere += "And fiscali.CodigoProduto = '" & SQLTexto(txtProduto.Text) & "' "
        End If

        Return vlWhere
    End Function

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        ' Dispatches on the caption, so these strings must match exactly what the tab buttons,
        ' Limpa_Tela and Atualiza_grdNotasProd write.
        Select Case lblAba.Text
            Case "por Notas Fiscais"
                Call Atualiza_grdCompras()
            Case "por Produtos"
                Call Atualiza_grdNotasProd()
            Case Else
        End Select
    End Sub

    Private Sub Atualiza_grdCompras()
        Dim vlWhere As String = ""

        vlWhere = Config_Where()
        If lblProduto.Text <> "" Then
            ' With a product filter, the join yields one row per matching item, so Group By
            ' fiscalc.Id collapses them back to one row per invoice. The clause is appended after
            ' the WHERE text because SQL requires that order.
            vlWhere += " Group By fiscalc.Id Order By fiscalc.Id Desc"
        End If

        Dim vlLeft As String = ""
        If lblProduto.Text <> "" Then
            ' Items link to headers through Id_Referencia = "NFC-" plus the header Id, so header
            ' 123 matches "NFC-123".
            vlLeft += "LEFT JOIN fiscali ON fiscali.Id_Referencia = CONCAT('NFC-', fiscalc.Id) "
        End If

        Dim vlSQL As String = ""
        vlSQL += "Select fiscalc.* from fiscalc "
        vlSQL += vlLeft
        vlSQL += vlWhere
        Dim vlTable As DataTable = vlADOCom.FillTable(vlSQL)
        cGridview.Fill(grdCompras, vlTable, Nothing)

        ' Both detail grids read grdCompras' current row, so they must run after the grid is
        ' filled.
        Call Atualiza_GrdProduto()
        Call Atualiza_GrdConta()

        Call Pinta_grdCompras()
    End Sub

    ''' <summary>
    ''' Sums colnfTotalNF over every row by parsing its formatted text through cFormat.Moeda, greys
    ''' the access-key column, and then writes a summary with singular wording for exactly one note.
    ''' </summary>
    Private Sub Pinta_grdCompras()
        Dim vlTotal As Double = 0
        For vlRow = 0 To grdCompras.Rows.Count - 1
            vlTotal += CDbl(cFormat.Moeda(grdCompras.Rows(vlRow).Cells("colnfTotalNF").FormattedValue, "0,00", -1))
            grdCompras.Rows(vlRow).Cells("colnfChaveNFe").Style.ForeColor = Color.Gray
            grdCompras.Rows(vlRow).Cells("colnfChaveNFe").Style.Font = New Font("Segoe UI", 9)
        Next

        If grdCompras.Rows.Count = 0 Then
            lblResumo.Text = "Nenhuma nota encontrada"
        Else
            If grdCompras.Rows.Count = 1 Then
                lblResumo.Text = "1 nota, no valor total de R$ " & cFormat.Moeda(vlTotal, "0,00", -1)
            Else
                lblResumo.Text = grdCompras.Rows.Count & " notas, no valor total de R$ " & cFormat.Moeda(vlTotal, "0,00", -1)
            End If
        End If
    End Sub


    Private Sub Atualiza_GrdProduto()
        ' With no invoices there is no current row to read, so the item grid is just emptied.
        If grdCompras.Rows.Count <= 0 Then
            With grdProdutos
                .Rows.Clear()
            End With
        Else
            Dim vlWhere As String = ""

            ' Items of the current invoice use the "NFC-" prefix; its payables in
            ' Atualiza_GrdConta use "OFC-" with the same Id.
            vlWhere += "Where Id_Referencia = 'NFC-" & grdCompras.Rows(grdCompras.CurrentRow.Index).Cells("colnfId").FormattedValue & "' "

            Dim vlLeft As String = ""

            Dim vlSQL As String = ""
            ' QtdTotal is quantity times units per package, so 3 boxes of 12 give 36.
            vlSQL += "Select *, (quantidade * quantidadeembalagem) as QtdTotal from fiscali "
            vlSQL += vlLeft
            vlSQL += vlWhere
            Dim vlTable As DataTable = vlADOCom.FillTable(vlSQL)
            cGridview.Fill(grdProdutos, vlTable, Nothing)
        End If
    End Sub
    Private Sub Atualiza_GrdConta()
        If grdCompras.Rows.Count <= 0 Then
            With grdContas
                .Rows.Clear()
            End With
        Else
            Dim vlWhere As String = ""

            vlWhere += "Where Id_Referencia = 'OFC-" & grdCompras.Rows(grdCompras.CurrentRow.Index).Cells("colnfId").FormattedValue & "' "

            Dim vlLeft As String = ""

            Dim vlSQL As String = ""
            vlSQL += "Select * from Contas_rp "
            vlSQL += vlLeft
            vlSQL += vlWhere
            Dim vlTable As DataTable = vlADOCom.FillTable(vlSQL)
            cGridview.Fill(grdContas, vlTable, Nothing)
        End If
    End Sub
#End Region

#Region "Fornecedor"
    ''' <summary>
    ''' Configures the shared pGeral lookup for the clientes table, searching by Nome, and shows it
    ''' modally. It then takes the chosen code, disposes the dialog and resolves the code into the
    ''' supplier fields.
    ''' </summary>
    Private Sub btnFindFornec_Click(sender As Object, e As EventArgs) Handles btnFindFornec.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Fornecedores"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"
        cForms.OpenModal(pGeral)

        txtFornecedor.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        Call Procura_FornecedorCodigo()

        ' Selects the main form and then this one, so focus returns here after the modal dialog.
        fPrincipal.Select()
        Me.Select()
    End Sub
    Private Sub Procura_FornecedorCodigo()
        txtFornecedor.Text = cFormat.Digito6(txtFornecedor.Text)
        ' The label is cleared before the query, so the supplier filter in Config_Where stays off
        ' until a found row's Nome is written back.
        lblFornecedor.Text = ""
        Dim vlWhere As String = "Where Codigo = '" & SQLTexto(txtFornecedor.Text) & "' "
        Dim vlLeft As String = ""

        Dim vlSQL As String = ""
        vlSQL += "Select * from clientes "
        vlSQL += vlLeft
        vlSQL += vlWhere

        Dim vlRow As DataRow = vlADOCom.FindRow(vlSQL)

        txtFornecedor.Text = vlRow("Codigo").ToString
        txtCPF.Text = vlRow("CPF").ToString

        lblFornecedor.Text = vlRow("Nome").ToString
    End Sub
    Private Sub Procura_FornecedorCPF()
        txtCPF.Text = cFormat.Format_CPFCNPJ(txtCPF.Text, False)
        ' An unchanged, non-empty CPF returns early and keeps the current supplier; an empty CPF
        ' still runs the query.
        If txtCPF.Text = txtCPF.TextAnterior And txtCPF.Text <> "" Then
            Exit Sub
        End If

        lblFornecedor.Text = ""
        Dim vlWhere As String = "Where CPF = '" & SQLTexto(txtCPF.Text) & "' "
        Dim vlLeft As String = ""

        Dim vlSQL As String = ""
        vlSQL += "Select * from clientes "
        vlSQL += vlLeft
        vlSQL += vlWhere

        Dim vlRow As DataRow = vlADOCom.FindRow(vlSQL)

        ' Both boxes are rewritten from the found row, so the code and CPF always describe the
        ' same supplier.
        txtFornecedor.Text = vlRow("Codigo").ToString
        txtCPF.Text = vlRow("CPF").ToString

        lblFornecedor.Text = vlRow("Nome").ToString
    End Sub
    Private Sub txtFornecedor_TextChangeComplete(sender As Object, e As EventArgs) Handles txtFornecedor.TextChangeComplete
        Call Procura_FornecedorCodigo()
    End Sub
    Private Sub txtCPF_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Call Procura_FornecedorCPF()
    End Sub
#End Region

#Region "Edição Produto"
    Private Sub btnFindProd_Click(sender As Object, e As EventArgs) Handles btnFindProd.Click
        ' Unlike the supplier lookup, no query follows: the code and description are copied
        ' straight from the product search form.
        cForms.OpenModal(fConsultaProdutos)

        txtProduto.Text = fConsultaProdutos.lblCodigo.Text
        lblProduto.Text = fConsultaProdutos.lblDescricao.Text

        fPrincipal.Select()
        Me.Select()
    End Sub
    Private Sub Procura_Produto()
        txtProduto.Text = cFormat.Digito6(txtProduto.Text)
        ' An unchanged, non-empty code returns early and keeps the current description.
        If txtProduto.Text = txtProduto.TextAnterior And txtProduto.Text <> "" Then
            Exit Sub
        End If
        lblProduto.Text = ""

        Dim vlWhere As String = "Where CodigoProduto = '" & SQLTexto(txtProduto.Text) & "' "
        Dim vlLeft As String = ""

        Dim vlSQL As String = ""
        vlSQL += "Select * from produtos "
        vlSQL += vlLeft
        vlSQL += vlWhere

        Dim vlRow As DataRow = vlADOCom.FindRow(vlSQL)

        txtProduto.Text = vlRow("CodigoProduto").ToString
        lblProduto.Text = vlRow("Descricao").ToString
    End Sub
    Private Sub txtProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtProduto.TextChangeComplete
        Call Procura_Produto()
    End Sub
#End Region

#Region "Tabs das Abas"
    Private Sub btnANotas_Click(sender As Object, e As EventArgs) Handles btnANotas.Click
        ' Each tab button sets both the page and the caption that btnAtualizar dispatches on.
        tabAbas.SelectedTab = TabPage1
        lblAba.Text = "por Notas Fiscais"
    End Sub

    Private Sub btnAProdutos_Click(sender As Object, e As EventArgs) Handles btnAProdutos.Click
        tabAbas.SelectedTab = TabPage2
        lblAba.Text = "por Produtos"
    End Sub

    Sub Atualiza_grdNotasProd()

        ' A product is required here, and Config_Where then adds the fiscali.CodigoProduto filter,
        ' so the grid lists only that product's item rows.
        If lblProduto.Text = "" Then
            ShowAlert("Deve ser selecionado um produto.", PNAlertType.Warning, "")
            Exit Sub
        End If

        tabAbas.SelectedTab = TabPage2
        lblAba.Text = "por Produtos"

        btnAProdutos.PN_Checked = True

        Dim vlWhere As String = Config_Where()

        Dim vlLeft As String = ""
        ' Here fiscali is the base table and fiscalc is joined, the reverse of
        ' Atualiza_grdCompras. The header filters from Config_Where still apply through this join.
        vlLeft += "Left join fiscalc on fiscali.Id_Referencia = Concat('NFC-', fiscalc.Id) "

        Dim vlSQL As String = ""
        vlSQL += "Select fiscali.*, fiscalc.CodigoParticipante, "
        vlSQL += "fiscalc.NomeParticipante, fiscalc.DataEntrada, fiscalc.NumeroNfe "
        vlSQL += "from fiscali "
        vlSQL += vlLeft
        vlSQL += vlWhere
        Dim vlTable As DataTable = vlADOCom.FillTable(vlSQL)
        cGridview.Fill(grdNotasProd, vlTable, Nothing)
        ' No total is computed for this view, so the summary left by the invoice search is
        ' blanked.
        lblResumo.Text = ""
    End Sub
#End Region

    Private Sub btnProdutos_Click(sender As Object, e As EventArgs) Handles btnProdutos.Click
        cForms.openChildForm(fProdutosCad)
    End Sub

    Private Sub grdCompras_SelectionChanged(sender As Object, e As EventArgs) Handles grdCompras.SelectionChanged
        ' Each selection change re-queries both detail grids for the new current row.
        Call Atualiza_GrdProduto()
        Call Atualiza_GrdConta()
    End Sub

    Private Sub btnExcluirNF_Click(sender As Object, e As EventArgs) Handles btnExcluirNF.Click
        If IsNothing(grdCompras.CurrentRow) Then
            Exit Sub
        End If

        ' The default button is No (vbDefaultButton2), so pressing Enter at the prompt cancels.
        Dim vlResp As MsgBoxResult = MsgBox("Confirma a exclusão da compra ?", vbQuestion + vbYesNo + vbDefaultButton2, "Confirmação de exclusão")

        If vlResp = vbNo Then Exit Sub

        ' The Id is read before the grid is refreshed, since the refresh replaces the current row.
        Dim vlId As String = grdCompras.CurrentRow.Cells("colnfId").FormattedValue
        ExcluirCompra(vlId)
        Call Atualiza_grdCompras()
    End Sub

    Private Sub ExcluirCompra(varID As String)
        ' Deletes the header first. Item rows are then read by their "NFC-" reference, which does
        ' not need the header row.
        vlADOCom.Comando_SQL("Delete from fiscalc Where id = '" & varID & "'", False)

        Dim vlTableP As DataTable = vlADOCom.FillTable("FiscalI", "Id_Referencia = 'NFC-" & varID & "' ")

        For vlRow = 0 To vlTableP.Rows.Count - 1
            Dim vlCodigoP As String = vlTableP.Rows(vlRow)("CodigoProduto").ToString
            ' Quantity times package units gives the stock exit, so 2 × 6 posts 12 units. The "S"
            ' movement is tagged "NFI-" plus the item ID.
            Dim vlQtd As Double = vlTableP.Rows(vlRow)("Quantidade").ToString * vlTableP.Rows(vlRow)("QuantidadeEmbalagem").ToString
            Dim vlIDF As String = vlTableP.Rows(vlRow)("ID").ToString

            Call cBDEstoque.Produtos_MovEstoque(vlADOCom, "NFI-" & vlIDF, Now(), vLoja, vlCodigoP, vlQtd, "S", "Exc. compra", " ", 0)
        Next

        'ExcluirDuplic
        Dim vlTableD As DataTable = vlADOCom.FillTable("Contas_RP", "Id_Referencia = 'OFC-" & varID & "' ")
        For vlRow = 0 To vlTableD.Rows.Count - 1
            Dim vlConta As New cContasRP.Conta
            vlConta.Id = vlTableD.Rows(vlRow)("ID")
            ' Each payable linked by "OFC-" gets only its Id and Situacao "80" set before
            ' Grava_Conta saves it.
            vlConta.Situacao = "80"
            Call cContasRP.Grava_Conta(vlConta, vlADOCom)
        Next

        ShowAlert("Compra excluída.", PNAlertType.Success, "")
    End Sub


    ''' <summary>
    ''' Opens the labels form and adds each product of the current invoice to it. The quantity is
    ''' copied into the row second from the end, which the code treats as the row just added; any
    ''' error there is swallowed and that row keeps its quantity.
    ''' </summary>
    Private Sub Gera_Etiquetas()
        cForms.openChildForm(fProdutosEtiquetas)

        For vlRow = 0 To grdProdutos.Rows.Count - 1
            Dim vlCodigo As String = grdProdutos.Rows(vlRow).Cells("colpCodigo").FormattedValue
            fProdutosEtiquetas.Procura_Produto(vlCodigo, -1)
            Try
                fProdutosEtiquetas.grdProdutos.Rows(fProdutosEtiquetas.grdProdutos.Rows.Count - 2).Cells("colbQuantidade").Value = grdProdutos.Rows(vlRow).Cells("colpQuantidade").FormattedValue
            Catch ex As Exception

            End Try
        Next
    End Sub

    Private Sub btnEtiquetas_Click(sender As Object, e As EventArgs) Handles btnEtiquetas.Click
        Call Gera_Etiquetas()
    End Sub

    Private Sub btnAImprimir_Click(sender As Object, e As EventArgs) Handles btnAImprimir.Click
        ' The button stays disabled while the report is built, so a second click can't start
        ' another.
        btnAImprimir.Enabled = False
        Dim vldtVendas = New cPDF

        ' The report receives the form's field values as JSON and grdCompras' rows as a table.
        ' Both are merged into the HTML template under the application folder, and the result is
        ' opened as a PDF.
        vldtVendas.JSonObj = cForms.Form2JSon(Me)
        vldtVendas.DatatableObj.Add(cForms.GridviewToDataTable(grdCompras, -1))
        vldtVendas.Imprime_HTML(Funcoes.App_Path() & "\Relatorios\Estoque\PDF3-Compras.html")
        vldtVendas.PDFOpen(vldtVendas.HTMLMascara, True)

        btnAImprimir.Enabled = True
    End Sub

    Private Sub grdCompras_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdCompras.CellClick
    End Sub
End Class
