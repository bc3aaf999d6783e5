' Shows and maintains several stock views on one form: a minimum-stock grid that can be
' recalculated from sales history, a promotions grid, a negative-stock grid, PDF reports built
' from HTML templates, and a replay of stock movements into balances. Preenche_grdMinios loads
' products, and Pinta_grdMinimos derives the shortage column from them. btnRecalcular_Click
' reloads that grid and overwrites minimums from average daily sales, and btnGravar_Click writes
' back only the rows whose colbGravar cell is not "0". The colbGravar flag is shared by painting,
' recalculating, cell editing and saving. The group filter depends on lblGrupo, which only
' Procura_GrupoInt fills.
Partial Public Class fEstoque
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares text for a single-quoted SQL literal by escaping backslashes and doubling quotes,
    ''' so O'Neil becomes O''Neil and a\b becomes a\\b; Nothing gives an empty string, never an
    ''' exception.
    ''' </summary>
    Private Function SqlTexto(ByVal vTexto As String) As String
        If vTexto Is Nothing Then
            Return ""
        End If
        Return vTexto.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reloads grdMinimos from the products table with the optional minimum and group filters, then
    ''' repaints the derived columns.
    ''' </summary>
    Private Sub Preenche_grdMinios()
        lblStatus.Text = "Pesquisando estoque mínimo..."
        ' DoEvents lets the status label repaint before the blocking query runs.
        Application.DoEvents()
        grdMinimos.Rows.Clear()

        ' The always-true base condition lets every later filter be appended with a leading "and".
        Dim vWe As String = "Where produtos.Id <> '' "

        ' With chkMinimos on, only products with a positive minimum that their total stock does
        ' not exceed are listed; minimum 10 and total 10 is included.
        If chkMinimos.Checked Then
            vWe = vWe & " and EstoqueMinimo > 0 and EstoqueMinimo >= EstoqueTotal "
        End If

        ' The filter applies only when lblGrupo holds a description set by a successful lookup.
        ' LIKE with a trailing % is a prefix match, so code 01 also matches group 0105.
        If Not lblGrupo.Text = "" Then
            vWe = vWe & " and Grupo like '" & SqlTexto(Me.txtGrupoInterno.Text) & "%' "
        End If

        Dim vWhereCusto As String = ""

        Dim vSQL As String = "Select * "
        vSQL = vSQL & "from produtos "
        vSQL = vSQL & vWhereCusto & vWe
        Dim vC As DataTable = vlADOCom.FillTable(vSQL)

        ' The grid stays hidden while it is filled and painted, and is shown again only after
        ' every row is done.
        grdMinimos.Visible = False
        mForms.cGridview.Fill(grdMinimos, vC, lblStatus)
        mForms.cGridview.PaintReadOnly(grdMinimos, Nothing)
        Pinta_grdMinimos()
        grdMinimos.Visible = True

        lblStatus.Text = ""
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' For rows where both stock cells are numeric and the minimum is above zero, colbFalta gets
    ''' the shortfall. With total 3 and minimum 10, (3 - 10) * -1 = 7, shown bold in firebrick. When
    ''' the total reaches the minimum, the cell is blanked. Rows with a zero or non-numeric minimum
    ''' keep whatever colbFalta already held.
    ''' </summary>
    Private Sub Pinta_grdMinimos()
        For vcont As Integer = 0 To Me.grdMinimos.Rows.Count - 1
            Dim vFontBold As New System.Drawing.Font("Segoe UI", 12, FontStyle.Bold)
            If IsNumeric(Me.grdMinimos.Rows(vcont).Cells("colbEstoqueTotal").FormattedValue) And
               IsNumeric(Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue) Then
                ' Multiplying by 1 forces a numeric comparison of the formatted text instead of a
                ' string comparison, where "9" would sort above "10".
                If Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue * 1 > 0 Then
                    If Me.grdMinimos.Rows(vcont).Cells("colbEstoqueTotal").FormattedValue * 1 < Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue Then
                        Me.grdMinimos.Rows(vcont).Cells("colbFalta").Value = (Me.grdMinimos.Rows(vcont).Cells("colbEstoqueTotal").FormattedValue * 1 - Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue) * -1
                        Me.grdMinimos.Rows(vcont).Cells("colbFalta").Style.Font = vFontBold
                        Me.grdMinimos.Rows(vcont).Cells("colbFalta").Style.ForeColor = Color.Firebrick
                    Else
                        Me.grdMinimos.Rows(vcont).Cells("colbFalta").Value = ""
                    End If
                End If
            End If

            ' A blank flag becomes "0" so btnGravar_Click skips rows that were never edited or
            ' recalculated.
            If Me.grdMinimos.Rows(vcont).Cells("colbGravar").FormattedValue = "" Then
                Me.grdMinimos.Rows(vcont).Cells("colbGravar").Value = "0"
            End If

        Next
    End Sub

    ''' <summary>
    ''' Configures the shared search dialog for product groups, shows it modally, and takes the
    ''' picked code from its lblCodigo before disposing it.
    ''' </summary>
    Private Sub btnFindGI_Click(sender As Object, e As EventArgs) Handles btnFindGI.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "descricao"
        mForms.cForms.OpenModal(pGeral)
        Me.txtGrupoInterno.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        ' Selecting the main form and then this one brings focus back here after the modal dialog
        ' closes.
        fPrincipal.Select()
        Me.Select()
        Me.txtGrupoInterno.SetFocus()
        ' Validates the returned code and fills lblGrupo, which switches the group filter on.
        Procura_GrupoInt()
    End Sub
    ''' <summary>
    ''' Clearing lblGrupo first means an empty code leaves the group filter off in both the listing
    ''' and the sales query.
    ''' </summary>
    Public Sub Procura_GrupoInt()
        Me.lblGrupo.Text = ""
        If Me.txtGrupoInterno.Text = "" Then
            Exit Sub
        End If
        ' The code is normalised by cFormat.SubGrupo before the lookup and written back to the
        ' textbox.
        Me.txtGrupoInterno.Text = cFormat.SubGrupo(Me.txtGrupoInterno.Text)
        Dim vRProduto As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & SqlTexto(Me.txtGrupoInterno.Text) & "'")
        ' The description is read from vlADOCom.vRow, the row held by the data object after
        ' FindRow.
        Me.lblGrupo.Text = vlADOCom.vRow("Descricao").ToString
    End Sub

    ''' <summary>
    ''' Repeats the group lookup each time typing in the code box completes.
    ''' </summary>
    Private Sub txtGrupoInterno_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoInterno.TextChangeComplete
        Procura_GrupoInt()
    End Sub


    ''' <summary>
    ''' Saves EstoqueMinimo for every flagged row with a numeric minimum, looking each product up by
    ''' Id. The write happens only when vlADOCom.vIDNew is False after that lookup.
    ''' </summary>
    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click

        For vcont As Integer = 0 To Me.grdMinimos.Rows.Count - 1
            ' The status shows the rows still left: with 10 rows, position 3 shows 6.
            lblStatus.Text = "Gravando mínimos... " & Me.grdMinimos.Rows.Count - 1 - vcont
            Application.DoEvents()
            If Me.grdMinimos.Rows(vcont).Cells("colbGravar").FormattedValue = "0" Then
                Continue For
            End If
            If Not IsNumeric(Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue) Then
                Continue For
            End If
            Dim vID As String = Me.grdMinimos.Rows(vcont).Cells("colbId").FormattedValue
            Dim vRProduto As DataRow = vlADOCom.FindRow("produtos", "ID = '" & SqlTexto(vID) & "'")
            If vlADOCom.vIDNew = False Then
                vRProduto("EstoqueMinimo") = Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue
                vlADOCom.UpdateRow(Nothing)
            End If
        Next
        lblStatus.Text = ""
        Application.DoEvents()
        mPNAlert.ShowAlert("Mínimos gravados.", mPNAlert.PNAlertType.Success, "")
    End Sub

    ''' <summary>
    ''' Reloads the minimum grid, sums sales per product over the chosen dates, and sets each
    ''' minimum to the daily average times the days in txtDiasMin. For example, 60 units over 30
    ''' days gives 2.000 per day, and 20 days gives 40. Changed rows are bolded and flagged for
    ''' saving.
    ''' </summary>
    Private Sub btnRecalcular_Click(sender As Object, e As EventArgs) Handles btnRecalcular.Click

        Call Preenche_grdMinios()

        If Me.grdMinimos.Rows.Count > 0 Then

            Dim vFontBold As New System.Drawing.Font("Segoe UI", 12, FontStyle.Bold)


            lblStatus.Text = "Pesquisando vendas..."
            Application.DoEvents()

            ' Item rows are kept when their header's operation date falls inside the whole-day
            ' range and its type code starts with V. The group prefix filter is added as in the
            ' product listing.
            Dim vWe As String = "Where opinternai.Id <> '' "
            vWe = vWe & "And opinternac.DataOperacao >= '" & cFormat.DataMySQL(Me.dtMinDataInicio.Value) & " 00:00:00' "
            vWe = vWe & "And opinternac.DataOperacao <= '" & cFormat.DataMySQL(Me.dtMinDataFinal.Value) & " 23:59:59' "
            vWe = vWe & "And opinternac.CodigoTipoOp like 'V%' "
            If Not Me.lblGrupo.Text = "" Then
                vWe = vWe & "And produtos.Grupo like '" & SqlTexto(Me.txtGrupoInterno.Text) & "%' "
            End If
            ' Grouping by product code makes COUNT and SUM give one total per product.
            vWe = vWe & "GROUP BY produtos.CodigoProduto "

            ' Items reach their header through Id_Referencia, which holds 'OPC-' plus the header
            ' Id, so header 57 matches 'OPC-57'.
            Dim vWhereCusto As String = "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "
            vWhereCusto = vWhereCusto & "LEFT JOIN produtos ON produtos.CodigoProduto = opinternai.CodigoProduto "

            Dim vSQL As String = "SELECT opinternai.*, produtos.Descricao, "
            vSQL = vSQL & "COUNT(opinternai.Id) AS 'QtdVendasP', SUM(opinternai.Quantidade) AS 'TotalVendasQ' "
            vSQL = vSQL & "FROM opinternai "
            vSQL = vSQL & vWhereCusto & vWe
            Dim vC As DataTable = vlADOCom.FillTable(vSQL)

            ' The day count includes both ends, so the 1st to the 30th gives 29 + 1 = 30.
            Dim vQtdDias As Integer = DateDiff(DateInterval.Day, Me.dtMinDataInicio.Value, Me.dtMinDataFinal.Value) + 1

            For vcont As Integer = 0 To Me.grdMinimos.Rows.Count - 1
                lblStatus.Text = "Recalculando mínimos... " & vcont
                Application.DoEvents()

                ' An Integer, so the Double product is rounded on assignment with banker's
                ' rounding: 0.125 * 20 = 2.5 becomes 2.
                Dim vEstoqueMinimo As Integer = 0
                Dim vCodProduto As String = Me.grdMinimos.Rows(vcont).Cells("colbCodigoProduto").FormattedValue
                Dim vCodProdutoExiste As Boolean = False
                ' Each grid row scans the whole sales table for its product code.
                For i As Integer = 0 To vC.Rows.Count - 1
                    If vCodProduto = vC.Rows(i)("CodigoProduto").ToString Then
                        vCodProdutoExiste = True

                        ' The average is rounded to three decimals before it is multiplied.
                        Dim vMedia As Double = Format(vC.Rows(i)("TotalVendasQ").ToString / vQtdDias, "0.000")

                        ' txtDiasMin is converted implicitly; btnAbaRecalcular_Click resets it to
                        ' 20 when it is not numeric.
                        vEstoqueMinimo = vMedia * Me.txtDiasMin.Text

                        ' A numeric minimum is replaced and flagged only when the new value
                        ' differs, but a non-numeric one is always overwritten.
                        If IsNumeric(Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue) Then
                            If Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue <> vEstoqueMinimo Then
                                Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").Value = vEstoqueMinimo
                                Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").Style.Font = vFontBold
                                Me.grdMinimos.Rows(vcont).Cells("colbGravar").Value = "1"
                            End If
                        Else
                            Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").Value = vEstoqueMinimo
                            Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").Style.Font = vFontBold
                            Me.grdMinimos.Rows(vcont).Cells("colbGravar").Value = "1"
                        End If

                    End If
                Next

                ' With chkZerarSemVendas on, products with no sales in the range get a minimum of
                ' 0 and are flagged, unless it already shows "0".
                If Me.chkZerarSemVendas.Checked And vCodProdutoExiste = False Then
                    If Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").FormattedValue <> "0" Then
                        Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").Value = "0"
                        Me.grdMinimos.Rows(vcont).Cells("colbEstoqueMinimo").Style.Font = vFontBold
                        Me.grdMinimos.Rows(vcont).Cells("colbGravar").Value = "1"
                    End If
                End If

            Next
        End If

        lblStatus.Text = ""
        Application.DoEvents()
        ' Repainting recomputes colbFalta against the new minimums and sets blank flags to "0".
        Pinta_grdMinimos()
        tabMin.SelectedTab = TabPage5
    End Sub

    ''' <summary>
    ''' Ensures the days field is numeric before the recalculation tab is shown.
    ''' </summary>
    Private Sub btnAbaRecalcular_Click(sender As Object, e As EventArgs) Handles btnAbaRecalcular.Click
        If Not IsNumeric(Me.txtDiasMin.Text) Then
            Me.txtDiasMin.Text = "20"
        End If
        tabMin.SelectedTab = TabPage6
    End Sub

    Private Sub btnAbaMinVoltar_Click(sender As Object, e As EventArgs) Handles btnAbaMinVoltar.Click
        tabMin.SelectedTab = TabPage5
    End Sub

    ''' <summary>
    ''' Any finished edit flags the current row for saving. The row is taken from CurrentRow, not
    ''' from the event arguments.
    ''' </summary>
    Private Sub grdMinimos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdMinimos.CellEndEdit
        Dim vLinha As Integer = Me.grdMinimos.CurrentRow.Index
        Me.grdMinimos.Rows(vLinha).Cells("colbGravar").Value = "1"
    End Sub

    Private Sub btnAPromo_Click(sender As Object, e As EventArgs) Handles btnAPromo.Click
        Pesquisa_Promocoes()
    End Sub

    Private Sub btnAtuPromocoes_Click(sender As Object, e As EventArgs) Handles btnAtuPromocoes.Click
        Pesquisa_Promocoes()
    End Sub

    ''' <summary>
    ''' Writes NULL over zero promotion prices in the database first, so the "is not null" filter
    ''' drops them. It then lists up to 2000 products, ordered by promotion end date and
    ''' description.
    ''' </summary>
    Public Sub Pesquisa_Promocoes()
        lblStatus.Text = "Pesquisando promoções..."
        Application.DoEvents()
        vlADOCom.Comando_SQL("Update produtos set precopromocao = Null where precopromocao = 0", False)
        btnAPromo.PN_Checked = True
        Me.tabAbas.SelectedTab = TabPage4

        Dim vWe As String = " Where produtos.precopromocao is not null "

        vWe = vWe & "Order by DataFimPromocao, Descricao limit 2000"

        Dim vWhereCusto As String = ""
        Dim vSQL As String = "Select produtos.* from produtos "
        vSQL = vSQL & vWhereCusto & vWe
        Dim vTableProdutos As DataTable = vlADOCom.FillTable(vSQL)

        mForms.cGridview.Fill(grdPromocoes, vTableProdutos, Nothing)

        Pinta_grdPromo()
        lblStatus.Text = ""
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Every row starts as "Em Promoção" in green. A past exit date makes it "Expirada" in
    ''' firebrick, and a future entry date makes it "Agendada" in orange. The entry check runs
    ''' second, so it wins when both apply, and only rows still in promotion get bold status text.
    ''' </summary>
    Private Sub Pinta_grdPromo()
        For vcont As Integer = 0 To Me.grdPromocoes.Rows.Count - 1
            Dim vFontBold As New System.Drawing.Font("Segoe UI", 12, FontStyle.Bold)
            Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Value = "Em Promoção"
            Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.ForeColor = Color.DarkGreen

            If IsDate(grdPromocoes.Rows(vcont).Cells("colPSaida").FormattedValue) Then
                If CDate(grdPromocoes.Rows(vcont).Cells("colPSaida").FormattedValue) < Date.Now Then
                    Me.grdPromocoes.Rows(vcont).Cells("colPSaida").Style.ForeColor = Color.Firebrick
                    Me.grdPromocoes.Rows(vcont).Cells("colPPromocao").Style.ForeColor = Color.Firebrick
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.ForeColor = Color.Firebrick
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Value = "Expirada"
                End If
            End If
            If IsDate(grdPromocoes.Rows(vcont).Cells("colPEntrada").FormattedValue) Then
                If CDate(grdPromocoes.Rows(vcont).Cells("colPEntrada").FormattedValue) > Date.Now Then
                    Me.grdPromocoes.Rows(vcont).Cells("colPEntrada").Style.ForeColor = Color.DarkOrange
                    Me.grdPromocoes.Rows(vcont).Cells("colPPromocao").Style.ForeColor = Color.DarkOrange
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.ForeColor = Color.DarkOrange
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Value = "Agendada"
                End If
            End If

            If Me.grdPromocoes.Rows(vcont).Cells("colPStatus").FormattedValue = "Em Promoção" Then
                Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.Font = vFontBold
            End If
        Next
    End Sub
    ''' <summary>
    ''' Builds a PDF from the promotion HTML template when the file exists, otherwise warns with the
    ''' path. The button is re-enabled on both paths.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click

        Dim vImpHtml As String = mBDRaldevel.Config_VeltaTia2("NFe-ImpressoraPadrao", "", True, False)
        Dim vArquivo As String = Funcoes.App_Path() & "\Relatorios\Produtos\PDF2-Promocao.html"
        If IO.File.Exists(vArquivo) Then
            btnImprimir.Enabled = False
            lblStatus.Text = "Gerando relatório..."
            Application.DoEvents()
            Dim vPDF_Contrato As New Veltatia_PDF_Form
            vPDF_Contrato.GeraPDF(Me, vArquivo)
            vPDF_Contrato.PDF_Open(vArquivo)
        Else
            mPNAlert.ShowAlert("Relatório indisponível.", mPNAlert.PNAlertType.Warning, vArquivo)
        End If
        btnImprimir.Enabled = True
        lblStatus.Text = ""
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Same flow as the promotion report, but with the minimum-stock template.
    ''' </summary>
    Private Sub btnRelMinimo_Click(sender As Object, e As EventArgs) Handles btnRelMinimo.Click

        Dim vImpHtml As String = mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-A4", "", True, False)
        Dim vArquivo As String = Funcoes.App_Path() & "\Relatorios\Produtos\PDF2-EstoqueMinimo.html"
        If IO.File.Exists(vArquivo) Then
            btnRelMinimo.Enabled = False
            lblStatus.Text = "Gerando relatório..."
            Application.DoEvents()
            Dim vPDF_Contrato As New Veltatia_PDF_Form
            vPDF_Contrato.GeraPDF(Me, vArquivo)
            vPDF_Contrato.PDF_Open(vArquivo)

        Else
            mPNAlert.ShowAlert("Relatório indisponível", mPNAlert.PNAlertType.Warning, vArquivo)
        End If
        btnRelMinimo.Enabled = True
        lblStatus.Text = ""
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' Writes '0' into null quantities in both stock columns, then lists products where either
    ''' column is below zero, ordered by description.
    ''' </summary>
    Public Sub Pesquisa_Negativos()
        lblStatus.Text = "Pesquisando produtos negativos..."
        Application.DoEvents()
        vlADOCom.Comando_SQL("Update produtos set EstQuantidade_000001 = '0' where EstQuantidade_000001 is null", False)
        vlADOCom.Comando_SQL("Update produtos set EstQuantidade_000002 = '0' where EstQuantidade_000002 is null", False)
        btnANegativos.PN_Checked = True
        Me.tabAbas.SelectedTab = TabPage10

        Dim vWe As String = " Where produtos.EstQuantidade_000001 < 0 or EstQuantidade_000002 < 0 "

        vWe = vWe & "Order by Descricao"

        Dim vWhereCusto As String = ""
        Dim vSQL As String = "Select produtos.* from produtos "
        vSQL = vSQL & vWhereCusto & vWe
        Dim vTableProdutos As DataTable = vlADOCom.FillTable(vSQL)

        mForms.cGridview.Fill(grdNegativos, vTableProdutos, Nothing)

        Pinta_grdNegativos()
        lblStatus.Text = ""
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Applies the same status, colour and bold rules as Pinta_grdPromo to each row of
    ''' grdPromocoes.
    ''' </summary>
    Private Sub Pinta_grdNegativos()
        For vcont As Integer = 0 To Me.grdPromocoes.Rows.Count - 1
            Dim vFontBold As New System.Drawing.Font("Segoe UI", 12, FontStyle.Bold)
            Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Value = "Em Promoção"
            Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.ForeColor = Color.DarkGreen

            If IsDate(grdPromocoes.Rows(vcont).Cells("colPSaida").FormattedValue) Then
                If CDate(grdPromocoes.Rows(vcont).Cells("colPSaida").FormattedValue) < Date.Now Then
                    Me.grdPromocoes.Rows(vcont).Cells("colPSaida").Style.ForeColor = Color.Firebrick
                    Me.grdPromocoes.Rows(vcont).Cells("colPPromocao").Style.ForeColor = Color.Firebrick
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.ForeColor = Color.Firebrick
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Value = "Expirada"
                End If
            End If
            If IsDate(grdPromocoes.Rows(vcont).Cells("colPEntrada").FormattedValue) Then
                If CDate(grdPromocoes.Rows(vcont).Cells("colPEntrada").FormattedValue) > Date.Now Then
                    Me.grdPromocoes.Rows(vcont).Cells("colPEntrada").Style.ForeColor = Color.DarkOrange
                    Me.grdPromocoes.Rows(vcont).Cells("colPPromocao").Style.ForeColor = Color.DarkOrange
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.ForeColor = Color.DarkOrange
                    Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Value = "Agendada"
                End If
            End If

            If Me.grdPromocoes.Rows(vcont).Cells("colPStatus").FormattedValue = "Em Promoção" Then
                Me.grdPromocoes.Rows(vcont).Cells("colPStatus").Style.Font = vFontBold
            End If
        Next
    End Sub

    Private Sub btnANegativos_Click(sender As Object, e As EventArgs) Handles btnANegativos.Click
        Pesquisa_Negativos()
    End Sub
    ''' <summary>
    ''' Passes the form fields as JSON and grdNegativos as a DataTable to cPDF, which fills the
    ''' negative-stock template and opens the result.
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

    ''' <summary>
    ''' The template comes from the cboModRel text, and only "Custo / Venda" switches to the
    ''' cost/sale layout. A missing file shows an error and returns before the button is disabled.
    ''' </summary>
    Private Sub btnImpEstDetalhado_Click(sender As Object, e As EventArgs) Handles btnImpEstDetalhado.Click
        Dim vArquivo As String = Funcoes.App_Path() & "\Relatorios\Produtos\PDF3-EstDetalhado.html"
        Dim vModRel As String = mForms.cCombobox.GetTexto(Me.cboModRel)
        If vModRel = "Custo / Venda" Then
            vArquivo = Funcoes.App_Path() & "\Relatorios\Produtos\PDF3-EstCustoVenda.html"
        End If
        If IO.File.Exists(vArquivo) = False Then
            mPNAlert.ShowAlert("Relatório indisponível.", mPNAlert.PNAlertType.Error, vArquivo)
            Exit Sub
        End If

        Me.btnImpEstDetalhado.Enabled = False
        Me.btnImpEstDetalhado.Text = "Aguarde..."
        Application.DoEvents()

        Dim vPDF As New cPDF
        vPDF.JSonObj = mForms.cForms.Form2JSon(Me)
        vPDF.DatatableObj.Add(mForms.cForms.GridviewToDataTable(Me.grdEDetalhado, -1))
        vPDF.Imprime_HTML(vArquivo)
        vPDF.PDFOpen(vPDF.HTMLMascara, True)

        Me.btnImpEstDetalhado.Enabled = True
        Me.btnImpEstDetalhado.Text = "Imprimir"
    End Sub

    Private Sub btnAtuEstoqueAtual_Click(sender As Object, e As EventArgs) Handles btnAtuEstoqueAtual.Click
        Call Preenche_grdEstoque()
    End Sub

    Private Sub picIcon_Click(sender As Object, e As EventArgs) Handles picIcon.Click
    End Sub
    ''' <summary>
    ''' For each product, replays the movements of the current company in date and then id order. C
    ''' sets the balance outright, E adds and S subtracts, so C 10, E 5, S 3 gives 10, 15 and 12.
    ''' Each running balance is stored in Calc_SaldoEstoque when it differs.
    ''' </summary>
    Private Sub Recalcula_Saldos()
        Dim vSQL As String = "Select CodigoProduto, EstQuantidade_" & vgEmpresaCodigo & ", Id from produtos"
        Dim vTabProd As DataTable = vlADOCom.FillTable(vSQL)
        For vCont As Integer = 0 To vTabProd.Rows.Count - 1
            Dim vProduto As String = vTabProd.Rows(vCont).Item("CodigoProduto").ToString
            Me.lblETotCusto.Text = vProduto & " - " & vTabProd.Rows.Count - 1 - vCont
            Application.DoEvents()
            vSQL = "Select * from produtos_movestoquef "
            vSQL = vSQL & "Where CodigoLoja = '" & vgEmpresaCodigo & "' "
            vSQL = vSQL & "and CodigoProduto = '" & SqlTexto(vProduto) & "' "
            vSQL = vSQL & "Order by DataMovimento, id"
            Dim vTabMovi As DataTable = vlADOCom.FillTable(vSQL)
            Dim vSaldo As Double = 0
            For vCont2 As Integer = 0 To vTabMovi.Rows.Count - 1
                If vTabMovi.Rows(vCont2).Item("TipoES").ToString = "C" Then
                    ' A C movement discards everything before it, so earlier rows affect only
                    ' their own stored running balance.
                    vSaldo = vTabMovi.Rows(vCont2).Item("Quantidade").ToString
                End If
                If vTabMovi.Rows(vCont2).Item("TipoES").ToString = "E" Then
                    vSaldo = vSaldo + vTabMovi.Rows(vCont2).Item("Quantidade").ToString
                End If
                If vTabMovi.Rows(vCont2).Item("TipoES").ToString = "S" Then
                    vSaldo = vSaldo - vTabMovi.Rows(vCont2).Item("Quantidade").ToString
                End If
                If vTabMovi.Rows(vCont2).Item("Calc_SaldoEstoque").ToString * 1 <> vSaldo Then
                    ' The comma is swapped for a dot so the SQL literal uses a dot as decimal
                    ' separator even under comma-decimal cultures.
                    vlADOCom.Comando_SQL("Update produtos_movestoquef set Calc_SaldoEstoque = '" & vSaldo.ToString.Replace(",", ".") & "' Where Id = " & vTabMovi.Rows(vCont2).Item("Id").ToString, False)
                End If
            Next

            ' A stored quantity that is not numeric, or that differs from the replayed balance, is
            ' overwritten, and the old and new values are logged to the text file.
            If IsNumeric(vTabProd.Rows(vCont).Item("EstQuantidade_" & vgEmpresaCodigo).ToString _
                         ) = False OrElse vTabProd.Rows(vCont).Item("EstQuantidade_" & vgEmpresaCodigo).ToString * 1 <> vSaldo Then
                vlADOCom.Comando_SQL("Update produtos set EstQuantidade_" & vgEmpresaCodigo & " = '" & vSaldo.ToString.Replace(",", ".") & "' Where Id = " & vTabProd.Rows(vCont).Item("Id").ToString, False)
                cFile.AddLogArqTXT("Saldo Corrigido : " & vProduto & "   De : " & vTabProd.Rows(vCont).Item("EstQuantidade_" & vgEmpresaCodigo).ToString & "  -> para : " & vSaldo, "")
            End If
        Next
        ' "OK" in the label marks the end of the pass over all products.
        Me.lblETotCusto.Text = "OK"
    End Sub

End Class
