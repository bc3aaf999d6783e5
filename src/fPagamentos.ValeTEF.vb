' Records non-cash payments on the payment form: store-credit vouchers, card payments through a
' TEF app, and PIX charges. Each path lowers the amount still due in lblValorReceber and writes or
' adds the paid amount to the grdPgtos row whose pTipo matches, with a payment code in pcolXML. A
' TEF result is handled by Processa_RetornoTEF, which prints the receipt copies before posting the
' amount; a "009" return keeps the return file name so btnAtualizaTEF can read it again. A PIX
' charge is opened once, then TimerPIX polls it through vartPIX until it is paid or expires.
Partial Public Class fPagamentos
    Inherits Form

#Region "Vale Crédito"
    Private Sub EfetuaPagamento_Vale()
        ' Non-numeric input is ignored. An amount above the amount due is capped to it, e.g. due
        ' 50,00 and 80,00 entered gives 50,00 posted and 0,00 left to receive.
        If Not IsNumeric(txtValeRecebido.Text) Then Exit Sub
        Dim var_valor As Double = lblValorReceber.Text
        If var_valor < txtValeRecebido.Text Then txtValeRecebido.Text = cFormat.Moeda(var_valor, "", -1)
        var_valor = var_valor - txtValeRecebido.Text

        'Atualiza os Valores da Tela
        lblValorReceber.Text = cFormat.Moeda(var_valor, "", -1)

        ' Only one row is used for vouchers, so later vouchers add to it instead of adding new
        ' rows.
        Dim var_row As Integer = mForms.cGridview.Find_Row(grdPgtos, "pTipo", "Vale", True)
        grdPgtos.Rows(var_row).Cells("pcolXML").Value = "05"
        grdPgtos.Rows(var_row).Cells("pTipo").Value = "Vale"
        grdPgtos.Rows(var_row).Cells("pDescricao").Value = "Vale Crédito"
        Dim var_valor2 As Double = txtValeRecebido.Text
        ' An empty pValor marks the first voucher, which sets both value cells. Otherwise the new
        ' amount is added to each, e.g. 30,00 already there plus 20,00 gives 50,00.
        If grdPgtos.Rows(var_row).Cells("pValor").FormattedValue = "" Then
            grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(var_valor2, "", -1)
            grdPgtos.Rows(var_row).Cells("pValorBruto").Value = cFormat.Moeda(var_valor2, "", -1)
        Else
            Dim var_valor3 As Double = var_valor2
            var_valor3 += grdPgtos.Rows(var_row).Cells("pValor").FormattedValue
            grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(var_valor3, "", -1)
            ' Multiplying by 1 turns the formatted cell text into a number before the addition.
            grdPgtos.Rows(var_row).Cells("pValorBruto").Value = cFormat.Moeda(((grdPgtos.Rows(var_row).Cells("pValorBruto").FormattedValue * 1) + var_valor2), "", -1)
        End If
        ' Clearing the field keeps the same amount from being posted twice.
        txtValeRecebido.Text = ""
    End Sub

    Private Sub btnAVale_Click(sender As Object, e As EventArgs) Handles btnAVale.Click
        tabAbas.SelectedTab = TabPage6
        ' The field is prefilled with the whole remaining amount, which the operator can lower.
        txtValeRecebido.Text = lblValorReceber.Text
    End Sub


    Private Sub CalculaParcelasCartao()
        ' Empty or zero value and a non-numeric count both leave the per-installment label
        ' unchanged. For 100,00 in 3 installments the label shows 33,33, because Moeda rounds the
        ' quotient.
        If (txtValorCartao.Text = "" Or txtValorCartao.Text = "0,00") Then Exit Sub
        If Not (IsNumeric(txtParcelasCartao.Text)) Then Exit Sub
        Dim var_val As Double = txtValorCartao.Text
        var_val = cFormat.Moeda(var_val / txtParcelasCartao.Text, "", -1)
        lblValParcCartao.Text = cFormat.Moeda(var_val, "", -1)
    End Sub
    Private Sub txtParcelasCartao_KeyUp2(sender As Object, e As EventArgs) Handles txtParcelasCartao.KeyUp2
        CalculaParcelasCartao()
    End Sub

    Private Sub txtValorCartao_KeyUp2(sender As Object, e As EventArgs) Handles txtValorCartao.KeyUp2
        CalculaParcelasCartao()
    End Sub

#End Region

#Region "TEF"
    Private Sub btnConfirmaTEF_Click(sender As Object, e As EventArgs) Handles btnConfirmaTEF.Click
        EfetuaPagamento_TEF()

    End Sub
    Private Sub btnTEF_Click(sender As Object, e As EventArgs) Handles btnTEF.Click
        ' The button stays disabled until a TEF result is processed, so a second TEF session is
        ' not started while one is open.
        btnTEF.Enabled = False
        tabAbas.SelectedTab = TabPage7
        txtTEFRecebido.Text = lblValorReceber.Text
        varTEF = New cTEF
        varTEF.Liga_TEFApp(0)
    End Sub
    Private Sub btnTEFParar_Click(sender As Object, e As EventArgs)
        varTEF.vcTimeOutEspera = 4
    End Sub
    Private Sub pnlMenuL_EnabledChanged(sender As Object, e As EventArgs) Handles pnlMenuL.EnabledChanged
        ' The close button follows the menu panel, so the form cannot be closed while a TEF
        ' operation has the menu locked.
        btnFechar.Enabled = pnlMenuL.Enabled
    End Sub
    Private Sub btnAtualizaTEF_Click(sender As Object, e As EventArgs) Handles btnAtualizaTEF.Click
        AtualizaPagamento_TEF()
    End Sub
    Private Sub AtualizaPagamento_TEF()
        varTEF = New cTEF
        ' If the app cannot be started, the menu is unlocked and nothing is read.
        If Not varTEF.Liga_TEFApp(0) Then
            lblTEFStatus.Text = "Problemas ao iniciar o T.E.F."
            mPNAlert.ShowAlert("TEF App - Não encontrado.", mPNAlert.PNAlertType.Warning, "")
            pnlMenuL.Enabled = True
            Exit Sub
        End If
        varTEF.vcFilename = lblArquivoTEF.Text
        ' Reads the return file saved from an earlier "009" result, with "S" put before its name,
        ' and processes it like a new result.
        varTEF.LeRetorno("S" & lblArquivoTEF.Text)
        Processa_RetornoTEF()
    End Sub
    Private Sub Processa_RetornoTEF()
        ' Any code other than "000" is a failure. It is logged with the return file name, the
        ' screen is cleared and the TEF field is refilled with the amount still due.
        If varTEF.CodigoRetorno <> "000" Then
            cFile.AddLogArqTXT("Não processou : " & varTEF.CodigoRetorno & " - " & varTEF.DescricaoRetorno & " (" & varTEF.vcFilename & ")", "TEF")
            mPNAlert.ShowAlert("Pagamento não confirmado", mPNAlert.PNAlertType.Warning, "")
            Limpa_Tela(True)
            txtTEFRecebido.Text = lblValorReceber.Text
            ' On "009" the method returns before the confirm button and menu panel are re-enabled,
            ' leaving only the retry button and file label for the operator.
            If varTEF.CodigoRetorno = "009" Then
                btnAtualizaTEF.Visible = True
                lblArquivoTEF.Visible = True
                lblArquivoTEF.Text = varTEF.vcFilename
                Exit Sub
            End If
        Else
            lblTEFAutorizador.Text = varTEF.Retorno.Autorizador 'TEF10
            lblTEFBandeira.Text = varTEF.Retorno.Bandeira
            lblTEFCartao.Text = varTEF.Retorno.Cartao
            lblTEFFinanciamento.Text = varTEF.Retorno.Financiamento
            lblTEFNSU.Text = varTEF.Retorno.Numero

            ' Lets the result labels repaint before the slower PDF generation and printing.
            Application.DoEvents()
            varTEF.Gera_ComprovantePDF(Nothing)
            Dim var_ImpressoraN As String = mBDRaldevel.Config_VeltaTia2("ImpressoraPadrao-48", "", True, False)
            Dim VPDF As New cPDF
            ' Prints vcComprovanteVias copies with a 2-second pause between them; a count below 1
            ' prints nothing.
            For var_i As Integer = 1 To varTEF.vcComprovanteVias
                If var_i > 1 Then cFuncoes.TempoMilisec(2000, True)
                VPDF.PDFPrint(varTEF.ComprovantePDF, False, var_ImpressoraN)
            Next
            mPNAlert.ShowAlert("OK", mPNAlert.PNAlertType.Success, "")

            Dim var_valor As Double = lblValorReceber.Text
            ' Caps the amount to the amount due, as the voucher path does.
            If var_valor < txtTEFRecebido.Text Then txtTEFRecebido.Text = cFormat.Moeda(var_valor, "", -1)
            var_valor = var_valor - txtTEFRecebido.Text

            Dim var_row As Integer = mForms.cGridview.Find_Row(grdPgtos, "pTipo", "TEF", True)
            ' A debit card is tPag 04, anything else 03 (credit).
            grdPgtos.Rows(var_row).Cells("pcolXML").Value = If(UCase(lblTEFCartao.Text).Contains("DEBITO") Or UCase(lblTEFCartao.Text).Contains("DÉBITO"), "04", "03")
            grdPgtos.Rows(var_row).Cells("pTipo").Value = "TEF"
            grdPgtos.Rows(var_row).Cells("pDescricao").Value = "T.E.F. - " & lblTEFBandeira.Text & " - " & lblTEFCartao.Text
            ' A second TEF payment is added to the same row, as the voucher row does.
            If grdPgtos.Rows(var_row).Cells("pValor").FormattedValue = "" Then
                grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(txtTEFRecebido.Text, "", -1)
            Else
                grdPgtos.Rows(var_row).Cells("pValor").Value = cFormat.Moeda(grdPgtos.Rows(var_row).Cells("pValor").FormattedValue * 1 + CDbl(txtTEFRecebido.Text), "", -1)
            End If

            'Atualiza os Valores da Tela
            lblValorReceber.Text = cFormat.Moeda(var_valor, "", -1)
            ' Unlike the voucher field, this one is reset to "0,00" rather than emptied.
            txtTEFRecebido.Text = "0,00"
        End If

        ' Reached on success and on any failure other than "009".
        btnConfirmaTEF.Enabled = True
        pnlMenuL.Enabled = True

    End Sub
#End Region

#Region "PIX"
    Private Sub btnPIX_Click(sender As Object, e As EventArgs) Handles btnPIX.Click
        ' Rejects non-numeric amounts and amounts of zero or less before any charge is requested.
        If Not IsNumeric(txtPIXRecebido.Text) OrElse (CDbl(txtPIXRecebido.Text) * 1) <= 0 Then
            mPNAlert.ShowAlert("Valor inválido", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If

        btnPIX.Enabled = False
        Dim var_pix As New cPIX(varPIXBanco, varPIXChavePIX)
        ' The charge key is the company CNPJ digits followed by a value from GeraBigKey; it is
        ' shown in lblPIXMinhaKey.
        Dim var_minhakey As String = cFormat.Somente_Numero(mVariaveisG.vgEmpresaDados.CNPJ, "") & cFuncoes.GeraBigKey()
        var_pix.GerarPix(var_minhakey, CDbl(txtPIXRecebido.Text), varPIXTimeOut)
        ' Only an open charge starts polling. vartPIX and varPIXHoraIni are stored here because
        ' the timer tick reads both.
        If var_pix.vcPIX.PIXSituacao = cPIX.PIXStatus.Aberto Then
            picPIX.Image = var_pix.vcPIX.QRCode
            lblPIXMinhaKey.Text = var_minhakey
            lblPIXIdBanco.Text = var_pix.vcPIX.IDBanco
            vartPIX = var_pix
            varPIXHoraIni = DateTime.Now
            TimerPIX.Enabled = True
        Else
            ' No charge could be opened (bank unreachable or not set up): the button comes back.
            mPNAlert.ShowAlert("PIX não gerado", mPNAlert.PNAlertType.Warning, varPIXBanco)
            btnPIX.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Polls the bank each tick, updates the countdown, and stops on expiry, "Vencida" or "Pago".
    ''' </summary>
    Private Sub TimerPIX_Tick(sender As Object, e As EventArgs) Handles TimerPIX.Tick
        Dim var_pix As cPIX.Pix = vartPIX.VerificarSituacao(lblPIXIdBanco.Text)
        lblPIXStatus.Text = var_pix.PIXSituacao.ToString
        lblPIXIdConfirmacao.Text = var_pix.IDTransacao
        ' Seconds left are varPIXTimeOut plus 24 minus the elapsed time, e.g. a timeout of 300
        ' with 100 seconds elapsed gives 224.
        Dim var_tempo As Integer = (varPIXTimeOut + 24) - DateDiff(DateInterval.Second, varPIXHoraIni, DateTime.Now)
        ' Status is compared by the enum's ToString text, so renaming the Vencida or Pago members
        ' of PIXStatus breaks both checks.
        If var_tempo <= 0 Or lblPIXStatus.Text = "Vencida" Then
            picPIX.Image = picPIXErr.Image
            btnPIX.Enabled = True
            TimerPIX.Enabled = False
        End If
        lblPIXCont.Text = cFormat.Tempo_Segundos(var_tempo)
        ' This check runs after the expiry check, so a charge reported as "Pago" on the tick it
        ' expires still gets the OK image and is posted.
        If lblPIXStatus.Text = "Pago" Then
            picPIX.Image = picPIXOK.Image
            EfetuaPagamento_PIX()
            TimerPIX.Enabled = False
        End If
    End Sub

#End Region

End Class
