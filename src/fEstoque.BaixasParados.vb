' Handles two areas of the stock form: stock write-offs ("Baixa" movements) with their
' cash-statement entries, and products with no recent sales. For write-offs, edits in grdBaixas go
' straight to the caixa_demonstrativo row whose Id sits in the colBxId cell. Reversal and
' Corrige_Baixas both find cash rows by the reference "Mov-" followed by the stock movement Id.
' The stalled-products search first collects products sold after the chosen date, then lists up to
' 500 other products with their latest movement date. Most lookups call vlADOCom.FindRow and then
' read vlADOCom.vIDNew, treating True as "no matching row".
Imports System.Data.OleDb
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports SolviVo.Controles
Imports SolviVo.mPNAlert

Partial Public Class fEstoque
    Inherits System.Windows.Forms.Form

#Region "Baixas"

    ''' <summary>
    ''' Posts a cash-statement outflow for each 'Baixa' stock movement that has no entry under its
    ''' "Mov-" reference yet, so rerunning it skips movements already posted.
    ''' </summary>
    Private Sub Corrige_Baixas()

        ' The left join keeps movements whose product row is missing; their cost columns are
        ' DBNull, ToString gives "" and IsNumeric fails, so such a movement is posted with value
        ' 0.
        Dim qSQL = "Select produtos_movestoquef.*, produtos.UCusto_NotaFiscalGeral, produtos.MCusto_NotaFiscalGeral from produtos_movestoquef " &
                   "left join produtos on produtos.codigoproduto = produtos_movestoquef.codigoproduto " &
                   "where CodigoHistorico = 'Baixa' "

        Dim vlTab = vlADOCom.FillTable(qSQL)

        For i = 0 To vlTab.Rows.Count - 1
            Dim vlId = vlTab.Rows(i)("Id").ToString

            ' Shows the current Id and how many rows remain; with 10 rows it shows "Id - 9" on the
            ' first pass and "Id - 0" on the last, and DoEvents lets the label repaint inside the
            ' loop.
            lblETotCusto.Text = vlId & " - " & vlTab.Rows.Count - 1 - i
            Application.DoEvents()

            qSQL = "Select * from caixa_demonstrativo Where Id_Referencia = 'Mov-" & vlId & "'"
            Dim vlRow = vlADOCom.FindRow(qSQL)

            ' vIDNew True means no cash row carries this reference, so only missing entries are
            ' created.
            If vlADOCom.vIDNew Then
                ' The product code goes into NumeroDocumento and TipoES "S" marks the entry as an
                ' outflow from the "Estoque" cash account.
                Dim vlMov As New cCaixa.Movimento With {.Id_Referencia = "Mov-" & vlId, .DataMovimento = vlTab.Rows(i)("DataMovimento").ToString,
                                                        .CodigoCaixa = "Estoque", .NomeParticipante = "Rec", .NumeroDocumento = vlTab.Rows(i)("CodigoProduto").ToString,
                                                        .Complemento = vlTab.Rows(i)("Complemento").ToString, .TipoES = "S"}

                ' Uses MCusto when it is numeric and above zero, otherwise UCusto, or 0 when that is
                ' blank too. For example, with MCusto blank, UCusto 2.50 and quantity 4, the value is
                ' 10.00.
                If IsNumeric(vlTab.Rows(i)("MCusto_NotaFiscalGeral").ToString) AndAlso CDbl(vlTab.Rows(i)("MCusto_NotaFiscalGeral").ToString) * 1 > 0 Then
                    vlMov.Valor = CDbl(vlTab.Rows(i)("MCusto_NotaFiscalGeral").ToString) * CDbl(vlTab.Rows(i)("Quantidade").ToString)
                Else
                    vlMov.Valor = If(IsNumeric(vlTab.Rows(i)("UCusto_NotaFiscalGeral").ToString), CDbl(vlTab.Rows(i)("UCusto_NotaFiscalGeral").ToString), 0) * CDbl(vlTab.Rows(i)("Quantidade").ToString)
                End If

                ' The entry is written through vgADOComLoc, while the existence check above used
                ' vlADOCom.
                cCaixa.LancaCaixaDemontrativo(vlMov, vgADOComLoc)
            End If

        Next

        ' Replaces the running counter once every row has been checked.
        lblETotCusto.Text = "OK"

    End Sub

    ''' <summary>
    ''' Reloads the write-off grid, as the refresh button below also does.
    ''' </summary>
    Private Sub btnABaixas_Click(sender As Object, e As EventArgs) Handles btnABaixas.Click
        Preenche_grdBaixas()
    End Sub

    Private Sub btnFindEBPC_Click(sender As Object, e As EventArgs) Handles btnFindEBPC.Click

        ' After the modal search closes, its labels hold the chosen code and description, so they
        ' must be read before Dispose.
        mForms.cForms.OpenModal(fPlanoContasCons)
        txtEBPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
        lblEBPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        fPlanoContasCons.Dispose()

        ' Selecting the main form and then this one brings focus back here after the modal closes.
        fPrincipal.Select()
        Me.Select()

        txtEBPlanoContas.SetFocus()


    End Sub

    Private Sub btnFindEBCC_Click(sender As Object, e As EventArgs) Handles btnFindEBCC.Click

        ' The shared pGeral search form is configured fresh on every open: columns, title, table
        ' and the field used for the LIKE search.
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

    Private Sub btnAtuBaixas_Click(sender As Object, e As EventArgs) Handles btnAtuBaixas.Click
        Preenche_grdBaixas()
    End Sub

    Private Sub Procura_PlanoContasB()

        ' The code is normalized by cFormat.SubGrupo and written back; the label is cleared first
        ' so a failed lookup leaves it blank.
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

    Private Sub Procura_CentroCustoB()

        ' Unlike the plan-of-accounts lookup, this stops when the normalized code equals
        ' TextAnterior, keeping the previous label and skipping the query.
        txtEBCentroCusto.Text = cFormat.SubGrupo(txtEBCentroCusto.Text)
        If txtEBCentroCusto.Text = txtEBCentroCusto.TextAnterior Then Exit Sub

        lblEBCentroCusto.Text = ""

        Dim xRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & SqlTexto(txtEBCentroCusto.Text) & "'")

        If Not vlADOCom.vIDNew Then
            lblEBCentroCusto.Text = xRow("Descricao").ToString
        End If

    End Sub

    Private Sub grdBaixas_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdBaixas.CellBeginEdit
        ' Only user Id 10 or an administrator may edit cells; anyone else gets a warning and the
        ' edit is cancelled before it starts.
        If vgUsuario.Id <> 10 And Not vgUsuario.ADM Then
            mPNAlert.ShowAlert("Usuario sem acesso", PNAlertType.Warning, "")
            e.Cancel = True
        End If
    End Sub

    Private Sub grdBaixas_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdBaixas.CellEndEdit

        ' Despite its name, IndexLin holds the column index, used to find which column was edited.
        Dim IndexLin As Integer = e.ColumnIndex.ToString * 1

        Dim vlColName As String = sender.Columns(IndexLin).Name
        Dim vlRow As Integer = sender.CurrentRow.Index

        If vlColName = "colBxPC" Then Procura_PlanoContasGrdEd()
        If vlColName = "colBxCC" Then Procura_CentroCustoGrdEd()

        ' The typed subtotal is stored negated; typing 25.00 saves -25.00, formatted by
        ' cFormat.MoedaMySQL. Nothing is saved unless both the subtotal and the row Id are
        ' numeric.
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
    ''' Takes the code typed into the cell, clears the cell and looks the code up; on a match the
    ''' cell shows the description and the code is saved as the cash row's CodigoHistorico,
    ''' otherwise the cell stays empty.
    ''' </summary>
    Public Sub Procura_PlanoContasGrdEd()

        Dim vlIndexCC As Integer
        Dim vlCodigo As String

        vlIndexCC = grdBaixas.CurrentRow.Index
        vlCodigo = cFormat.SubGrupo(grdBaixas.Rows(vlIndexCC).Cells("colBxPC").FormattedValue).ToString
        grdBaixas.Rows(vlIndexCC).Cells("colBxPC").Value = ""
        ' Exits only for a non-empty, all-blank code; an empty code still goes on to the lookup.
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
    ''' Same flow as the plan-of-accounts cell, but against centrocusto, saving the code into the
    ''' cash row's CentroCusto.
    ''' </summary>
    Public Sub Procura_CentroCustoGrdEd()

        Dim vlIndexCC As Integer
        Dim vlCodigo As String

        vlIndexCC = grdBaixas.CurrentRow.Index
        vlCodigo = cFormat.SubGrupo(grdBaixas.Rows(vlIndexCC).Cells("colBxCC").FormattedValue).ToString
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

    Private Sub btnAtuNegativos_Click(sender As Object, e As EventArgs) Handles btnAtuNegativos.Click
        Pesquisa_Negativos()
    End Sub

    ''' <summary>
    ''' Steps run in this order: access check, confirmation, a stock entry ("E") of the row's
    ''' quantity of the row's product at the row's location, then retagging its cash entries.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click

        ' With no row selected there is nothing to reverse.
        If IsNothing(grdBaixas.CurrentRow) Then Exit Sub

        ' Permission is checked per company CNPJ and form title under the key
        ' "Produtos.EstornarBaixa".
        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Produtos.EstornarBaixa", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
            Exit Sub
        End If

        Dim Msg = MsgBox("Confirma o estorno desta baixa ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Estornar")
        If Msg = vbNo Then Exit Sub

        Dim vlIdMov As String = grdBaixas.CurrentRow.Cells("cIdMovEst").FormattedValue
        Dim vlCodigoLocal As String = grdBaixas.CurrentRow.Cells("cBxCodLocal").FormattedValue
        ' The quantity cell converts implicitly to Double, so a blank or non-numeric cell makes
        ' this line throw.
        Dim vlQuantidade As Double = grdBaixas.CurrentRow.Cells("cBxQuantidade").FormattedValue

        ' The product code comes from the column named Column1; the quantity is posted as an entry
        ' "E" dated now at the row's location.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "", Date.Now, vlCodigoLocal, grdBaixas.CurrentRow.Cells("Column1").FormattedValue, vlQuantidade, "E", "Est. Baixa", "Estorno de Baixa", 0)

        ' The cash rows are kept but moved to the 'EstBaixa' cash account; the "Mov-" reference
        ' must match the one Corrige_Baixas writes.
        Dim qSQL = "Update caixa_demonstrativo Set CodigoCaixa = 'EstBaixa' Where Id_Referencia = 'Mov-" & vlIdMov & "' "
        vgADOComLoc.Comando_SQL(qSQL, False)

        mPNAlert.ShowAlert("Estorno realizado", PNAlertType.Success, "")

        ' Reloads the grid so it reflects the reversal.
        Preenche_grdBaixas()

    End Sub

    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        mForms.cForms.OpenModal(fConsultaClientes)
        txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        Procura_Cliente(txtCodigoCliente.Text, False)
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Looks a client up either by CPF, formatted by cFormat.Format_CPFCNPJ, or by code, normalized
    ''' by cFormat.Digito6.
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

        ' The code box and name label are cleared before the query, so both stay empty when no
        ' client is found or the client is inactive.
        lblCliente.Text = ""
        txtCodigoCliente.Text = ""

        Dim vlT = ""
        Dim vlSQL = "Select * from clientes "

        vlSQL = vlSQL & vlT & WSQL
        Dim vlRow = vlADOCom.FindRow(vlSQL)

        ' Stops when no row came back or vIDNew shows no match.
        If IsNothing(vlRow) Or Not vlADOCom.vIDNew = False Then Exit Sub
        ' Ativo "0" marks an inactive client, which is refused with a warning.
        If vlRow("Ativo").ToString = "0" Then
            mPNAlert.ShowAlert("Cliente inativo.", PNAlertType.Warning, "")
            Exit Sub
        End If

        txtCodigoCliente.Text = vlRow("Codigo").ToString
        lblCliente.Text = vlRow("Nome").ToString

    End Sub

    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Procura_Cliente(txtCodigoCliente.Text, False)
    End Sub

    Private Sub btnImpMov_Click(sender As Object, e As EventArgs) Handles btnImpMov.Click

        ' The report template must exist under the application folder in Relatorios\Produtos.
        Dim vlRelatorio = App_Path() & "\Relatorios\Produtos\PDF3-EstoqueMovimentacao.html"

        If IO.File.Exists(vlRelatorio) Then

            btnImpMov.Enabled = False
            lblStatus.Text = "Gerando relatório..."
            Application.DoEvents()

            Dim vlP As New cPDF
            ' The report receives the form's control values as JSON plus the rows of grdMovimentos
            ' as a DataTable.
            vlP.JSonObj = mForms.cForms.Form2JSon(Me)
            vlP.DatatableObj.Add(mForms.cForms.GridviewToDataTable(grdMovimentos, -1))
            vlP.Imprime_HTML(vlRelatorio)
            vlP.PDFOpen(vlP.HTMLMascara, True)

        Else
            mPNAlert.ShowAlert("Relatório indisponível", PNAlertType.Warning, vlRelatorio)
        End If

        ' Runs in both branches, so the button is always re-enabled and the status cleared.
        btnImpMov.Enabled = True
        lblStatus.Text = ""
        Application.DoEvents()

    End Sub

#End Region

    Private Sub btnAInventarios_Click(sender As Object, e As EventArgs) Handles btnAInventarios.Click
        mForms.cForms.openChildForm(fEstoqueInv)
    End Sub

    Private Sub btnAtuParados_Click(sender As Object, e As EventArgs) Handles btnAtuParados.Click
        Pesquisa_Parados()
    End Sub

    ''' <summary>
    ''' Finds products without a sale after dtpParados, fills grdParados and switches to its tab.
    ''' </summary>
    Public Sub Pesquisa_Parados()

        lblStatus.Text = "Pesquisando produtos parados..."

        ' Null stock quantities in both location columns are set to '0' first, so later reads see
        ' zero rather than null.
        vlADOCom.Comando_SQL("Update produtos set EstQuantidade_000001 = '0' where EstQuantidade_000001 is null", False)
        vlADOCom.Comando_SQL("Update produtos set EstQuantidade_000002 = '0' where EstQuantidade_000002 is null", False)

        btnAParados.PN_Checked = True
        tabAbas.SelectedTab = TabPage12
        Application.DoEvents()

        Dim vlWNaoIn = " "

        ' Collects, one row per product, every product with a 'Venda' history movement after the
        ' chosen date.
        Dim qSQL = "Select * from produtos_movestoquef " _
           & "Where CodigoHistorico Like 'Venda%'"

        qSQL = qSQL & " and DataMovimento > '" & cFormat.DataMySQL(dtpParados.Value) & "'"
        qSQL = qSQL & " Group by CodigoProduto Order by CodigoProduto"

        Dim vlPC As DataTable = vlADOCom.FillTable(qSQL)
        If vlPC.Rows.Count > 0 Then

            ' Builds the exclusion list; sold codes A and B give " and produtos.codigoproduto not
            ' in ('A', 'B' )". With no sales the clause stays a single space and excludes nothing.
            vlWNaoIn = " and produtos.codigoproduto not in ("

            For vl = 0 To vlPC.Rows.Count - 1
                vlWNaoIn = vlWNaoIn + "'" & SqlTexto(vlPC.Rows(vl)("CodigoProduto").ToString) & "', "
            Next

            ' Drops the trailing ", " left by the loop before closing the parenthesis.
            vlWNaoIn = Mid(vlWNaoIn, 1, Len(vlWNaoIn) - 2) & " )"

        End If

        ' The base condition lets each later filter begin with "and".
        Dim vlWhere As String = " Where produtos.Id <> '' "


        If chkParadoPositivo.Checked Then vlWhere &= " and (produtos.EstQuantidade_000001 > 0 or produtos.EstQuantidade_000002 > 0) "
        ' The group filter applies only when the group label was filled by a successful lookup,
        ' and matches groups by prefix; code 01.02 matches every group starting with "01.02".
        If lblGrupoInternoP.Text <> "" Then vlWhere &= " and produtos.Grupo like '" & SqlTexto(txtGrupoInternoP.Text) & "%' "

        vlWhere &= vlWNaoIn
        vlWhere &= " GROUP BY produtos.CodigoProduto Order by Descricao"


        Dim vlComp As String = ""

        ' The left join keeps products with no movement at all; their UltimaData is null and shows
        ' as "-" in the grid.
        qSQL = "Select produtos.*, max(produtos_movestoquef.DataMovimento) as UltimaData from produtos "
        qSQL &= "LEFT JOIN produtos_movestoquef ON produtos.CodigoProduto = produtos_movestoquef.CodigoProduto "

        ' Limit 500 caps the list, so larger result sets are cut off.
        qSQL = qSQL & vlComp & vlWhere & " Limit 500"

        Dim vlTab = vlADOCom.FillTable(qSQL)

        cGridview.Fill(grdParados, vlTab, Nothing)

        Pinta_grdParados()

        lblStatus.Text = ""
        Application.DoEvents()

    End Sub

    Private Sub Pinta_grdParados()
        For I = 0 To grdParados.Rows.Count - 1

            ' Dates are reformatted with cFormat.Data; any non-date value, including an empty one,
            ' becomes "-".
            If IsDate(grdParados.Rows(I).Cells("cpUltimaData").FormattedValue) Then

                grdParados.Rows(I).Cells("cpUltimaData").Value = cFormat.Data(grdParados.Rows(I).Cells("cpUltimaData").FormattedValue)

            Else
                grdParados.Rows(I).Cells("cpUltimaData").Value = "-"
            End If

        Next

    End Sub

    Private Sub btnAParados_Click(sender As Object, e As EventArgs) Handles btnAParados.Click

        ' The first visit runs the search; later visits only switch tabs, keeping earlier results
        ' until the refresh button is used.
        If grdParados.Rows.Count = 0 Then
            Pesquisa_Parados()
        Else
            tabAbas.SelectedTab = TabPage12
        End If

    End Sub

    Private Sub btnFindGP_Click(sender As Object, e As EventArgs) Handles btnFindGP.Click

        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "descricao"
        mForms.cForms.OpenModal(pGeral)
        txtGrupoInternoP.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()

        txtGrupoInternoP.SetFocus()

        ' Called directly so the group label is filled as soon as the search form returns.
        Procura_GrupoIntP()

    End Sub

    Public Sub Procura_GrupoIntP()

        lblGrupoInternoP.Text = ""

        ' An empty group code leaves the label blank, which also turns off the group filter in
        ' Pesquisa_Parados.
        If txtGrupoInternoP.Text = "" Then Exit Sub

        txtGrupoInternoP.Text = cFormat.SubGrupo(txtGrupoInternoP.Text)

        Dim xRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & SqlTexto(txtGrupoInternoP.Text) & "'")
        ' The description is read from vlADOCom.vRow after FindRow.
        lblGrupoInternoP.Text = vlADOCom.vRow("Descricao").ToString

    End Sub

    Private Sub txtGrupoInternoP_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoInternoP.TextChangeComplete
        Procura_GrupoIntP()
    End Sub

    Private Sub PN_BtnFA1_Click(sender As Object, e As EventArgs) Handles btnImpParados.Click

        Dim vlRel = App_Path() & "\Relatorios\Produtos\PDF3-EstParados.html"
        ' Without the template the report stops here with an error alert, before the button is
        ' disabled.
        If Not IO.File.Exists(vlRel) Then
            mPNAlert.ShowAlert("Relatório indisponível.", PNAlertType.Error, vlRel)
            Exit Sub
        End If

        btnImpParados.Enabled = False
        lblStatus.Text = "Gerando relatório..."
        Application.DoEvents()

        Dim vlP As New cPDF
        vlP.JSonObj = mForms.cForms.Form2JSon(Me)
        ' The report receives the form's values plus the rows currently in grdParados.
        vlP.DatatableObj.Add(mForms.cForms.GridviewToDataTable(grdParados, -1))
        vlP.Imprime_HTML(App_Path() & "\Relatorios\Produtos\PDF3-EstParados.html")
        vlP.PDFOpen(vlP.HTMLMascara, True)

        btnImpParados.Enabled = True
        lblStatus.Text = ""
        Application.DoEvents()

    End Sub

    Private Sub btnFindECLocal_Click(sender As Object, e As EventArgs) Handles btnFindECLocal.Click

        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        ' Locations are searched in the empresas table, with ApelidoPasta shown as the name.
        pGeral.grdAddColumn("ApelidoPasta", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "ApelidoPasta"
        mForms.cForms.OpenModal(pGeral)
        txtECLocal.Text = pGeral.lblCodigo.Text
        lblECLocal.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()

        txtECLocal.SetFocus()

    End Sub

    Private Sub txtECLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtECLocal.TextChangeComplete
        Procura_LocalC()
    End Sub

    Private Sub Procura_LocalC()

        ' The location code is normalized by cFormat.Digito6 and written back before the lookup.
        txtECLocal.Text = cFormat.Digito6(txtECLocal.Text)
        lblECLocal.Text = ""

        Dim XRow = vlADOCom.FindRow("empresas", "Codigo = '" & SqlTexto(txtECLocal.Text) & "'")

        If Not vlADOCom.vIDNew Then
            lblECLocal.Text = XRow("ApelidoPasta").ToString
        End If

    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click

        Dim Msg As MsgBoxResult

        ' Asks twice, titled "Aviso : 1" and "Aviso : 2"; answering No to either cancels
        ' everything.
        For I = 1 To 2
            Msg = MsgBox("Esta função irá zerar o estoque de todos os produtos desta listagem." & vbCrLf & "Tem certeza que deseja executar este processo ?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Aviso : " & I)
            If Msg = vbNo Then Exit Sub
        Next

        ' The label is filled only after a location lookup succeeds, so an unknown code also
        ' counts as no location.
        If lblECLocal.Text = "" Then
            mPNAlert.ShowAlert("Selecionar o local", PNAlertType.Warning, "")
            tabEstoque.SelectedTab = TabPage9
            Exit Sub
        End If

        For vlLin = 0 To grdEDetalhado.Rows.Count - 1

            Dim vlCod As String = grdEDetalhado.Rows(vlLin).Cells("coldCodProd").FormattedValue
            Dim vlQuant As String = grdEDetalhado.Rows(vlLin).Cells("coldProdEstoque").FormattedValue

            ' Posts a movement of type "C" with quantity "0" for each product listed in
            ' grdEDetalhado, at the chosen location.
            cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "", Date.Now, txtECLocal.Text, vlCod, "0", "C", "Zerar", "Função zerar estoque", 0)

        Next

        mPNAlert.ShowAlert("Estoques zerados", PNAlertType.Info, "")
        ' Reloads the detailed grid so it shows the new stock.
        Preenche_grdEDetalhado()

    End Sub

    Private Sub cboCusto_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCusto.SelectedIndexChanged
        Dim Va = cCombobox.GetValue(cboCusto)
        ' Stores the chosen cost option under "Estoque.Custo" with scope "*"; an empty selection
        ' is not saved.
        If Va <> "" Then vlADOCom.Config_Set("Estoque.Custo", cCombobox.GetValue(cboCusto), "*")
    End Sub

End Class
