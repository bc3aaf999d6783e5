' Supports the editable accounts-payable grid grdContasEd: picking a chart-of-accounts or
' cost-center entry through modal lookup forms, resolving text typed into payment-method,
' chart-of-accounts and cost-center cells against database tables, and blocking cell edits by user
' permission. Each lookup works on the grid's current row, moves the formatted typed text into the
' code column and clears the description column. It then tries an exact Codigo match and falls
' back to a Descricao LIKE match, reading the returned row only when vlADOCom.vIDNew is False.
' CellBeginEdit also records the cell's prior value in varValorAnteriorCell.
Imports mPNAlert.mPNAlert
Imports System.Data.OleDb
Imports Newtonsoft.Json

Partial Public Class fContasPagar
    Inherits System.Windows.Forms.Form

#Region "Grade Contas Editavel"
    ''' <summary>
    ''' A non-empty lblCodigo after the modal closes means a selection was made, so the code and
    ''' description are copied into the current row. colSalvar is set to True and Pinta_grdContasEd
    ''' repaints the grid.
    ''' </summary>
    Private Sub btnFind_PlanoContas()
        mForms.cForms.OpenModal(My.Forms.fPlanoContasCons)
        If My.Forms.fPlanoContasCons.lblCodigo.Text <> "" Then
            Dim id As Integer = grdContasEd.CurrentRow.Index
            grdContasEd.Rows(id).Cells("colEdCodPC").Value = My.Forms.fPlanoContasCons.lblCodigo.Text
            grdContasEd.Rows(id).Cells("colEdPlanoContas").Value = My.Forms.fPlanoContasCons.lblDescricao.Text
            grdContasEd.Rows(id).Cells("colSalvar").Value = True
            Pinta_grdContasEd()
        End If
        ' Dispose runs whether or not anything was chosen, so the next access through My.Forms
        ' builds a fresh form instance.
        My.Forms.fPlanoContasCons.Dispose()
        My.Forms.fPrincipal.Select()
        Me.Select()
    End Sub
    Private Sub btnFind_CentroCusto()
        ' The generic search form pGeral is configured on every call: two columns, the centrocusto
        ' table and Descricao as the LIKE field, with the search run before the form is shown.
        ' Disposing it afterwards keeps the added columns from piling up across calls.
        My.Forms.pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        My.Forms.pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        My.Forms.pGeral.lblTitulo.Text = "Centro de Custo"
        My.Forms.pGeral.vTabela = "centrocusto"
        My.Forms.pGeral.vCampoLike = "Descricao"
        My.Forms.pGeral.Processa_Pesquisa()
        mForms.cForms.OpenModal(My.Forms.pGeral)
        If My.Forms.pGeral.lblCodigo.Text <> "" Then
            Dim id As Integer = grdContasEd.CurrentRow.Index
            grdContasEd.Rows(id).Cells("colEdCodCC").Value = My.Forms.pGeral.lblCodigo.Text
            grdContasEd.Rows(id).Cells("colEdCentroCusto").Value = My.Forms.pGeral.lblDescricao.Text
            grdContasEd.Rows(id).Cells("colSalvar").Value = True
            Pinta_grdContasEd()
        End If
        My.Forms.pGeral.Dispose()
        My.Forms.fPrincipal.Select()
        Me.Select()
    End Sub

    Public Sub Procura_FCobrancaGrdEd()
        Dim id As Integer = grdContasEd.CurrentRow.Index
        ' The typed text is normalized by cFormat.Digito3 and kept in colFCodForma, so an
        ' unmatched entry leaves that text as the code and an empty description.
        Dim varCod As String = cFormat.Digito3(grdContasEd.Rows(id).Cells("colFCobranca").FormattedValue).ToString
        grdContasEd.Rows(id).Cells("colFCodForma").Value = varCod
        grdContasEd.Rows(id).Cells("colFCobranca").Value = ""
        ' An empty or blank value clears the payment method without a lookup.
        If Trim(varCod) = "" Then
            Exit Sub
        End If
        ' Only active entries whose tipoRP contains P qualify. Single quotes are doubled so a
        ' value such as O'Neil becomes O''Neil and does not break the filter string.
        Dim row As DataRow = vlADOCom.FindRow("TipoCobranca", "Ativo = '1' and tipoRP like '%P%' and Codigo = '" & varCod.Replace("'", "''") & "'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(id).Cells("colFCobranca").Value = row.Item("Descricao").ToString
            Exit Sub
        End If
        ' The fallback is a prefix match (trailing % only). It fills both the description and the
        ' real code from the first row found.
        row = vlADOCom.FindRow("TipoCobranca", "Ativo = '1' and tipoRP like '%P%' and Descricao like '" & varCod.Replace("'", "''") & "%'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(id).Cells("colFCobranca").Value = row.Item("Descricao").ToString
            grdContasEd.Rows(id).Cells("colFCodForma").Value = row.Item("Codigo").ToString
        End If
    End Sub   'Procura

    ''' <summary>
    ''' Follows the same code-then-description pattern as the payment-method lookup, but uses
    ''' SubGrupo formatting, applies no Ativo filter, and falls back to a contains match with % on
    ''' both sides.
    ''' </summary>
    Public Sub Procura_PlanoContasGrdEd()
        Dim id As Integer = grdContasEd.CurrentRow.Index
        Dim varPlanoContas As String = cFormat.SubGrupo(grdContasEd.Rows(id).Cells("colEdPlanoContas").FormattedValue).ToString
        grdContasEd.Rows(id).Cells("colEdCodPC").Value = varPlanoContas
        grdContasEd.Rows(id).Cells("colEdPlanoContas").Value = ""
        If Trim(varPlanoContas) = "" Then
            Exit Sub
        End If
        Dim row As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & varPlanoContas.Replace("'", "''") & "'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(id).Cells("colEdPlanoContas").Value = varPlanoContas
            grdContasEd.Rows(id).Cells("colEdPlanoContas").Value = row.Item("Descricao").ToString
            Exit Sub
        End If
        row = vlADOCom.FindRow("caixa_planocontas", "Descricao like '%" & varPlanoContas.Replace("'", "''") & "%'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(id).Cells("colEdPlanoContas").Value = row.Item("Descricao").ToString
            grdContasEd.Rows(id).Cells("colEdCodPC").Value = row.Item("Codigo").ToString
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the chart-of-accounts lookup against the centrocusto table, including the
    ''' contains-match fallback that overwrites colEdCodCC with the matched code.
    ''' </summary>
    Public Sub Procura_CentroCustoGrdEd()
        Dim id As Integer = grdContasEd.CurrentRow.Index
        Dim varCentroCusto As String = cFormat.SubGrupo(grdContasEd.Rows(id).Cells("colEdCentroCusto").FormattedValue).ToString
        grdContasEd.Rows(id).Cells("colEdCodCC").Value = varCentroCusto
        grdContasEd.Rows(id).Cells("colEdCentroCusto").Value = ""
        If Trim(varCentroCusto) = "" Then
            Exit Sub
        End If
        Dim row As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & varCentroCusto.Replace("'", "''") & "'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(id).Cells("colEdCentroCusto").Value = row.Item("Descricao").ToString
            Exit Sub
        End If
        row = vlADOCom.FindRow("centrocusto", "Descricao like '%" & varCentroCusto.Replace("'", "''") & "%'")
        If Not vlADOCom.vIDNew Then
            grdContasEd.Rows(id).Cells("colEdCentroCusto").Value = row.Item("Descricao").ToString
            grdContasEd.Rows(id).Cells("colEdCodCC").Value = row.Item("Codigo").ToString
        End If
    End Sub

    ''' <summary>
    ''' Runs before any cell enters edit mode. Setting e.Cancel keeps the cell read-only for this
    ''' attempt.
    ''' </summary>
    Private Sub grdContasEd_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdContasEd.CellBeginEdit
        Dim intColumn As Integer
        intColumn = (e.ColumnIndex.ToString * 1) 'Convert to int
        Dim strColumn As String = sender.Columns(intColumn).Name
        Dim intIndex As Integer = sender.CurrentRow.Index
        ' Each protected column is tied to its own cPermissoes flag. Without the flag, a warning
        ' is shown and the edit is cancelled.
        If strColumn = "colEdDocumento" Then
            If Not cPermissoes.AlterarDocumento Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If
        If strColumn = "colEdVencimento" Then
            If Not cPermissoes.AlterarVencimento Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If
        If strColumn = "colFCobranca" Then
            If Not cPermissoes.AlterarFormaPagamento Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If
        If strColumn = "colEdValor" Then
            If Not cPermissoes.AlterarValor Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If
        If strColumn = "colEdPlanoContas" Then
            If Not cPermissoes.AlterarPlanoContas Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If
        If strColumn = "colEdCentroCusto" Then
            If Not cPermissoes.AlterarCentroCusto Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If
        If strColumn = "colEdObservacao" Then
            If Not cPermissoes.AlterarObservacao Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
                e.Cancel = True
            End If
        End If
        'Pagamento e valor Dinamico, não pode alterar
        If grdContasEd.Rows(intIndex).Cells("colSituacao").FormattedValue = "90" Then
            If strColumn = "colEdPagamento" Then e.Cancel = True
            If strColumn = "colEdValor" Then e.Cancel = True
        End If
        ' This line runs even when the edit was cancelled, so varValorAnteriorCell always holds
        ' the cell's formatted value from the latest edit attempt.
        varValorAnteriorCell = sender.Rows(intIndex).Cells(e.ColumnIndex).FormattedValue
    End Sub

#End Region

End Class 'fContasPagar.vb
