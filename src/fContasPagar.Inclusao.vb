' Handles the entry of payable accounts on the fContasPagar form. The user picks a term in
' cboPrazo, CalculaParcelas fills grdContasInc with instalments, and cell edits keep each row's
' days (cPrazo), due date (cVencimento) and amount (cValor) in step with each other.
' btnGravar_Click checks the form with Confere_Dados_Inc, then saves one account per grid row
' through cContasRP.Grava_Conta. With the "à Vista" term CalculaParcelas builds a single row, the
' account gets a payment date equal to its due date, and the payment is also posted to the chosen
' cash register, first through Lanca_Caixa_Diario and then as a cash movement.
Imports System.Data.SqlClient
Imports HtmlAgilityPack
Imports System.Math
Imports Newtonsoft.Json
Imports PdfSharp
Imports FontAwesome.Sharp

Partial Public Class fContasPagar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after any cell of the instalment grid is edited, with sender used late-bound. A
    ''' rejected entry is replaced by varValorAnteriorCell, so the code relies on that field holding
    ''' the cell's content from before the edit.
    ''' </summary>
    Private Sub grdContasInc_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdContasInc.CellEndEdit

        ' ColumnIndex is turned into text and multiplied by 1, which coerces it back to an
        ' Integer. The column name then decides which of the three branches below runs.
        Dim coluna As Integer = e.ColumnIndex.ToString * 1
        Dim nomeColuna As String = sender.Columns(coluna).Name
        Dim varLinha As Integer = sender.CurrentRow.Index

        If nomeColuna = "cPrazo" Then
            'verificar se o valor digitado é numérico, caso seja diferente manter o valor anterior
            If IsNumeric(sender.Rows(varLinha).Cells("cPrazo").FormattedValue) = False Then
                ' A non-numeric term is reverted before the due date is derived from it, so
                ' AddDays below receives a number of days.
                sender.Rows(varLinha).Cells("cPrazo").value = varValorAnteriorCell
            End If

            'calcular vencimento de acordo com data atual + dias
            sender.Rows(varLinha).Cells("cVencimento").Value = cFormat.Data(CStr(Date.Now.AddDays(sender.Rows(varLinha).Cells("cPrazo").FormattedValue)))

        End If

        ' A typed due date is normalised by cFormat.Data, reverted if it is not a date, and fixed
        ' as dd/MM/yyyy. It then drives cPrazo, the reverse of the branch above.
        If nomeColuna = "cVencimento" Then
            sender.Rows(varLinha).Cells("cVencimento").Value = cFormat.Data(sender.Rows(varLinha).Cells("cVencimento").FormattedValue)

            If IsDate(sender.Rows(varLinha).Cells("cVencimento").FormattedValue) = False Then
                sender.Rows(varLinha).Cells("cVencimento").Value = cFormat.Data(varValorAnteriorCell)
            End If
            sender.Rows(varLinha).Cells("cVencimento").Value = Format(CDate(sender.Rows(varLinha).Cells("cVencimento").FormattedValue), "dd/MM/yyyy")

            ' The extra day offsets the time of day carried by Date.Now, because DateDiff by day
            ' drops partial days. At 14:00 on the 10th, a due date of the 15th is measured to
            ' 00:00 on the 16th, which is 5.4 days and gives 5 rather than 4.
            Dim varDias As Integer = DateDiff(DateInterval.Day, Date.Now, CDate(sender.Rows(varLinha).Cells("cVencimento").FormattedValue).AddDays(1))
            sender.Rows(varLinha).Cells("cPrazo").value = varDias
        End If

        ' A value that is not numeric, or not above zero, is replaced by the previous one. The
        ' result is then rewritten through cFormat.Moeda, and CalculaValorParcelado runs on every
        ' edit of this column.
        If nomeColuna = "cValor" Then
            If IsNumeric(sender.Rows(varLinha).Cells("cValor").FormattedValue) = False Then
                sender.Rows(varLinha).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
            Else
                If IsNumeric(sender.Rows(varLinha).Cells("cValor").FormattedValue) = False Then
                    sender.Rows(varLinha).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                Else
                    ' Multiplying the formatted text by 1 makes it numeric so it can be compared;
                    ' 0 or a negative amount is refused.
                    If (sender.Rows(varLinha).Cells("cValor").FormattedValue * 1) <= 0 Then
                        sender.Rows(varLinha).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                    End If
                End If
            End If

            sender.Rows(varLinha).Cells("cValor").Value = cFormat.Moeda(sender.Rows(varLinha).Cells("cValor").FormattedValue, "", -1)
            Call CalculaValorParcelado()
        End If
    End Sub

    Private Sub btnAConsulta_Click(sender As Object, e As EventArgs) Handles btnAConsulta.Click
        Call cForms.openChildForm(fConsultaPagar)
    End Sub
    ''' <summary>
    ''' Enter moves focus from the total to the instalment count and then to the term. Enter on the
    ''' term builds the grid in cboPrazo_KeyDown.
    ''' </summary>
    Private Sub txtValorTotal_KeyPressEnter(sender As Object, e As EventArgs) Handles txtValorTotal.KeyPressEnter
        Call txtParcelas.SetFocus
    End Sub
    Private Sub txtParcelas_KeyPressEnter(sender As Object, e As EventArgs) Handles txtParcelas.KeyPressEnter
        Call cboPrazo.Select()
    End Sub

    Private Sub cboPrazo_KeyDown(sender As Object, e As KeyEventArgs) Handles cboPrazo.KeyDown
        ' Only Enter triggers the calculation here, so changing the selection by itself does not
        ' rebuild the grid.
        If e.KeyCode = Keys.Enter Then
            Call CalculaParcelas()
            Call btnGerar.Select
        End If
    End Sub

    Private Sub cboPrazo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPrazo.SelectedIndexChanged
        ' Index 1 enables txtDia, preset to today's day. Any other term shows "-", which
        ' CalculaParcelas reads as non-numeric, so it falls back to today's day.
        If cboPrazo.SelectedIndex = 1 Then
            txtDia.Text = Now.Day
            txtDia.Enabled = True
            txtDia.SetFocus()
        Else
            txtDia.Text = "-"
            txtDia.Enabled = False
        End If

        ' The à Vista layout hides the collection form and btnGerar. Confere_Dados_Inc follows the
        ' same split and requires the cash register instead of a collection form.
        If cCombobox.GetTexto(cboPrazo) = "à Vista" Then
            txtParcelas.Text = "1" 'forçar a qtd de parcelas 1 na forma à vista
            ' Column 3 is addressed by position, so reordering the grid's columns would rename the
            ' wrong header.
            grdContasInc.Columns(3).HeaderText = "Pagamento" 'troca o nome de vencimento para pagamento

            pnlAVista.Visible = True 'exibir caixa e formpagamento
            Label4.Visible = False  'Form de Cobrança
            cboFormaCobranca.Visible = False
            btnGerar.Visible = False 'oculta o botão gerar
            grdContasInc.BackgroundColor = Color.FromArgb(235, 235, 235)
        Else
            grdContasInc.Columns(3).HeaderText = "Vencimento" 'troca o nome de pagamento para vencimento
            pnlAVista.Visible = False 'ocultar caixa e formpagamento
            Label4.Visible = True  'Form de Cobrança
            cboFormaCobranca.Visible = True
            Label4.Visible = True  'Form de Cobrança
            cboFormaCobranca.Visible = True
            btnGerar.Visible = True 'exibe o botão gerar
            grdContasInc.BackgroundColor = Color.FromArgb(250, 250, 250)
        End If
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click

        ' Nothing is saved unless every check in Confere_Dados_Inc passes, including a non-empty
        ' grid with valid dates and values.
        If Confere_Dados_Inc() = False Then
            Exit Sub
        End If

        ' Each grid row becomes its own account, numbered 1 to N out of N in row order. Supplier,
        ' document, collection form, plan and cost centre are shared by all rows.
        For I As Integer = 0 To grdContasInc.Rows.Count - 1
            Dim varConta As New cContasRP.Conta

            varConta.CodigoLoja = vgEmpresaCodigo
            varConta.CodigoParticipante = txtCodigoCliente.Text
            varConta.TipoRP = "P"
            varConta.NumeroDocumento = txtDocumentoOrigem.Text
            varConta.TipoCobranca = cCombobox.GetValue(cboFormaCobranca)
            varConta.Parcela = I + 1
            varConta.TotalParcelas = grdContasInc.Rows.Count

            ' The plan of accounts and cost centre codes are copied only when their description
            ' labels are filled. A code typed without a description is left out.
            If lblPlanoContas.Text <> "" Then
                varConta.CPlanoContas = txtPlanoContas.Text
            End If

            If lblCentroCusto.Text <> "" Then
                varConta.CCentroCusto = txtCentroCusto.Text
            End If

            varConta.Observacao = txtObservacao.Text
            varConta.Vencimento = CDate(grdContasInc.Rows(I).Cells("cVencimento").FormattedValue)
            varConta.ValorParcela = CDbl(grdContasInc.Rows(I).Cells("cValor").FormattedValue)
            varConta.NumeroTituloBco = grdContasInc.Rows(I).Cells("cTitulo").FormattedValue.ToString

            If cCombobox.GetTexto(cboPrazo) = "à Vista" Then
                'laçamento direto no caixa
                varConta.DataPagamento = varConta.Vencimento
                ' Situacao "90" is set only for à Vista, together with a payment date equal to the
                ' due date.
                varConta.Situacao = "90"
            End If

            'gravar a conta
            If cContasRP.Grava_Conta(varConta, vlADOCom) = False Then
                Call mPNAlert.ShowAlert("Erro ao gravar conta.", mPNAlert.PNAlertType.Error, "")
                ' Leaving here keeps the rows already saved in earlier iterations.
                Exit Sub
            End If

            If cCombobox.GetTexto(cboPrazo) = "à Vista" Then

                'laçamento direto no caixa
                'GRAVA LANÇAMENTO FINANCEIRO
                ' The cash payment is posted only once Grava_Conta has saved the account, and it
                ' takes the grid's total, which is this row's amount: the à Vista form forces
                ' one instalment.
                Lanca_Caixa_Diario()

                Dim varMovCaixa As New cCaixa.Movimento

                ' The movement is tied to the saved account by "CP-" plus varConta.Id, which is
                ' read after Grava_Conta has returned.
                varMovCaixa.Id_Referencia = "CP-" & varConta.Id
                varMovCaixa.DataMovimento = Date.Now
                varMovCaixa.CodigoCaixa = txtCaixaInc.Text
                varMovCaixa.CodigoParticipante = txtCodigoCliente.Text
                varMovCaixa.NomeParticipante = lblCliente.Text
                varMovCaixa.NumeroDocumento = txtDocumentoOrigem.Text

                ' Plan and cost centre reach the movement only if they were set on the account
                ' above.
                If IsNothing(varConta.CPlanoContas) = False Then
                    varMovCaixa.CPlanoContas = varConta.CPlanoContas
                End If

                If IsNothing(varConta.CCentroCusto) = False Then
                    varMovCaixa.CCentroCusto = varConta.CCentroCusto
                End If

                varMovCaixa.Complemento = txtObservacao.Text
                varMovCaixa.TipoES = "S"
                varMovCaixa.Valor = varConta.ValorParcela

                cCaixa.LancaCaixaDemontrativo(varMovCaixa, vlADOCom)

            End If

        Next

        ' Reached only when every row was saved. Limpa_Tela then runs and focus returns to the
        ' supplier code.
        Call mPNAlert.ShowAlert("Contas incluídas", mPNAlert.PNAlertType.Success, "")

        Limpa_Tela()

        Call txtCodigoCliente.SetFocus
    End Sub

    ''' <summary>
    ''' Posts the payment to the register in txtCaixaInc, using the method chosen in cboPagamento.
    ''' Its amount is the text of lblTotalParcelado, converted implicitly, so that label must hold a
    ''' number when this runs.
    ''' </summary>
    Private Sub Lanca_Caixa_Diario()
        Dim varMovDiario As New cCaixa.Pagamento

        varMovDiario.CodigoCaixa = txtCaixaInc.Text
        varMovDiario.Complemento = lblCliente.Text
        varMovDiario.OrigemPagamento = "Pagamento a Vista"
        varMovDiario.CodigoPagamento = cCombobox.GetValue(cboPagamento)
        varMovDiario.DescricaoPagamento = cCombobox.GetTexto(cboPagamento)
        varMovDiario.Valor = lblTotalParcelado.Text
        varMovDiario.TipoES = "S"

        cCaixa.LancaPagamento(varMovDiario, vlADOCom)

    End Sub

    ''' <summary>
    ''' Splits txtValorTotal into txtParcelas instalments by the term chosen in cboPrazo. The
    ''' cents left by the division go to the last one: 100,00 in 3 gives 33,33 33,33 33,34.
    ''' </summary>
    Private Sub CalculaParcelas()
        ' The grid is emptied first, so invalid input leaves no instalments, and Confere_Dados_Inc
        ' will then refuse to save.
        grdContasInc.Rows.Clear()
        ' Even on an early exit the totals are refreshed, so they match the now empty grid.
        If Not IsNumeric(txtValorTotal.Text) Or Not IsNumeric(txtParcelas.Text) Then CalculaValorParcelado() : Exit Sub
        Dim varTotal As Double = txtValorTotal.Text
        Dim varQtd As Integer = CInt(txtParcelas.Text)
        If cboPrazo.Text = "à Vista" Then varQtd = 1
        If varTotal <= 0 Or varQtd <= 0 Then CalculaValorParcelado() : Exit Sub

        Dim varParcela As Double = Math.Round(varTotal / varQtd, 2)
        Dim varDia As Integer = Date.Now.Day
        ' txtDia is used only when it is numeric and from 1 to 31. A "-" or an empty box keeps
        ' today's day.
        If IsNumeric(txtDia.Text) AndAlso CInt(txtDia.Text) >= 1 AndAlso CInt(txtDia.Text) <= 31 Then varDia = CInt(txtDia.Text)

        For vIdP As Integer = 1 To varQtd
            Dim varVencimento As Date
            Select Case cboPrazo.Text
                Case "Dia do mês"
                    Dim varMes As Date = Date.Now.Date.AddMonths(vIdP)
                    ' The chosen day is clamped to the month's length. Day 31 with April as the
                    ' target month gives 30 April, and the following instalment returns to 31 May
                    ' because each month is counted from today.
                    varVencimento = New Date(varMes.Year, varMes.Month, Math.Min(varDia, Date.DaysInMonth(varMes.Year, varMes.Month)))
                Case "7 Dias"
                    varVencimento = Date.Now.Date.AddDays(7 * vIdP)
                Case "15 Dias"
                    varVencimento = Date.Now.Date.AddDays(15 * vIdP)
                Case "à Vista"
                    varVencimento = Date.Now.Date
                Case Else
                    ' Any other term text falls back to 30-day steps, including one not listed
                    ' here.
                    varVencimento = Date.Now.Date.AddDays(30 * vIdP)
            End Select

            Dim varValor As Double = varParcela
            If vIdP = varQtd Then varValor = Math.Round(varTotal - varParcela * (varQtd - 1), 2)

            Dim varLinha As Integer = grdContasInc.Rows.Add()
            ' Instalment numbers are zero-padded, so 3 becomes "03".
            grdContasInc.Rows(varLinha).Cells("cParcela").Value = Format(vIdP, "00")
            ' Both dates are at midnight, so this is an exact count: 30 for the first 30-day
            ' instalment and 0 for à Vista.
            grdContasInc.Rows(varLinha).Cells("cPrazo").Value = DateDiff(DateInterval.Day, Date.Now.Date, varVencimento)
            grdContasInc.Rows(varLinha).Cells("cVencimento").Value = cFormat.Data(varVencimento)
            grdContasInc.Rows(varLinha).Cells("cValor").Value = cFormat.Moeda(varValor, "", -1)
        Next

        ' Totals are refreshed once, after all rows exist.
        CalculaValorParcelado()
    End Sub

    ''' <summary>
    ''' Only the supplier/customer and the form of collection raise an alert. An empty instalment
    ''' grid, or a row whose due date is not a date or whose value is not numeric, returns False.
    ''' </summary>
    Private Function Confere_Dados_Inc() As Boolean

        ' The function starts as False, so every Exit Function below reports failure.
        Confere_Dados_Inc = False

        If lblCliente.Text = "" Then
            mPNAlert.ShowAlert("É necessário selecionar um cliente.", mPNAlert.PNAlertType.Warning, "")
            txtCodigoCliente.SetFocus()
            Exit Function
        End If

        ' For à Vista, a cash register must be chosen (its label filled) instead of a collection
        ' form.
        If cboPrazo.Text = "à Vista" Then
            If lblCaixaInc.Text = "" Then
                mPNAlert.ShowAlert("Selecionar o caixa.", mPNAlert.PNAlertType.Warning, "")
                txtCaixaInc.SetFocus()
                Exit Function
            End If
        ElseIf cCombobox.GetValue(cboFormaCobranca) = "" Then
            mPNAlert.ShowAlert("Selecionar forma de cobrança", mPNAlert.PNAlertType.Warning, "")
            cboFormaCobranca.Select()
            Exit Function
        End If

        ' An empty grid fails without any alert.
        If grdContasInc.Rows.Count = 0 Then Exit Function

        ' Each row must have a parseable due date and a numeric value, which btnGravar_Click
        ' converts with CDate and CDbl.
        For vIdP = 0 To grdContasInc.Rows.Count - 1
            If Not IsDate(grdContasInc.Rows(vIdP).Cells("cVencimento").FormattedValue) Then Exit Function
            If Not IsNumeric(grdContasInc.Rows(vIdP).Cells("cValor").FormattedValue) Then Exit Function
        Next

        Confere_Dados_Inc = True
    End Function

End Class
