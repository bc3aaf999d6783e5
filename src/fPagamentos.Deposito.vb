' Manages bank-deposit payments on the payment form: editing installment rows, choosing a cash or
' bank account, and recording the deposit. Editing an installment in grdContasInc keeps its term
' in days and its due date in step, and refreshes the installment total through
' CalculaValorParcelado. The account is picked from a lookup dialog or typed as a code, and both
' paths fill lblCaixaBco. btnConfirmaDepBco requires that label before EfetuaPagamento_DepBco
' lowers lblValorReceber and adds the amount to the "Dep" row of grdPgtos.
Imports SolviVo.mForms.cForms
Imports SolviVo.mForms.cGridview
Imports SolviVo.mPNAlert
Partial Public Class fPagamentos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A rejected edit falls back to varValorAnteriorCell, the cell's earlier value.
    ''' </summary>
    Private Sub grdContasInc_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasInc.CellEndEdit
        Dim vColumn As Integer
        vColumn = e.ColumnIndex.ToString * 1
        Dim vColunaNome As String = sender.Columns(vColumn).Name
        Dim vRow As Integer
        vRow = sender.CurrentRow.Index
        ' Prazo counts days from today, so the due date is recomputed as today plus that many
        ' days; a prazo of 30 gives the date 30 days ahead.
        If vColunaNome = "cPrazo" Then
            If Not IsNumeric(sender.Rows(vRow).Cells("cPrazo").FormattedValue) Then
                sender.Rows(vRow).Cells("cPrazo").value = varValorAnteriorCell
            End If
            sender.Rows(vRow).Cells("cVencimento").Value = cFormat.Data(Date.Now.AddDays(sender.Rows(vRow).Cells("cPrazo").FormattedValue))
        End If
        ' The date is normalised through cFormat.Data before it is validated, then rewritten as
        ' dd/MM/yyyy and converted back into a prazo.
        If vColunaNome = "cVencimento" Then
            sender.Rows(vRow).Cells("cVencimento").Value = cFormat.Data(sender.Rows(vRow).Cells("cVencimento").FormattedValue)
            If Not IsDate(sender.Rows(vRow).Cells("cVencimento").FormattedValue) Then
                sender.Rows(vRow).Cells("cVencimento").Value = cFormat.Data(varValorAnteriorCell)
            End If
            sender.Rows(vRow).Cells("cVencimento").Value = Format(CDate(sender.Rows(vRow).Cells("cVencimento").FormattedValue), "dd/MM/yyyy")
            ' Adding one day to the due date makes up for the part of today already gone. A due
            ' date three days ahead, entered at noon, spans three and a half days and yields prazo
            ' 3.
            Dim vResultado As Integer = DateDiff(DateInterval.Day, Date.Now, CDate(sender.Rows(vRow).Cells("cVencimento").FormattedValue).AddDays(1))
            sender.Rows(vRow).Cells("cPrazo").value = vResultado
        End If
        ' A value that is not numeric or not positive is restored to its earlier value. The total
        ' is then recomputed, because it depends on every row.
        If vColunaNome = "cValor" Then
            If Not IsNumeric(sender.Rows(vRow).Cells("cValor").FormattedValue) Then
                sender.Rows(vRow).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell)
            Else
                If Not IsNumeric(sender.Rows(vRow).Cells("cValor").FormattedValue) Then
                    sender.Rows(vRow).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell)
                Else
                    If Not sender.Rows(vRow).Cells("cValor").FormattedValue * 1 > 0 Then
                        sender.Rows(vRow).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell)
                    End If
                End If
            End If
            sender.Rows(vRow).Cells("cValor").Value = cFormat.Moeda(sender.Rows(vRow).Cells("cValor").FormattedValue)
            CalculaValorParcelado()
        End If
    End Sub

    ''' <summary>
    ''' Sums each numeric cValor cell, using the label text itself as the running total, and formats
    ''' the result as currency at the end. Rows that are not numeric are skipped.
    ''' </summary>
    Private Sub CalculaValorParcelado()
        lblTotalParcelado.Text = "0"
        For vLinha As Integer = 0 To grdContasInc.Rows.Count - 1
            If IsNumeric(grdContasInc.Rows(vLinha).Cells("cValor").FormattedValue) Then
                lblTotalParcelado.Text = lblTotalParcelado.Text * 1 + grdContasInc.Rows(vLinha).Cells("cValor").FormattedValue
            End If
        Next
        lblTotalParcelado.Text = cFormat.Moeda(lblTotalParcelado.Text)
    End Sub

    ''' <summary>
    ''' Sets up the shared pGeral search dialog for the caixas table and shows it modally. The
    ''' chosen code and description are copied only when one was picked, and the dialog is disposed
    ''' afterwards.
    ''' </summary>
    Private Sub btnFindCaixa_Click(sender As Object, e As EventArgs) Handles btnFindCaixa.Click
        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        pGeral.Processa_Pesquisa()
        OpenModal(pGeral)
        If pGeral.lblCodigo.Text <> "" Then
            txtCaixa.Text = pGeral.lblCodigo.Text
            lblCaixaBco.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub txtCaixa_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixa.TextChangeComplete
        Procura_Caixa()
    End Sub

    ''' <summary>
    ''' Clearing the description first means an unknown code leaves lblCaixaBco empty, which blocks
    ''' confirmation. Single quotes are doubled to keep the filter expression valid.
    ''' </summary>
    Public Sub Procura_Caixa()
        txtCaixa.Text = cFormat.SubGrupo(txtCaixa.Text)
        lblCaixaBco.Text = ""
        Dim vDataRow As DataRow
        vDataRow = vlADOCom.FindRow("caixas", "CodigoCaixa = '" & txtCaixa.Text.Replace("'", "''") & "'")
        ' vIDNew being false is taken to mean a matching row was found.
        If Not vlADOCom.vIDNew Then
            lblCaixaBco.Text = vDataRow("Descricao").ToString
        End If
    End Sub

    Private Sub btnConfirmaDepBco_Click(sender As Object, e As EventArgs) Handles btnConfirmaDepBco.Click
        If lblCaixaBco.Text = "" Then
            ShowAlert("Selecione um caixa (banco).", PNAlertType.Warning)
            txtCaixa.SetFocus()
        Else
            ' Locking the account controls keeps the deposit tied to the account that was checked.
            txtCaixa.Enabled = False
            btnFindCaixa.Enabled = False
            EfetuaPagamento_DepBco()
        End If

    End Sub

    Private Sub EfetuaPagamento_DepBco()
        If Not IsNumeric(txtDepBcoRecebido.Text) Then
            Exit Sub
        End If

        Dim varValorReceber As Double = lblValorReceber.Text
        ' Caps the deposit at the amount still owed: owing 100 and entering 150 records 100 and
        ' leaves 0 to receive.
        If varValorReceber < txtDepBcoRecebido.Text Then
            txtDepBcoRecebido.Text = cFormat.Moeda(varValorReceber)
        End If
        varValorReceber -= txtDepBcoRecebido.Text
        lblValorReceber.Text = cFormat.Moeda(varValorReceber)

        Dim vRow As Integer = Find_Row(grdPgtos, "pTipo", "Dep", True)

        grdPgtos.Rows(vRow).Cells("pTipo").Value = "Dep"
        grdPgtos.Rows(vRow).Cells("pDescricao").Value = "Depósito"
        ' An empty value starts a new deposit entry; otherwise the amount adds to it, so deposits
        ' of 40 and 60 show 100.
        If grdPgtos.Rows(vRow).Cells("pValor").FormattedValue = "" Then
            grdPgtos.Rows(vRow).Cells("pValor").Value = cFormat.Moeda(txtDepBcoRecebido.Text)
        Else
            grdPgtos.Rows(vRow).Cells("pValor").Value = cFormat.Moeda(CDbl(grdPgtos.Rows(vRow).Cells("pValor").FormattedValue) + CDbl(txtDepBcoRecebido.Text))
        End If

        ' Clearing the input keeps the same amount from being added twice.
        txtDepBcoRecebido.Text = ""

    End Sub

    ''' <summary>
    ''' Opens the deposit tab prefilled with the whole outstanding amount.
    ''' </summary>
    Private Sub btnADepBco_Click(sender As Object, e As EventArgs) Handles btnADepBco.Click
        tabAbas.SelectedTab = TabPage5
        txtDepBcoRecebido.Text = lblValorReceber.Text
    End Sub

    Private Sub picIcon_Click(sender As Object, e As EventArgs) Handles picIcon.Click

    End Sub

    Private Sub btnConfirmaVale_Click(sender As Object, e As EventArgs) Handles btnConfirmaVale.Click
        EfetuaPagamento_Vale()
    End Sub
End Class
