' Handles the form's grid and field events. Double-clicking or pressing F1 on certain grid columns
' opens a lookup, but only when a matching shared permission flag is set. Finished text edits run
' lookups, and Enter moves focus along a fixed field chain. The undo button works in two passes
' over the checked grid rows: first it counts and confirms the rows in situation "90", then for
' each one it resets the record, removes its linked cash entry and posts an "E" cash entry before
' reloading the grid.
Imports System.Linq.Expressions
Imports System.Reflection.Emit
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.StartPanel

Partial Public Class fContasPagar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared flags that decide which grid lookups the handlers below may open. All start False, so
    ''' every checked action is refused until other code sets them. Being Shared, they hold one
    ''' value for the type, not one per form instance.
    ''' </summary>
    Private Class cPermissoes
        Public Shared Incluir As Boolean = False
        Public Shared AlterarDocumento As Boolean = False
        Public Shared AlterarVencimento As Boolean = False
        Public Shared AlterarValor As Boolean = False
        Public Shared AlterarFormaPagamento As Boolean = False
        Public Shared AlterarPlanoContas As Boolean = False
        Public Shared AlterarCentroCusto As Boolean = False
        Public Shared AlterarObservacao As Boolean = False
        Public Shared Excluir As Boolean = False
        Public Shared Liquidar As Boolean = False
        Public Shared AlterarCaixaLiquidar As Boolean = False
        Public Shared AlterarDataPagamento As Boolean = False
        Public Shared AcessarHistorico As Boolean = False
        Public Shared DesfazerPagamento As Boolean = False
    End Class

    Private Sub grdContasEd_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasEd.CellContentClick
        ' Commits the pending cell edit as soon as the cell content is clicked, so a checkbox
        ' toggle in "csel" is already committed when the undo button reads FormattedValue.
        sender.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub
    Private Sub grdContasEd_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasEd.CellDoubleClick
        ' The index round-trips through a string and back to a number, so 3 becomes "3" and then 3
        ' again.
        Dim vlColuna As Integer = e.ColumnIndex.ToString * 1
        Dim vlNomeColuna As String
        vlNomeColuna = sender.Columns(vlColuna).Name
        ' A refused permission shows the alert and exits before the lookup opens. Double-click
        ' reacts only to colEdPlanoContas, not to colEdCodPC.
        If vlNomeColuna = "colEdPlanoContas" Then
            If cPermissoes.AlterarPlanoContas = False Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Exit Sub
            End If
            btnFind_PlanoContas()
        End If
        If vlNomeColuna = "colEdCentroCusto" Then
            If cPermissoes.AlterarCentroCusto = False Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Exit Sub
            End If
            btnFind_CentroCusto()
        End If
    End Sub

    Private Sub grdContasEd_KeyUp(sender As Object, e As KeyEventArgs) Handles grdContasEd.KeyUp
        Dim vlColuna As Integer = sender.CurrentCell.ColumnIndex
        Dim vlNomeColuna As String
        vlNomeColuna = sender.Columns(vlColuna).Name
        ' Only F1 opens lookups from the keyboard. Unlike double-click, the plan lookup also opens
        ' from colEdCodPC.
        If e.KeyCode = Keys.F1 Then
            If vlNomeColuna = "colEdPlanoContas" Or vlNomeColuna = "colEdCodPC" Then
                If cPermissoes.AlterarPlanoContas = False Then
                    mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                    Exit Sub
                End If
                btnFind_PlanoContas()
            End If
            If vlNomeColuna = "colEdCentroCusto" Then
                If cPermissoes.AlterarCentroCusto = False Then
                    mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                    Exit Sub
                End If
                btnFind_CentroCusto()
            End If
        End If
    End Sub
    Private Sub txtCPF_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Procura_ClienteCPF()
    End Sub

    Private Sub txtCodigoCliente_KeyPressEnter(sender As Object, e As EventArgs) Handles txtCodigoCliente.KeyPressEnter
        ' Enter moves focus to the document field only when the selected tab is named "TabPage1";
        ' on any other tab it does nothing.
        If tabAbas.SelectedTab.Name = "TabPage1" Then
            txtDocumentoOrigem.SetFocus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Enter on the document field moves focus to the total value field.
    ''' </summary>
    Private Sub txtDocumentoOrigem_KeyPressEnter(sender As Object, e As EventArgs) Handles txtDocumentoOrigem.KeyPressEnter
        txtValorTotal.SetFocus()
    End Sub
    ''' <summary>
    ''' Each TextChangeComplete handler runs the lookup that matches its field once editing
    ''' finishes.
    ''' </summary>
    Private Sub txtPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtPlanoContas.TextChangeComplete
        Procura_PlanoContas()
    End Sub

    Private Sub txtCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCentroCusto.TextChangeComplete
        Procura_CentroCusto()
    End Sub

    Private Sub txtCaixaInc_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixaInc.TextChangeComplete
        Procura_CaixaInc()
    End Sub

    ''' <summary>
    ''' Enter on the plan field moves focus to the cost center field.
    ''' </summary>
    Private Sub txtPlanoContas_KeyPressEnter(sender As Object, e As EventArgs) Handles txtPlanoContas.KeyPressEnter
        txtCentroCusto.SetFocus()
    End Sub
    Private Sub txtCaixa_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixa.TextChangeComplete
        Procura_Caixa()
    End Sub

    Private Sub txtDia_TextChangeComplete(sender As Object, e As EventArgs) Handles txtDia.TextChangeComplete
        ' Installments are recalculated only when the text differs from TextAnterior, so
        ' confirming the same day again does nothing.
        If txtDia.TextAnterior = txtDia.Text Then Exit Sub
        CalculaParcelas()
    End Sub

    Private Sub btnAddCliente_Click(sender As Object, e As EventArgs) Handles btnAddCliente.Click
        cForms.openChildForm(fClientesCad)
    End Sub

    Private Sub chkCAbertas_EnabledChanged(sender As Object, e As EventArgs) Handles chkCAbertas.EnabledChanged
        ' Ties visibility to the enabled state, so disabling the checkbox also hides it.
        sender.Visible = sender.Enabled
    End Sub

    Private Sub chkCPagas_EnabledChanged(sender As Object, e As EventArgs) Handles chkCPagas.EnabledChanged
        sender.Visible = sender.Enabled
    End Sub

    Private Sub btnDesfazer_Click_1(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Dim vlQtd As Integer = 0
        Dim vlValor As Double = 0
        Dim vlExistePago As Boolean = False
        ' First pass. Checked rows in situation "90" are counted and their values summed; any
        ' other checked row sets vlExistePago. For example, rows "90" at 100, "90" at 50 and "00"
        ' give vlQtd=2, vlValor=150 and vlExistePago=True.
        For vlContador As Integer = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(vlContador).Cells("csel").FormattedValue = True Then
                If grdContasEd.Rows(vlContador).Cells("colSituacao").FormattedValue = "90" Then
                    vlQtd += 1
                    vlValor += (grdContasEd.Rows(vlContador).Cells("colEdValor").FormattedValue * 1)
                Else
                    vlExistePago = True
                End If
            End If
        Next
        ' With no checked "90" rows, the handler exits without asking, even if other rows are
        ' checked. The dialog's default button is No.
        If vlQtd > 0 Then
            Dim vlResultado As MsgBoxResult = MsgBox("Confirma a desfazer o pagamento de " & vlQtd & " conta(s)," & vbCrLf &
                                                "no valor total de R$ " & cFormat.Moeda(vlValor, "", -1) & " ?",
                                                MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirmação de exclusão")
            If vlResultado = vbNo Then Exit Sub
        Else
            Exit Sub
        End If
        ' Second pass, using the same filter as the first, so only the confirmed rows are
        ' processed.
        For vlContador As Integer = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(vlContador).Cells("csel").FormattedValue = True AndAlso grdContasEd.Rows(vlContador).Cells("colSituacao").FormattedValue = "90" Then
                Dim vlConta As New cContasRP.Conta
                vlConta.Id = grdContasEd.Rows(vlContador).Cells("colIdEd").FormattedValue
                ' Resets the record to situation "00" with the fixed date 01/01/1500 as its
                ' payment date.
                vlConta.DataPagamento = CDate("01/01/1500")
                vlConta.Situacao = "00"
                cContasRP.Grava_Conta(vlConta, Me.vlADOCom)
                Dim vlMovimento As New cCaixa.Movimento
                ' The "CP-" prefix plus the record Id links the record to its cash movement.
                ' CodigoCaixa and Valor are read from vlMovimento after this call, so the new
                ' entry depends on the call filling them in.
                vlMovimento.Id_Referencia = "CP-" & vlConta.Id
                cCaixa.ExcluiCaixaDemontrativo(vlMovimento, Me.vlADOCom)
                Dim vlPagamento As New cCaixa.Pagamento
                ' Takes the date from dtpPagamento and the time of day from the current clock.
                vlPagamento.DataMovimento = Format(dtpPagamento.Value, "yyyy-MM-dd ") & " " & Format(Date.Now, "HH:mm:ss")
                vlPagamento.CodigoCaixa = vlMovimento.CodigoCaixa
                vlPagamento.Complemento = lblCliente.Text
                vlPagamento.OrigemPagamento = "Exclusão de Conta Paga"
                vlPagamento.CodigoPagamento = "Din"
                vlPagamento.DescricaoPagamento = "Dinheiro"
                vlPagamento.Valor = vlMovimento.Valor
                vlPagamento.TipoES = "E"
                cCaixa.LancaPagamento(vlPagamento, Me.vlADOCom)
            End If
        Next
        ' If any checked row was not in situation "90", ExcluirContas runs next; otherwise the
        ' grid is reloaded with Procura_Contas.
        If vlExistePago = True Then
            ExcluirContas()
        Else
            Procura_Contas()
        End If
    End Sub

    Private Sub txtPlanoContas_Load(sender As Object, e As EventArgs) Handles txtPlanoContas.Load

    End Sub

    Private Sub txtCentroCusto_Load(sender As Object, e As EventArgs) Handles txtCentroCusto.Load

    End Sub

    Private Sub txtCaixa_Load(sender As Object, e As EventArgs) Handles txtCaixa.Load

    End Sub

End Class
