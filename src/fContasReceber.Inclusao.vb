' Handles the entry of a new receivable split into instalments. The total, count and term typed in
' the header fields are expanded by CalculaParcelas into rows of grdContasInc, each holding the
' instalment number, days to due, due date and value. The user may then edit any row, and
' grdContasInc_CellEndEdit keeps that row's days and due date consistent, restoring
' varValorAnteriorCell when the input is rejected. The Enter key moves focus from the total to the
' count to the term combo, where Enter builds the grid. Saving checks the header and the grid,
' writes one record per row through Grava_Conta with the same vlADOCom, and then clears the
' screen.
Imports SolviVo.mForms.cForms
Imports SolviVo.mVariaveisG
Imports SolviVo.mTrataErro.cTratamentoErro
Imports SolviVo.mObjetos

Imports MySql.Data.MySqlClient

Imports SolviVo.mForms
Imports SolviVo.cContasRP

Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    Private Sub grdContasInc_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdContasInc.CellEndEdit

        ' The column index is turned into a string and multiplied by 1, which gives back the same
        ' integer; the column name, not the index, then picks the branch below.
        Dim vaColuna As Integer = e.ColumnIndex.ToString * 1
        Dim vaColunanome As String = sender.Columns(vaColuna).Name
        Dim vaLin As Integer = sender.CurrentRow.Index

        If vaColunanome = "cPrazo" Then

            If Not IsNumeric(sender.Rows(vaLin).Cells("cPrazo").FormattedValue) Then ' não é Numerico, volta o valor anterior
                sender.Rows(vaLin).Cells("cPrazo").value = varValorAnteriorCell
            End If

            ' The due date is today plus the days now in cPrazo, so it is read after the check
            ' above, in case the previous value replaced what was typed.
            sender.Rows(vaLin).Cells("cVencimento").Value = cFormat.Data(Date.Now.AddDays(sender.Rows(vaLin).Cells("cPrazo").FormattedValue))

        End If

        '------------------------------------------------------------------------------------------
        If vaColunanome = "cVencimento" Then

            sender.Rows(vaLin).Cells("cVencimento").Value = cFormat.Data(sender.Rows(vaLin).Cells("cVencimento").FormattedValue)

            If Not IsDate(sender.Rows(vaLin).Cells("cVencimento").FormattedValue) Then ' não é Data, volta o valor anterior
                sender.Rows(vaLin).Cells("cVencimento").Value = cFormat.Data(varValorAnteriorCell)
            End If

            ' Rewrites the cell as dd/MM/yyyy, so the grid shows one date format whatever was
            ' typed.
            sender.Rows(vaLin).Cells("cVencimento").Value = Format(CDate(sender.Rows(vaLin).Cells("cVencimento").FormattedValue), "dd/MM/yyyy")

            ' DateDiff by day truncates the time span, and Date.Now carries the time of day. With
            ' now at 10:00 and a due date two days ahead at midnight, the span is 1 day 14 h,
            ' which truncates to 1. Adding one day makes it 2 days 14 h, giving 2.
            Dim vmPrazo As Integer = DateDiff(DateInterval.Day, Date.Now, CDate(sender.Rows(vaLin).Cells("cVencimento").FormattedValue).AddDays(1))
            sender.Rows(vaLin).Cells("cPrazo").value = vmPrazo

        End If
        '------------------------------------------------------------------------------------------

        If vaColunanome = "cValor" Then

            ' A value that is not numeric, or is zero or negative, is replaced by the previous
            ' cell value in money format. In every case the cell is then reformatted and
            ' CalculaValorParcelado runs.
            If Not IsNumeric(sender.Rows(vaLin).Cells("cValor").FormattedValue) Then ' não é Numerico, volta o valor anterior
                sender.Rows(vaLin).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
            Else

                If Not IsNumeric(sender.Rows(vaLin).Cells("cValor").FormattedValue) Then ' não é Numerico, volta o valor anterior
                    sender.Rows(vaLin).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                Else

                    If sender.Rows(vaLin).Cells("cValor").FormattedValue * 1 <= 0 Then ' Se Valor zero ou negativo volta o valor anterior
                        sender.Rows(vaLin).Cells("cValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                    End If

                End If
            End If

            sender.Rows(vaLin).Cells("cValor").Value = cFormat.Moeda(sender.Rows(vaLin).Cells("cValor").FormattedValue, "", -1)

            CalculaValorParcelado()

        End If

    End Sub

    Private Sub btnAConsulta_Click(sender As Object, e As EventArgs) Handles btnAConsulta.Click
        mForms.cForms.openChildForm(My.Forms.fConsultaReceber)
    End Sub

    ''' <summary>
    ''' Enter moves focus along the entry order: total, then instalment count, then term.
    ''' </summary>
    Private Sub txtValorTotal_KeyPressEnter(sender As Object, e As EventArgs) Handles txtValorTotal.KeyPressEnter
        txtParcelas.SetFocus()
    End Sub

    Private Sub txtParcelas_KeyPressEnter(sender As Object, e As EventArgs) Handles txtParcelas.KeyPressEnter
        cboPrazo.Select()
    End Sub

    Private Sub cboPrazo_KeyDown(sender As Object, e As KeyEventArgs) Handles cboPrazo.KeyDown

        ' verifica o evendo, pois em objeto com dropdownlist, somente pode 
        ' ser utilizado no keydown, keydownenter ou keyenter(este não gerar evento no dropdownlist)
        ' o keydown não esta definido no objeto, pois a chamada é anterior, antes de chegar no kdl
        If e.KeyCode = Keys.Enter Then

            ' Enter on the term rebuilds the whole grid from the header fields, discarding any
            ' edits made to its rows.
            CalculaParcelas()
            btnGerar.Select()  'não é .Focus, pois .focus ativa o keydown duas vezes
        End If
    End Sub

    Private Sub cboPrazo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPrazo.SelectedIndexChanged
        ' Index 1 lets the user type the day of the month, starting from today's day. Any other
        ' choice puts "-" in txtDia, which CalculaParcelas finds not numeric, so it falls back to
        ' today's day.
        If cboPrazo.SelectedIndex = 1 Then
            txtDia.Text = Date.Now.Day
            txtDia.Enabled = True
            txtDia.SetFocus()
        Else
            txtDia.Text = "-"
            txtDia.Enabled = False
        End If
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click

        If Not Confere_Dados_Inc() Then
            Exit Sub
        End If

        ' One record is written per grid row, numbered from 1, with the row count as the total, so
        ' the grid order sets the instalment numbers.
        For i As Integer = 0 To grdContasInc.Rows.Count - 1

            Dim vmConta As New Conta
            vmConta.CodigoLoja = vgEmpresaCodigo
            vmConta.CodigoParticipante = txtCodigoCliente.Text
            vmConta.TipoRP = "R"
            vmConta.NumeroDocumento = txtDocumentoOrigem.Text
            vmConta.Parcela = i + 1
            vmConta.TotalParcelas = grdContasInc.Rows.Count
            ' Seller, chart of accounts and cost centre are set only when the label beside their
            ' code is filled; otherwise those properties keep whatever the new Conta holds.
            If lblVendedor.Text <> "" Then
                vmConta.CResponsavel = txtVendedor.Text
            End If
            vmConta.TipoCobranca = cCombobox.GetValue(cboFormaCobranca)
            If lblPlanoContas.Text <> "" Then
                vmConta.CPlanoContas = txtPlanoContas.Text
            End If
            If lblCentroCusto.Text <> "" Then
                vmConta.CCentroCusto = txtCentroCusto.Text
            End If
            vmConta.Observacao = txtObservacao.Text
            ' Due date and value are parsed back from the text shown in the grid, which
            ' Confere_Dados_Inc has checked as date and numeric.
            vmConta.Vencimento = CDate(grdContasInc.Rows(i).Cells("cVencimento").FormattedValue)
            vmConta.ValorParcela = CDbl(grdContasInc.Rows(i).Cells("cValor").FormattedValue)

            Grava_Conta(vmConta, vlADOCom)

        Next

        ' Limpa a Tela e deixa pronto para outra inclusão
        Limpa_Tela()
        ' After clearing, focus returns to the customer code for the next entry.
        txtCodigoCliente.SetFocus()

    End Sub

    ''' <summary>
    ''' Splits txtValorTotal into txtParcelas instalments by the term chosen in cboPrazo. The
    ''' cents left by the division go to the last one: 100,00 in 3 gives 33,33 33,33 33,34.
    ''' </summary>
    Private Sub CalculaParcelas()
        ' The grid is emptied first, so invalid header input leaves no rows, and
        ' CalculaValorParcelado still runs on the empty grid.
        grdContasInc.Rows.Clear()
        If Not IsNumeric(txtValorTotal.Text) Or Not IsNumeric(txtParcelas.Text) Then CalculaValorParcelado() : Exit Sub
        Dim varTotal As Double = txtValorTotal.Text
        Dim varQtd As Integer = CInt(txtParcelas.Text)
        ' "à Vista" forces a single instalment due today, whatever txtParcelas holds.
        If cboPrazo.Text = "à Vista" Then varQtd = 1
        If varTotal <= 0 Or varQtd <= 0 Then CalculaValorParcelado() : Exit Sub

        Dim varParcela As Double = Math.Round(varTotal / varQtd, 2)
        Dim varDia As Integer = Date.Now.Day
        ' A day that is not numeric, such as "-", or that falls outside 1 to 31 keeps today's day.
        If IsNumeric(txtDia.Text) AndAlso CInt(txtDia.Text) >= 1 AndAlso CInt(txtDia.Text) <= 31 Then varDia = CInt(txtDia.Text)

        For vIdP As Integer = 1 To varQtd
            Dim varVencimento As Date
            Select Case cboPrazo.Text
                Case "Dia do mês"
                    Dim varMes As Date = Date.Now.Date.AddMonths(vIdP)
                    ' The chosen day is clamped to the month's length: day 31 with a step landing
                    ' in a 28-day February gives the 28th.
                    varVencimento = New Date(varMes.Year, varMes.Month, Math.Min(varDia, Date.DaysInMonth(varMes.Year, varMes.Month)))
                Case "7 Dias"
                    varVencimento = Date.Now.Date.AddDays(7 * vIdP)
                Case "15 Dias"
                    varVencimento = Date.Now.Date.AddDays(15 * vIdP)
                Case "à Vista"
                    varVencimento = Date.Now.Date
                ' Any other term text uses steps of 30 days.
                Case Else
                    varVencimento = Date.Now.Date.AddDays(30 * vIdP)
            End Select

            Dim varValor As Double = varParcela
            ' The last instalment absorbs the rounding, which can also make it smaller. For
            ' example, 200,00 in 3 rounds each share to 66,67, and the last is 200,00 - 133,34 =
            ' 66,66.
            If vIdP = varQtd Then varValor = Math.Round(varTotal - varParcela * (varQtd - 1), 2)

            Dim varLinha As Integer = grdContasInc.Rows.Add()
            grdContasInc.Rows(varLinha).Cells("cParcela").Value = Format(vIdP, "00")
            ' Both dates are at midnight, so DateDiff gives whole days. The format 00 shows
            ' instalment 1 as 01.
            grdContasInc.Rows(varLinha).Cells("cPrazo").Value = DateDiff(DateInterval.Day, Date.Now.Date, varVencimento)
            grdContasInc.Rows(varLinha).Cells("cVencimento").Value = cFormat.Data(varVencimento)
            grdContasInc.Rows(varLinha).Cells("cValor").Value = cFormat.Moeda(varValor, "", -1)
        Next

        CalculaValorParcelado()
    End Sub

    ''' <summary>
    ''' Only the supplier/customer and the form of collection raise an alert. An empty instalment
    ''' grid, or a row whose due date is not a date or whose value is not numeric, returns False.
    ''' </summary>
    Private Function Confere_Dados_Inc() As Boolean

        ' The function name holds the result, so every early Exit Function returns False.
        Confere_Dados_Inc = False

        If lblCliente.Text = "" Then
            mPNAlert.ShowAlert("É necessário selecionar um cliente.", mPNAlert.PNAlertType.Warning, "")
            txtCodigoCliente.SetFocus()
            Exit Function
        End If

        If cCombobox.GetValue(cboFormaCobranca) = "" Then
            mPNAlert.ShowAlert("Selecionar forma de cobrança", mPNAlert.PNAlertType.Warning, "")
            cboFormaCobranca.Select()
            Exit Function
        End If

        If grdContasInc.Rows.Count = 0 Then Exit Function

        For vIdP = 0 To grdContasInc.Rows.Count - 1
            If Not IsDate(grdContasInc.Rows(vIdP).Cells("cVencimento").FormattedValue) Then Exit Function
            If Not IsNumeric(grdContasInc.Rows(vIdP).Cells("cValor").FormattedValue) Then Exit Function
        Next

        Confere_Dados_Inc = True
    End Function

End Class
