' Handles the filter, lookup and print actions of a payments query form. Choosing a card brand in
' grdCrtBand reloads the term grid with a CodigoPagamento clause, and clearing the filter reloads
' it with no clause. Picking or typing a cash register code loads its description, both cash grids
' and varMaxSequencia, which caps the sequence spin buttons. Printing passes the form's JSON and
' the detail grid to an HTML template rendered as PDF.
Partial Public Class fPagamentosCons
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared fields, so their values are common to every instance of the form; each starts as
    ''' False.
    ''' </summary>
    Private Class cPermissoes
        Public Shared Incluir As Boolean = False
        Public Shared Ativo As Boolean = False
        Public Shared DadosBasicos As Boolean = False
        Public Shared Credito As Boolean = False
    End Class

    Private Sub btnFiltroCartao_Click(sender As Object, e As EventArgs) Handles btnFiltroCartao.Click
        If IsNothing(grdCrtBand.CurrentRow) = True Then Exit Sub
        lblBandeira.Text = grdCrtBand.CurrentRow.Cells("cBdBandeira").FormattedValue & " - "
        Dim vCodigo As String = grdCrtBand.CurrentRow.Cells("cBdCodigo").FormattedValue
        ' Backslashes are doubled before quotes, so a code like O'B\1 is sent as O''B\\1 inside
        ' the quoted literal.
        Carrega_GrdCrtPrazo(" and pagamentos.CodigoPagamento = '" & vCodigo.Replace("\", "\\").Replace("'", "''") & "' ")
    End Sub

    Private Sub btnFiltroLimpar_Click(sender As Object, e As EventArgs) Handles btnFiltroLimpar.Click
        ' This exact text also acts as a marker that grdCrtBand_SelectionChanged checks.
        lblBandeira.Text = "(Todas bandeiras) - "
        Carrega_GrdCrtPrazo("")
    End Sub

    Private Sub grdCrtBand_SelectionChanged(sender As Object, e As EventArgs) Handles grdCrtBand.SelectionChanged
        ' While the "all brands" marker is shown, moving the selection does not re-filter; only
        ' the filter button or a cell click picks a brand again.
        If lblBandeira.Text = "(Todas bandeiras) - " Then Exit Sub
        If IsNothing(grdCrtBand.CurrentRow) = True Then Exit Sub
        lblBandeira.Text = grdCrtBand.CurrentRow.Cells("cBdBandeira").FormattedValue & " - "
        Dim vCodigo As String = grdCrtBand.CurrentRow.Cells("cBdCodigo").FormattedValue
        Carrega_GrdCrtPrazo(" and pagamentos.CodigoPagamento = '" & vCodigo.Replace("\", "\\").Replace("'", "''") & "' ")
    End Sub

    Private Sub grdCrtBand_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdCrtBand.CellContentClick
        If IsNothing(grdCrtBand.CurrentRow) = True Then Exit Sub
        lblBandeira.Text = grdCrtBand.CurrentRow.Cells("cBdBandeira").FormattedValue & " - "
        Dim vCodigo As String = grdCrtBand.CurrentRow.Cells("cBdCodigo").FormattedValue
        Carrega_GrdCrtPrazo(" and pagamentos.CodigoPagamento = '" & vCodigo.Replace("\", "\\").Replace("'", "''") & "' ")
    End Sub

    Private Sub cboFOrigemPag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFOrigemPag.SelectedIndexChanged
        LblExcetoPrazo.Visible = False
        ' The label starts hidden and is shown only when the selected origin value is "CR".
        If mForms.cCombobox.GetValue(Me.cboFOrigemPag) = "CR" Then LblExcetoPrazo.Visible = True
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim pdfForm As New cPDF
        pdfForm.JSonObj = mForms.cForms.Form2JSon(Me)
        pdfForm.DatatableObj.Add(mForms.cForms.GridviewToDataTable(Me.grdCaixaDet, -1))
        pdfForm.Imprime_HTML(App_Path() & "\Relatorios\Caixa\PDF3-PagamentosDet.html")
        pdfForm.PDFOpen(pdfForm.HTMLMascara, True)
    End Sub

    Private Sub btnFindCaixa_Click(sender As Object, e As EventArgs) Handles btnFindCaixa.Click
        ' The search form is configured before Processa_Pesquisa runs and before it is opened
        ' modally; the where clause limits it to the current store's registers or those shared
        ' with '*'.
        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, CStr(False), True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        pGeral.vWhere = " and (CodigoLoja = '" & mVariaveisG.vgEmpresaCodigo & "' or CodigoLoja = '*') "
        pGeral.Processa_Pesquisa()
        mForms.cForms.OpenModal(pGeral)
        ' An empty code after the modal dialog closes means nothing was chosen, so the fields and
        ' the maximum sequence stay as they were.
        If pGeral.lblCodigo.Text <> "" Then
            txtCaixa.Text = pGeral.lblCodigo.Text
            lblCaixa.Text = pGeral.lblDescricao.Text
            Carrega_VarMaxSequencia()
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub txtCaixa_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixa.TextChangeComplete
        Carrega_Caixa()
    End Sub

    Private Sub Carrega_Caixa()
        ' The code is normalized by cFormat.SubGrupo before the query, so the lookup uses the
        ' normalized text.
        txtCaixa.Text = cFormat.SubGrupo(txtCaixa.Text)
        Dim val As DataRow = vlADOCom.FindRow("Select * from caixas Where (CodigoLoja = '" & mVariaveisG.vgEmpresaCodigo & "' or CodigoLoja = '*') and CodigoCaixa = '" & txtCaixa.Text.Replace("\", "\\").Replace("'", "''") & "' ")
        ' The label and both grids are cleared before the not-found exit, so an unknown code
        ' leaves them empty and blocks Carrega_VarMaxSequencia.
        lblCaixa.Text = ""
        grdCaixaResumo.Rows.Clear()
        grdCaixaDet.Rows.Clear()
        If vlADOCom.vIDNew = True Then Exit Sub
        txtCaixa.Text = val("CodigoCaixa")
        lblCaixa.Text = val("Descricao")
        Dim VinculaCx As String = val("CaixaVinculado").ToString
        Carrega_GrdCaixaResumo(-1)
        Carrega_GrdCaixaDet(-1)
        Carrega_VarMaxSequencia()
    End Sub

    Private Sub Carrega_VarMaxSequencia()
        ' Runs only once a register description is loaded; otherwise varMaxSequencia keeps its
        ' previous value.
        If lblCaixa.Text = "" Then Exit Sub
        Dim val As DataRow = vlADOCom.FindRow("Select Max(SequenciaCaixa) as MaxSequencia from pagamentos Where CodigoLoja = '" & mVariaveisG.vgEmpresaCodigo & "' and Caixa = '" & txtCaixa.Text.Replace("\", "\\").Replace("'", "''") & "'")
        ' Max is null when the register has no payments, so the value falls back to 1. For
        ' example, with no rows it becomes 1, and with a highest sequence of 57 it becomes 57.
        If IsNumeric(val("MaxSequencia").ToString) = True Then
            varMaxSequencia = val("MaxSequencia")
        Else
            varMaxSequencia = 1
        End If
    End Sub

    Private Sub btnSequenMais_Click(sender As Object, e As EventArgs) Handles btnSequenMais.Click
        ' Non-numeric text is replaced by the maximum, so the check that follows exits at once.
        If IsNumeric(txtSequencia.Text) = False Then
            Carrega_VarMaxSequencia()
            txtSequencia.Text = varMaxSequencia
        End If
        ' With a maximum of 57, the text 56 becomes 57, and any further click stops here.
        If (txtSequencia.Text * 1) >= varMaxSequencia Then Exit Sub
        txtSequencia.Text = txtSequencia.Text + 1
    End Sub

    Private Sub btnSequenMenos_Click(sender As Object, e As EventArgs) Handles btnSequenMenos.Click
        If IsNumeric(txtSequencia.Text) = False Then Exit Sub
        ' Zero is the floor: 1 goes to 0, and further clicks do nothing.
        If (txtSequencia.Text * 1) = 0 Then Exit Sub
        txtSequencia.Text = txtSequencia.Text - 1
    End Sub
End Class
