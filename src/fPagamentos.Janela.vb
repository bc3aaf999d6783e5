' Drives a payment window for a cash register, where a payment is split between cash and
' installment plans and receipts are printed. On each activation the form opens the database
' connection chosen at load, and only on the first activation does it build the option buttons and
' combos through Active_Load. Limpa_Tela resets the screen but first saves the amounts, client,
' account plan and date and then restores them. So the amount to receive always stays equal to
' gross minus discount plus surcharge. To pay in installments, Gerar must run before Confirma;
' confirming then locks the grid and switches to cash if any amount remains. Printing fills HTML
' templates from the form's JSON and a grid's rows.
Partial Public Class fPagamentos
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Pairs of the last cursor position over the title label (fp, fq) and the title panel (fr,
    ''' fs), saved while no mouse button is held.
    ''' </summary>
    Private fp, fq, fr, fs As Integer

    Private Sub lblTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        ' Without a button pressed, only the anchor is saved. While dragging, the form shifts by
        ' the cursor's offset from the anchor, for example anchor X=10 and cursor X=25 move the
        ' form 15 pixels right.
        If e.Button = Windows.Forms.MouseButtons.None Then fp = e.X : fq = e.Y : Exit Sub
        Me.Left = Me.Left + (e.X - fp)
        Me.Top = Me.Top + (e.Y - fq)
    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then fr = e.X : fs = e.Y : Exit Sub
        Me.Left = Me.Left + (e.X - fr)
        Me.Top = Me.Top + (e.Y - fs)
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As System.EventArgs) Handles btnMenuH.Click
        ' The right side is a comparison, so this toggles the menu: Visible True becomes False and
        ' False becomes True.
        pnlMenuL.Visible = pnlMenuL.Visible = False
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As System.EventArgs) Handles btnFechar.Click
        ' Passing True forces the whole form to be cleared even after the first load.
        Limpa_Tela(True)
        Close()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As System.EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If varServidorWebBool Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
    End Sub

    Private Sub fMe_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Activated fires every time the form regains focus, so the connection is tried again each
        ' time. Active_Load sets vLoad to True, so setup runs only once.
        If vlADOCom.OpenBD("") = False Then MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso") : Me.Close() : Exit Sub

        If vLoad = False Then Active_Load()

    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter acts like Tab. The three named fields keep Enter for themselves, and in the
        ' cash-received field Enter also confirms the cash payment before focus moves on.
        If e.KeyChar = Chr(Keys.Return) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            If Me.ActiveControl.Name = "txtDinRecebido" Then btnConfirmaDin.PerformClick()

            ' The handler belongs to the form, so sender is the form itself.
            Dim X As Control = sender
            X.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        If e.KeyChar = Chr(Keys.Escape) Then
        End If

    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Up arrow sends Shift+Tab to move focus back, except in the observation field and the
        ' contacts grid, where Up keeps its normal meaning.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

    Private Sub Active_Load()
        btnADinheiro.PN_Checked = True

        ' Card buttons are shown by default ("1"), and all other payment types stay hidden unless
        ' their configuration key turns them on.
        btnACartaoD.Visible = Config_VeltaTia2("Pagamentos.Cartao", "1", False, False)
        btnACartaoC.Visible = Config_VeltaTia2("Pagamentos.Cartao", "1", False, False)
        btnAPrazo.Visible = Config_VeltaTia2("Pagamentos.Prazo", "0", False, False)
        btnAPIX.Visible = Config_VeltaTia2("Pagamentos.PIX", "0", False, False)
        btnADepBco.Visible = Config_VeltaTia2("Pagamentos.Dep.Bco", "0", False, False)
        btnAVale.Visible = Config_VeltaTia2("Pagamentos.Vale", "0", False, False)
        btnTEF.Visible = Config_VeltaTia2("Pagamentos.TEF", "0", False, False)

        If lblTipoES.Text = "P" Then LblPrePagamento.Visible = True Else LblPrePagamento.Visible = False

        Carrega_cboBandeiras()
        ' The billing-form list is filled only when empty, but card brands are reloaded on every
        ' call.
        If cboFormaCobranca.Items.Count = 0 Then Carrega_cboFormaCobranca()

        ' vLoad is still False here, so Limpa_Tela clears every control before restoring values.
        Limpa_Tela()

        txtDinRecebido.SetFocusAll()

        lblCaixa.Text = "Caixa - " & vCaixa
        ' If a client is already set on the form, the client search is disabled.
        If Not lblCliente.Text = "" Then btnFindCliente.Enabled = False
        vLoad = True
    End Sub

    Private Sub Limpa_Tela(Optional varDo As Boolean = False)
        ' Example: gross 100,00, discount 10,00 and surcharge 5,00 give 95,00 to receive, which
        ' fills both the net and the to-receive labels.
        Dim VarValorBruto As Double = cFormat.Moeda(lblValorBruto.Text, "0,00", -1)
        Dim VarValorDesconto As Double = cFormat.Moeda(txtDescontoRS.Text, "0,00", -1)
        Dim VarValorAcrescimo As Double = cFormat.Moeda(txtAcrescimo.Text, "0,00", -1)
        Dim VarValorAReceber As Double = cFormat.Moeda(VarValorBruto - VarValorDesconto + VarValorAcrescimo, "0,00", -1)
        Dim varES As String = lblTipoES.Text
        Dim varVendedor As String = lblVendedor.Text
        Dim varOrig As String = lblOrigPagamento.Text
        Dim varCliente As String = txtCodigoCliente.Text
        Dim varPlano As String = txtPlanoContas.Text

        ' A date that can't be read is replaced with now before being saved, so clearing the form
        ' never loses it.
        If Not IsDate(lblDataPgto.Text) Then lblDataPgto.Text = Date.Now
        Dim varDataPg As Date = lblDataPgto.Text

        ' Controls are cleared only on the first load or when forced; otherwise the fields below
        ' are just reset.
        If vLoad = False Or varDo Then cForms.Clear(Me)

        lblValorBruto.Text = cFormat.Moeda(VarValorBruto, "", -1)
        txtDescontoRS.Text = cFormat.Moeda(VarValorDesconto, "", -1)
        lblValorLiquido.Text = cFormat.Moeda(VarValorAReceber, "", -1)
        lblValorReceber.Text = cFormat.Moeda(VarValorAReceber, "", -1)
        txtAcrescimo.Text = cFormat.Moeda(VarValorAcrescimo, "", -1)
        lblTipoES.Text = varES
        lblVendedor.Text = varVendedor
        lblOrigPagamento.Text = varOrig
        txtCodigoCliente.Text = varCliente
        ' Looking up the client and the account plan again fills the fields that depend on the
        ' restored codes.
        Procura_Cliente()
        txtPlanoContas.Text = varPlano
        Procura_PlanoContas()


        ' Each combo must already hold at least one item. The TEF and billing combos start with
        ' "(Indefinida)", so index 0 picks it.
        cboPrazo.SelectedIndex = 0
        cboFormaCobranca.SelectedIndex = 0
        cboTEFPgto.SelectedIndex = 0

        ' Cash received defaults to the full amount to receive.
        txtDinRecebido.Text = lblValorReceber.Text
        lblDataPgto.Text = cFormat.Data(varDataPg)
        ' The date label turns khaki when the payment date isn't today.
        If Not cFormat.Data(lblDataPgto.Text) = cFormat.Data(Date.Now) Then lblDataPgto.BackColor = Color.Khaki

        lblCaixa.Text = "Caixa - " & vCaixa

        ' This undoes the lock set by btnConfirmaPrz_Click: installments can be generated again,
        ' and confirming waits for Gerar.
        btnGerar.Enabled = True
        btnConfirmaPrz.Enabled = False

        grdContasInc.ReadOnly = False
        txtDinRecebido.Enabled = True
        btnConfirmaDin.Enabled = True
        txtCaixa.Enabled = True
        btnFindCaixa.Enabled = True

        ' The TEF button is enabled unless its caption is "ND".
        If btnTEF.Text <> "ND" Then
            btnTEF.Enabled = True
        Else
            btnTEF.Enabled = False
        End If

    End Sub

    Private Sub btnADinheiro_Click(sender As System.Object, e As System.EventArgs) Handles btnADinheiro.Click
        tabAbas.SelectedTab = TabPage1
        txtDinRecebido.Text = lblValorReceber.Text
    End Sub
    Private Sub btnAPrazo_Click(sender As Object, e As EventArgs) Handles btnAPrazo.Click
        tabAbas.SelectedTab = TabPage2
        txtValorTotal.Text = lblValorReceber.Text
    End Sub

    Private Sub Carrega_cboBandeiras()
        Dim vTabela As Data.DataTable
        ' Only active card brands are loaded, keyed by CodigoBandeira.
        vTabela = vlADOCom.FillTable("cartoes", "Id <> '' and Ativo = '1'")
        cCombobox.Fill(cboBandeiras, vTabela, "CodigoBandeira", "Descricao")

        Carrega_TEF()
    End Sub
    Private Sub Carrega_TEF()
        cboTEFPgto.Items.Clear()
        ' The placeholder "-" is added first so that SelectedIndex 0 in Limpa_Tela means
        ' undefined.
        cCombobox.AddItem(cboTEFPgto, "(Indefinida)", "-")
        cCombobox.AddItem(cboTEFPgto, "Débito", "D")
        cCombobox.AddItem(cboTEFPgto, "Crédito", "C")
    End Sub

    Public Sub Carrega_cboFormaCobranca()
        cboFormaCobranca.Items.Clear()
        Dim SQL As String
        ' Only active billing types whose tipoRP contains R are listed, sorted by description,
        ' after a "-" placeholder.
        SQL = "Select * from TipoCobranca where ativo = '1' and tipoRP like '%R%' Order by Descricao"
        Dim vTabela As Data.DataTable
        vTabela = vlADOCom.FillTable(SQL)
        cCombobox.AddItem(cboFormaCobranca, "(Indefinida)", "-")
        cCombobox.Fill(cboFormaCobranca, vTabela, "Codigo", "Descricao")
    End Sub

    Private Sub btnConfirma_Click(sender As System.Object, e As System.EventArgs) Handles btnConfirmaDin.Click
        EfetuaPagamento_Dinheiro()
    End Sub
    Private Sub Imprime_Comprovante_Debito()
        ' Runs only when the carnê button option is on. It prints the installment grid on the
        ' 48-column template and, after a two-second pause, the debt-confession document.
        Dim varImp As Boolean = Config_VeltaTia2("CtasRec.BotaoImpCarne", "0", False, False)
        If Not varImp Then Exit Sub
        Dim varImpressora As String = Config_VeltaTia2("ImpressoraPadrao-48", "", True, False)

        Dim vPDF As New cPDF
        vPDF.JSonObj = cForms.Form2JSon(Me)
        vPDF.DatatableObj.Add(cForms.GridviewToDataTable(grdContasInc, -1))

        vPDF.HTMLMascara = Funcoes.App_Path() & "\Relatorios\ContasReceber\PDF3-Carne48.html"
        vPDF.Imprime_HTML("")
        vPDF.PDFOpen(vPDF.HTMLMascara, True)
        mPNAlert.ShowAlert("Impressão", mPNAlert.PNAlertType.Info, vPDF.PDFPrint(vPDF.HTMLMascara, False, varImpressora))

        cFuncoes.TempoMilisec(2000, False)

        Imprime_ConfissaoDivida()
    End Sub

    Private Sub Imprime_Recibo()
        ' If the receipt option isn't set, the carnê option's value is used as its default.
        Dim varImp As Boolean = Config_VeltaTia2("CtasRec.ImpRecibo", Config_VeltaTia2("CtasRec.BotaoImpCarne", "0", False, False), False, False)
        If Not varImp Then Exit Sub
        Dim varImpressora As String = Config_VeltaTia2("ImpressoraPadrao-48", "", True, False)

        Dim vPDF As New cPDF
        vPDF.JSonObj = cForms.Form2JSon(Me)
        vPDF.DatatableObj.Add(cForms.GridviewToDataTable(grdPgtos, -1))

        vPDF.HTMLMascara = Funcoes.App_Path() & "\Relatorios\ContasReceber\PDF3-Recibo48.html"
        vPDF.Imprime_HTML("")
        vPDF.PDFOpen(vPDF.HTMLMascara, True)
        mPNAlert.ShowAlert("Impressão", mPNAlert.PNAlertType.Info, vPDF.PDFPrint(vPDF.HTMLMascara, False, varImpressora))
    End Sub
    Private Sub Imprime_ConfissaoDivida()
        Dim varImpressora As String = ""
        Dim varMascara As String = Funcoes.App_Path() & "\Relatorios\ContasReceber\PDF3P-ConfissaoA4.html"
        ' The A4 template is preferred over the 48-column one. Only the 48-column template gets
        ' the default printer and is sent to print; the A4 one is just opened.
        If Not cFile.Exists(varMascara) Then varMascara = Funcoes.App_Path() & "\Relatorios\ContasReceber\PDF3-Confissao48.html"
        If Not cFile.Exists(varMascara) Then mPNAlert.ShowAlert("Relatório indisponível.", mPNAlert.PNAlertType.Error, varMascara) : Exit Sub
        If varMascara.Contains("48.html") Then varImpressora = Config_VeltaTia2("ImpressoraPadrao-48", "", True, False)

        Dim vPDF As New cPDF
        vPDF.JSonObj = cForms.Form2JSon(Me)
        vPDF.DatatableObj.Add(cForms.GridviewToDataTable(grdContasInc, -1))

        vPDF.HTMLMascara = varMascara
        vPDF.Imprime_HTML("")
        vPDF.PDFOpen(vPDF.HTMLMascara, True)
        If varMascara.Contains("48.html") Then mPNAlert.ShowAlert("Impressão", mPNAlert.PNAlertType.Info, vPDF.PDFPrint(vPDF.HTMLMascara, False, varImpressora))
    End Sub

    Private Sub btnConfirmaPrz_Click(sender As Object, e As EventArgs) Handles btnConfirmaPrz.Click
        ' After validation and posting, the grid and both buttons are locked so the same
        ' installments can't be confirmed again. Any positive balance left sends the user to the
        ' cash tab.
        If Not Confere_Dados_Inc() Then Exit Sub
        EfetuaPagamento_Prazo()

        btnGerar.Enabled = False
        btnConfirmaPrz.Enabled = False
        grdContasInc.ReadOnly = True
        If IsNumeric(lblValorReceber.Text) Then If lblValorReceber.Text * 1 > 0 Then btnADinheiro.PerformClick()
    End Sub

    Private Sub btnGerar_Click(sender As Object, e As EventArgs) Handles btnGerar.Click
        ' Confirm is enabled only after installments have been calculated.
        CalculaParcelas()
        btnConfirmaPrz.Enabled = True
    End Sub
End Class
