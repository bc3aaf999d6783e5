Partial Public Class fPagamentos
    Inherits System.Windows.Forms.Form

#Region "Dinheiro"
    ''' <summary>
    ''' Cash above the amount still owed is change: 100,00 owed and 150,00 received records 100,00
    ''' and shows 50,00 in lblTroco.
    ''' </summary>
    Private Sub EfetuaPagamento_Dinheiro()
        If Not IsNumeric(txtDinRecebido.Text) Or Not IsNumeric(lblValorReceber.Text) Then Exit Sub
        Dim varValor As Double = lblValorReceber.Text
        Dim varRecebido As Double = txtDinRecebido.Text
        If varRecebido <= 0 Or varValor <= 0 Then Exit Sub

        Dim varPago As Double = varRecebido
        lblTroco.Text = "0,00"
        If varRecebido > varValor Then
            varPago = varValor
            lblTroco.Text = cFormat.Moeda(varRecebido - varValor, "", -1)
        End If

        lblValorReceber.Text = cFormat.Moeda(varValor - varPago, "", -1)

        Dim var_row As Integer = mForms.cGridview.Find_Row(grdPgtos, "pTipo", "Din", True)
        grdPgtos.Rows(var_row).Cells("pTipo").Value = "Din"
        grdPgtos.Rows(var_row).Cells("pDescricao").Value = "Dinheiro"
        grdPgtos.Rows(var_row).Cells("pcolXML").Value = "01"
        grdPgtos.Rows(var_row).Cells("pcolDescXML").Value = "Dinheiro"
        ' A second cash payment is added to the same row; pValorBruto keeps the cash handed over.
        If grdPgtos.Rows(var_row).Cells("pValor").FormattedValue = "" Then
            grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(varPago, "", -1)
            grdPgtos.Rows(var_row).Cells("pValorBruto").Value = cFormat.Moeda(varRecebido, "", -1)
        Else
            grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(grdPgtos.Rows(var_row).Cells("pValor").FormattedValue * 1 + varPago, "", -1)
            grdPgtos.Rows(var_row).Cells("pValorBruto").Value = cFormat.Moeda(grdPgtos.Rows(var_row).Cells("pValorBruto").FormattedValue * 1 + varRecebido, "", -1)
        End If

        ' Cleared so the same amount is not added again by a second confirm.
        txtDinRecebido.Text = ""
    End Sub
#End Region

#Region "à Prazo"
    ''' <summary>
    ''' Splits txtValorTotal into txtParcelas instalments by the term chosen in cboPrazo. The
    ''' cents left by the division go to the last one: 100,00 in 3 gives 33,33 33,33 33,34.
    ''' </summary>
    Private Sub CalculaParcelas()
        grdContasInc.Rows.Clear()
        If Not IsNumeric(txtValorTotal.Text) Or Not IsNumeric(txtParcelas.Text) Then CalculaValorParcelado() : Exit Sub
        Dim varTotal As Double = txtValorTotal.Text
        Dim varQtd As Integer = CInt(txtParcelas.Text)
        If varTotal <= 0 Or varQtd <= 0 Then CalculaValorParcelado() : Exit Sub

        Dim varParcela As Double = Math.Round(varTotal / varQtd, 2)
        Dim varDia As Integer = Date.Now.Day
        If IsNumeric(txtDia.Text) AndAlso CInt(txtDia.Text) >= 1 AndAlso CInt(txtDia.Text) <= 31 Then varDia = CInt(txtDia.Text)

        For vIdP As Integer = 1 To varQtd
            Dim varVencimento As Date
            Select Case cboPrazo.Text
                Case "Dia do mês"
                    Dim varMes As Date = Date.Now.Date.AddMonths(vIdP)
                    varVencimento = New Date(varMes.Year, varMes.Month, Math.Min(varDia, Date.DaysInMonth(varMes.Year, varMes.Month)))
                Case "7 Dias"
                    varVencimento = Date.Now.Date.AddDays(7 * vIdP)
                Case "15 Dias"
                    varVencimento = Date.Now.Date.AddDays(15 * vIdP)
                Case Else
                    varVencimento = Date.Now.Date.AddDays(30 * vIdP)
            End Select

            Dim varValor As Double = varParcela
            If vIdP = varQtd Then varValor = Math.Round(varTotal - varParcela * (varQtd - 1), 2)

            grdContasInc.Rows.Add(Format(vIdP, "00"), DateDiff(DateInterval.Day, Date.Now.Date, varVencimento), cFormat.Data(varVencimento), cFormat.Moeda(varValor, "", -1))
        Next

        CalculaValorParcelado()
    End Sub

    Private Sub cboPrazo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPrazo.SelectedIndexChanged
        ' Only "Dia do mês" uses the day field, starting at today's day of the month.
        If cboPrazo.Text = "Dia do mês" Then
            txtDia.Text = Date.Now.Day
            txtDia.Enabled = True
        Else
            txtDia.Text = "-"
            txtDia.Enabled = False
        End If
    End Sub

    Private Sub PN_BtnFA8_Click(sender As Object, e As EventArgs) Handles PN_BtnFA8.Click
        ' The "+" beside the plan of accounts: its register, as on the statement screen.
        cForms.openChildForm(fPlanoContas)
    End Sub

    Private Sub PN_BtnFA7_Click(sender As Object, e As EventArgs) Handles PN_BtnFA7.Click
        ' The "+" beside the cost centre: its simple register, as on the statement screen.
        Dim vForm = New fCadastroSimples()
        vForm.vTabela = "centrocusto"
        vForm.lblTitulo.Text = "Centro de Custo"
        cForms.openChildForm(vForm)
    End Sub

    ''' <summary>
    ''' The instalments generated (and possibly edited) in grdContasInc become one "Prz" row;
    ''' Grava_Prazo writes them to contas_rp. A total above the amount still owed is refused.
    ''' </summary>
    Private Sub EfetuaPagamento_Prazo()
        CalculaValorParcelado()
        Dim varValor As Double = lblValorReceber.Text
        Dim varPrazo As Double = lblTotalParcelado.Text
        If varPrazo <= 0 Then Exit Sub
        If Math.Round(varPrazo, 2) > Math.Round(varValor, 2) Then
            mPNAlert.ShowAlert("Valor parcelado maior que o valor a receber.", mPNAlert.PNAlertType.Warning, cFormat.Moeda(varPrazo, "", -1) & " > " & cFormat.Moeda(varValor, "", -1))
            Exit Sub
        End If

        lblValorReceber.Text = cFormat.Moeda(varValor - varPrazo, "", -1)

        Dim var_row As Integer = mForms.cGridview.Find_Row(grdPgtos, "pTipo", "Prz", True)
        grdPgtos.Rows(var_row).Cells("pTipo").Value = "Prz"
        grdPgtos.Rows(var_row).Cells("pDescricao").Value = "à Prazo " & grdContasInc.Rows.Count & "x"
        grdPgtos.Rows(var_row).Cells("pcolXML").Value = "05"
        grdPgtos.Rows(var_row).Cells("pcolDescXML").Value = "Crédito Loja"
        grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(varPrazo, "", -1)
        grdPgtos.Rows(var_row).Cells("pValorBruto").Value = cFormat.Moeda(varPrazo, "", -1)
    End Sub
#End Region

#Region "Cartão"
    ''' <summary>
    ''' A card payment typed by hand. The row code is the brand code (cartoes.CodigoBandeira,
    ''' "Crt..."), and the description starts with "Débito"/"Crédito", which Grava_PagamentosMFP
    ''' turns into TipoCD. No change is given on a card, so more than is owed is refused.
    ''' </summary>
    Private Sub EfetuaPagamento_Cartao()
        Dim varBandeira As String = cCombobox.GetValue(cboBandeiras)
        If varBandeira = "" Or varBandeira = "-" Then
            mPNAlert.ShowAlert("Selecione a bandeira do cartão.", mPNAlert.PNAlertType.Warning, "")
            cboBandeiras.Select()
            Exit Sub
        End If
        If Not IsNumeric(txtValorCartao.Text) Then Exit Sub
        Dim varValor As Double = lblValorReceber.Text
        Dim varCartao As Double = txtValorCartao.Text
        If varCartao <= 0 Then Exit Sub
        If Math.Round(varCartao, 2) > Math.Round(varValor, 2) Then
            mPNAlert.ShowAlert("Valor maior que o valor a receber.", mPNAlert.PNAlertType.Warning, "Não é permitido troco no pagamento com cartão")
            Exit Sub
        End If

        Dim varDescricao As String
        Dim varXML As String
        If pnlCrtCredito.Visible Then
            varDescricao = "Crédito - " & cboBandeiras.Text
            varXML = "03"
            If IsNumeric(txtParcelasCartao.Text) AndAlso txtParcelasCartao.Text * 1 > 1 Then varDescricao &= " " & CInt(txtParcelasCartao.Text) & "x"
        Else
            varDescricao = "Débito - " & cboBandeiras.Text
            varXML = "04"
        End If

        lblValorReceber.Text = cFormat.Moeda(varValor - varCartao, "", -1)

        Dim var_row As Integer = mForms.cGridview.Find_Row(grdPgtos, "pDescricao", varDescricao, True)
        grdPgtos.Rows(var_row).Cells("pTipo").Value = varBandeira
        grdPgtos.Rows(var_row).Cells("pDescricao").Value = varDescricao
        grdPgtos.Rows(var_row).Cells("pcolXML").Value = varXML
        grdPgtos.Rows(var_row).Cells("pcolDescXML").Value = If(varXML = "03", "Cartão de Crédito", "Cartão de Débito")
        If grdPgtos.Rows(var_row).Cells("pValor").FormattedValue = "" Then
            grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(varCartao, "", -1)
            grdPgtos.Rows(var_row).Cells("pValorBruto").Value = cFormat.Moeda(varCartao, "", -1)
        Else
            grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(grdPgtos.Rows(var_row).Cells("pValor").FormattedValue * 1 + varCartao, "", -1)
            grdPgtos.Rows(var_row).Cells("pValorBruto").Value = cFormat.Moeda(grdPgtos.Rows(var_row).Cells("pValorBruto").FormattedValue * 1 + varCartao, "", -1)
        End If

        txtValorCartao.Text = ""
    End Sub
#End Region

#Region "TEF"
    ''' <summary>
    ''' Sends the amount to the card terminal program (cTEF) as a card sale, debit or credit as
    ''' chosen in cboTEFPgto, and waits for its reply; Processa_RetornoTEF books it.
    ''' </summary>
    Private Sub EfetuaPagamento_TEF()
        If Not IsNumeric(txtTEFRecebido.Text) OrElse txtTEFRecebido.Text * 1 <= 0 Then
            mPNAlert.ShowAlert("Valor inválido", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If
        If Math.Round(CDbl(txtTEFRecebido.Text), 2) > Math.Round(CDbl(lblValorReceber.Text), 2) Then txtTEFRecebido.Text = lblValorReceber.Text

        btnConfirmaTEF.Enabled = False
        pnlMenuL.Enabled = False

        If IsNothing(varTEF) Then varTEF = New cTEF
        varTEF.Fluxo = New cTEF.TefFluxo
        varTEF.Fluxo.Comando = cTEF.TEFComando.Venda
        varTEF.Fluxo.Pagamento = cTEF.TEFPagamento.CARTAO
        Select Case cCombobox.GetValue(cboTEFPgto)
            Case "D"
                varTEF.Fluxo.Cartao = cTEF.TEFCartao.DEBITO
            Case "C"
                varTEF.Fluxo.Cartao = cTEF.TEFCartao.CREDITO
        End Select
        varTEF.Fluxo.Valor = CDbl(txtTEFRecebido.Text)
        varTEF.EnviaFluxo(lblTEFStatus)
        lblArquivoTEF.Text = varTEF.vcFilename

        Processa_RetornoTEF()
    End Sub
#End Region

End Class
