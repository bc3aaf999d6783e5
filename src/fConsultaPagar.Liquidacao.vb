' Settles payable accounts selected in grdContas, picks the destination cash box for them, and
' exports the grid to a spreadsheet. btnALiquidar and btnAConsulta switch the form between
' settling and consulting mode by showing or hiding the cSel checkbox column. On confirmation,
' btnLiquidar writes each checked row back through cContasRP with situation "90", posts an exit
' movement and a cash payment through cCaixa on the shared vlADOCom connection, and then calls
' Procura_Contas. A payment date of 01/01/2001 is a marker that makes each row use its own due
' date as its payment date.
Imports System.Diagnostics

Partial Public Class fConsultaPagar
    Inherits System.Windows.Forms.Form


    Private Sub cboFormato_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFormato.SelectedIndexChanged
        ' Index 0 leaves column sorting unchanged; any other choice makes every column not
        ' sortable.
        If cboFormato.SelectedIndex = 0 Then Exit Sub
        For vCol = 0 To grdContas.Columns.Count - 1
            grdContas.Columns(vCol).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
    End Sub

    Private Sub btnALiquidar_Click(sender As Object, e As EventArgs) Handles btnALiquidar.Click
        tabAbas.SelectedTab = TabPage1
        tabCab.SelectedTab = TabPage5
        grdContas.Columns("cSel").Visible = True
        ' The print button's visibility is always the opposite of the menu panel's.
        pnlMenuL.Visible = Not pnlMenuL.Visible
        btnImprimir.Visible = Not pnlMenuL.Visible

    End Sub

    Private Sub btnAConsulta_Click(sender As Object, e As EventArgs) Handles btnAConsulta.Click
        tabCab.SelectedTab = TabPage4
        grdContas.Columns("cSel").Visible = False
        pnlMenuL.Visible = Not pnlMenuL.Visible
        btnImprimir.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFindCaixa_Click(sender As Object, e As EventArgs) Handles btnFindCaixa.Click
        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"

        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        ' Quotes in the shop code are doubled before concatenation; cash boxes with CodigoLoja '*'
        ' match every shop.
        pGeral.vWhere = " and (CodigoLoja = '" & Replace(vgEmpresaCodigo, "'", "''") & "' or CodigoLoja = '*') "
        pGeral.Processa_Pesquisa()

        cForms.OpenModal(pGeral)
        ' An empty lblCodigo means nothing was picked in the search, so the current cash box is
        ' kept.
        If pGeral.lblCodigo.Text <> "" Then
            txtCaixa.Text = pGeral.lblCodigo.Text
            lblCaixa.Text = pGeral.lblDescricao.Text
        End If
        ' pGeral is read before it is disposed, and focus then returns through the main form to
        ' this one.
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub txtCaixa_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixa.TextChangeComplete
        Procura_Caixa()
    End Sub

    Public Sub Procura_Caixa()
        ' lblCaixa is cleared before the lookup, so an unknown code leaves it empty, and
        ' btnLiquidar treats an empty lblCaixa as "no cash box chosen".
        txtCaixa.Text = cFormat.SubGrupo(txtCaixa.Text)
        lblCaixa.Text = ""
        Dim vRowCaixa As DataRow
        vRowCaixa = vlADOCom.FindRow("caixas", "(CodigoLoja = '" & Replace(vgEmpresaCodigo, "'", "''") & "' or CodigoLoja = '*') and CodigoCaixa = '" & Replace(txtCaixa.Text, "'", "''") & "'")
        ' The description is read only when vlADOCom.vIDNew is False after FindRow.
        If vlADOCom.vIDNew = False Then
            lblCaixa.Text = vRowCaixa.Item("Descricao").ToString
        End If
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        If grdContas.Rows.Count <= 0 Then Exit Sub

        ' The new state is the inverse of the first row's check, so all rows toggle together, e.g.
        ' a checked first row unchecks every row.
        Dim vBoolean As Boolean = Not (grdContas.Rows(0).Cells("cSel").FormattedValue)
        For vRow = 0 To grdContas.Rows.Count - 1
            grdContas.Rows(vRow).Cells("cSel").Value = vBoolean
        Next
    End Sub

    Private Sub btnLiquidar_Click(sender As Object, e As EventArgs) Handles btnLiquidar.Click
        If Not cAuth_VerificaPendencias("B3") Then Exit Sub


        If lblCaixa.Text = "" Then
            MsgBox("Selecione o caixa destino do pagamento.", MsgBoxStyle.Information, "Aviso")
            txtCaixa.SetFocus()
            Exit Sub
        End If

        If dtpPagamento.Value > Date.Now Then
            MsgBox("Data para pagamento inválida.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        ' The 01/01/2001 marker is exempt from the 90-day retroactive limit, which it would
        ' otherwise always exceed.
        If cFormat.Data(dtpPagamento.Value) <> "01/01/2001" Then
            If dtpPagamento.Value < Date.Now.AddDays(-90) Then
                MsgBox("Limite retroativo excedido (90 dias).", MsgBoxStyle.Information, "Aviso")
                Exit Sub
            End If
        End If


        Dim vQtdConta As Integer = 0
        Dim vValor As Double = 0
        Dim vRow As Integer
        For vRow = 0 To grdContas.Rows.Count - 1
            ' Rows already in situation "90" are unchecked here, so they are neither counted in
            ' the confirmation nor paid a second time.
            If grdContas.Rows(vRow).Cells("cPago").FormattedValue = "90" Then
                grdContas.Rows(vRow).Cells("csel").Value = False
            End If
            If grdContas.Rows(vRow).Cells("csel").FormattedValue = True Then
                vQtdConta = vQtdConta + 1
                ' Multiplying by 1 turns the formatted cell text into a number through late
                ' binding.
                vValor = vValor + (grdContas.Rows(vRow).Cells("cValor").FormattedValue * 1)
            End If
        Next

        ' With no rows checked the method exits without any message; the confirmation defaults to
        ' No.
        If vQtdConta > 0 Then
            Dim vResult As MsgBoxResult
            vResult = MsgBox("Confirma o pagamento de " & vQtdConta & " conta(s)," & vbCrLf & "no valor total de R$ " & cFormat.Moeda(vValor, "", -1) & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, "Confirmação de pagamento")
            If vResult = MsgBoxResult.No Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If

        Dim vIsEOD As Boolean = False
        If cFormat.Data(dtpPagamento.Value) = "01/01/2001" Then
            vIsEOD = True
        End If

        ' The button is re-enabled in Finally even if a write throws, but rows written before the
        ' exception stay written.
        btnLiquidar.Enabled = False
        Try
            For vRow = 0 To grdContas.Rows.Count - 1
                lblCarregando.Visible = True
                ' The label counts down the rows left, e.g. 10 rows at vRow 3 shows "Baixando...
                ' 7"; DoEvents lets it repaint during the loop.
                lblCarregando.Text = "Baixando... " & grdContas.Rows.Count - vRow
                Application.DoEvents()

                If grdContas.Rows(vRow).Cells("csel").FormattedValue = True Then

                    Dim vConta As New cContasRP.Conta

                    ' vIsEOD was captured before the loop, so every row still uses its own due
                    ' date even though the picker is overwritten here; after the loop the picker
                    ' holds the last paid row's due date and ValueChanged has fired.
                    If vIsEOD Then dtpPagamento.Value = grdContas.Rows(vRow).Cells("cVencimento").FormattedValue

                    vConta.Id = grdContas.Rows(vRow).Cells("cId").FormattedValue
                    vConta.DataPagamento = dtpPagamento.Value
                    vConta.Situacao = "90"
                    vConta.CodigoCaixa = txtCaixa.Text

                    cContasRP.Grava_Conta(vConta, vlADOCom)

                    Dim vMov As New cCaixa.Movimento
                    ' The "CP-" prefix plus the account Id links the cash movement to the settled
                    ' account.
                    vMov.Id_Referencia = "CP-" + vConta.Id
                    ' The date comes from the picker and the time of day from the current clock.
                    vMov.DataMovimento = CDate(Format(dtpPagamento.Value, "yyyy-MM-dd ") + " " + Format(Date.Now, "HH:mm:ss"))
                    vMov.CodigoLoja = vgEmpresaCodigo
                    vMov.CodigoCaixa = txtCaixa.Text
                    vMov.CodigoParticipante = grdContas.Rows(vRow).Cells("cCodigoCliente").FormattedValue
                    vMov.NomeParticipante = grdContas.Rows(vRow).Cells("cNomeCliente").FormattedValue
                    vMov.CPlanoContas = grdContas.Rows(vRow).Cells("cCodPlanoContas").FormattedValue
                    vMov.CCentroCusto = grdContas.Rows(vRow).Cells("cCodCentroCusto").FormattedValue
                    vMov.NumeroDocumento = grdContas.Rows(vRow).Cells("cDocumento").FormattedValue
                    vMov.Complemento = grdContas.Rows(vRow).Cells("cObservacao").FormattedValue
                    vMov.TipoES = "S"
                    vMov.Valor = grdContas.Rows(vRow).Cells("cValor").FormattedValue * 1
                    cCaixa.LancaCaixaDemontrativo(vMov, vlADOCom)

                    ' A second record posts the same amount as a cash ("Din") exit against the
                    ' same cash box.
                    Dim vReceb As New cCaixa.Pagamento

                    vReceb.DataMovimento = CDate(Format(dtpPagamento.Value, "yyyy-MM-dd ") + " " + Format(Date.Now, "HH:mm:ss"))
                    vReceb.CodigoCaixa = vMov.CodigoCaixa
                    vReceb.Complemento = grdContas.Rows(vRow).Cells("cCodigoCliente").FormattedValue & " - " & grdContas.Rows(vRow).Cells("cNomeCliente").FormattedValue
                    vReceb.OrigemPagamento = "Pagamento de Conta"
                    vReceb.CodigoPagamento = "Din"
                    vReceb.DescricaoPagamento = "Dinheiro"
                    vReceb.Valor = vMov.Valor
                    vReceb.TipoES = "S"
                    cCaixa.LancaPagamento(vReceb, vlADOCom)
                End If
            Next

            Procura_Contas()
        Finally
            btnLiquidar.Enabled = True
        End Try

    End Sub

    Private Sub dtpPagamento_ValueChanged(sender As Object, e As EventArgs) Handles dtpPagamento.ValueChanged
        If cFormat.Data(dtpPagamento.Value) = "01/01/2001" Then
            Label24.Text = "Pgto = Vencimento"
            Label24.ForeColor = Color.Firebrick
        Else
            Label24.Text = "Pagamento"
            Label24.ForeColor = Color.DarkGray
        End If
    End Sub

    Private Sub grdContas_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles grdContas.DataError
        ' Handling this event keeps the grid from showing its default data-error dialog.
        e.Cancel = False
    End Sub

    Private Sub Gera_Excel(vGridview As DataGridView)

        Dim vSaveAs As String

        ' The two generated keys give each export its own file name under the XLSX folder beside
        ' the application.
        vSaveAs = App_Path() + "\XLSX\CP-" + cFuncoes.GeraBigKey() + "-" + cFuncoes.GeraBigKeyString(6, False) + ".xlsx"

        ' Creates the target folder when it is missing, so the save does not fail.
        cFile.MKDirSub(vSaveAs, False)

        Dim vExcel As cExcel = New cExcel(vSaveAs)
        Dim vProperty As cExcel.CellProperties
        lblCarregando.Visible = True

        vExcel.CellSetValue(2, 2, "Relatório de Contas Fornecedores", -1)
        vProperty = New cExcel.CellProperties
        vProperty.FontBold = True
        vProperty.FontSize = 14
        vExcel.CellSetProperty(2, 2, vProperty)

        ' Grid data is written starting at row 5, column 1, below the title placed at row 2,
        ' column 2, with lblCarregando showing progress.
        vExcel.DataGridView2Excel(vGridview, 5, 1, lblCarregando)

        vExcel.Save("")

        lblCarregando.Visible = False

        ShowAlert("Planilha gerada, abrindo...", PNAlertType.Success, "")

        ' Opens the saved file with the program associated with .xlsx, then opens its folder.
        Process.Start(vSaveAs)
        Process.Start(App_Path() + "\XLSX\")

    End Sub


    Private Sub btnAExcel_Click(sender As Object, e As EventArgs) Handles btnAExcel.Click

        btnAExcel.Enabled = False
        pnlMenuL.Visible = False
        Try
            Gera_Excel(grdContas)
        Catch ex As Exception
            ' On any export error the loading label is hidden here, because Gera_Excel only hides
            ' it on success.
            MsgBox("Erro ao gerar planilha : " & vbCrLf & ex.Message, MsgBoxStyle.Information, "Aviso de erro")
            lblCarregando.Visible = False
        End Try
        btnAExcel.Enabled = True

    End Sub


End Class
