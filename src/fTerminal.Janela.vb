Imports Newtonsoft.Json

''' <summary>
''' Window handlers of fTerminal (title drag, menu, close, keys, load) and the terminal
''' registration that lblModoTeste and btnProximoInicio run.
''' </summary>
Partial Public Class fTerminal

#Region "Movimentação da tela"
    ''' <summary>
    ''' Static locals keep the cursor offset between MouseMove events. With no button pressed the
    ''' offset is recorded, and while a button is held the form moves by how far the cursor has
    ''' drifted from it. For example, an offset X of 10 and an event at X 25 move the form 15 pixels
    ''' right.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        Static cur_X As Single
        Static cur_Y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            cur_X = e.X
            cur_Y = e.Y
        Else
            Me.Left = Me.Left + (e.X - cur_X)
            Me.Top = Me.Top + (e.Y - cur_Y)
        End If
    End Sub

    ''' <summary>
    ''' The drag logic matches the label's, but these Static offsets are separate, so a drag that
    ''' starts on the panel uses only what the panel recorded.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        Static cur_X As Single
        Static cur_Y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            cur_X = e.X
            cur_Y = e.Y
        Else
            Me.Left = Me.Left + (e.X - cur_X)
            Me.Top = Me.Top + (e.Y - cur_Y)
        End If
    End Sub
#End Region

#Region "Botões da Tela"
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    ''' <summary>
    ''' Application.Exit ends the whole program, whereas btnFechar and btnPagarDepois only close
    ''' this form.
    ''' </summary>
    Private Sub btnAEncerrar_Click(sender As Object, e As EventArgs) Handles btnAEncerrar.Click
        Application.Exit()
    End Sub

    Private Sub btnProximoInicio_Click(sender As Object, e As EventArgs) Handles btnProximoInicio.Click
        Registra_Terminal()
    End Sub

    Private Sub btnSalvaINI_Click(sender As Object, e As EventArgs) Handles btnSalvaINI.Click
        ' Both values are written to Veltatia.ini in the application folder, under the same keys
        ' fMe_Load reads. They take effect only after a restart, as the alert tells the user.
        Dim sr As String = "Veltatia"
        cConfig_Ini.ConfigSet(Funcoes.App_Path & "\" & sr & ".ini", sr, "IPServidor", txtIPServer.Text.Trim)
        cConfig_Ini.ConfigSet(Funcoes.App_Path & "\" & sr & ".ini", sr, "BDCliente", txtBancoDados.Text.Trim)
        mPNAlert.ShowAlert("Servidor gravado. Reinicie o sistema", mPNAlert.PNAlertType.Info, "")
    End Sub

    Private Sub btnPIX_Click(sender As Object, e As EventArgs) Handles btnPIX.Click
        ' A payment id longer than five characters loads its PIX image into picPIX. Otherwise the
        ' browser opens the billing page with the CNPJ reduced to digits, the system code "PI2"
        ' and the password cEmpresas.Get_SenhaDia returns for that CNPJ. varIdPay is filled by
        ' BuscaContaAPI on first activation.
        If Not IsNothing(varIdPay) AndAlso varIdPay.Length > 5 Then
            picPIX.Load("http://wsi.portalsoft.example/PIX/pix_" & varIdPay & ".png")
        Else
            Dim _Senha As String = cEmpresas.Get_SenhaDia(vgEmpresaDados.CNPJ)
            Dim _Sistema As String = "PI2"
            System.Diagnostics.Process.Start("Http://www.portalsoft.example/Boletos.aspx?CNPJ=" + cFormat.Somente_Numero(vgEmpresaDados.CNPJ, "") + "&Sistema=" + _Sistema + "&Senha=" + _Senha)
        End If
    End Sub

    Private Sub btnPagarDepois_Click(sender As Object, e As EventArgs) Handles btnPagarDepois.Click
        Me.Close()
    End Sub
#End Region

#Region "Carrega - Mostra"
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sr As String = "Veltatia"
        ' When the ini has no such key, the defaults "localhost" and "veltatia" are shown.
        txtIPServer.Text = cConfig_Ini.ConfigGet(Funcoes.App_Path & "\" & sr & ".ini", sr, "IPServidor", "localhost")
        txtBancoDados.Text = cConfig_Ini.ConfigGet(Funcoes.App_Path & "\" & sr & ".ini", sr, "BDCliente", "veltatia")
        ' The company labels are filled only when vgEmpresaDados exists, so the form can open
        ' before company data is loaded.
        If Not IsNothing(vgEmpresaDados) Then
            txtCNPJ.Text = vgEmpresaDados.CNPJ
            lblCNPJ.Text = vgEmpresaDados.CNPJ
            lblNomeFantasia.Text = vgEmpresaDados.NomeFantasia
        End If
        lblTerminal.Text = vgNTerminal
        Carrega_InfoPC()
        ' Without a connection the server fields open for editing, so the terminal can be pointed
        ' at another server.
        If IsNothing(vgADOComLoc) OrElse Not vgADOComLoc.OpenBD("") Then
            txtIPServer.Enabled = True
            txtBancoDados.Enabled = True
            btnSalvaINI.Visible = True
        End If
        ' A non-empty warning from vgPNAuth makes the message panel visible. Otherwise the panel
        ' keeps its designer state.
        If vgPNAuth.MensagemAviso <> "" Then
            LblMensagem.Text = vgPNAuth.MensagemAviso
            pnlMensagem.Visible = True
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' vLoad limits the account lookup to the first activation, so reactivating the window does
        ' not repeat the web request.
        If vLoad Then Exit Sub
        vLoad = True
        BuscaContaAPI()
    End Sub
#End Region

#Region "Entrada de dados na tela"
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves focus to the next tab stop, wrapping at the end. Handled keeps the key from
        ' reaching the control.
        If e.KeyChar = Chr(13) Then
            Dim c As Control = CType(sender, Control)
            c.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
    End Sub

    Private Sub fMe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub
#End Region

#Region "Sub e Funções"
    Private Sub Carrega_InfoPC()
        ' Each reading goes through WMI or the registry, which a machine may not offer.
        Try
            lblIP.Text = cWinInfo.GetEnderecoIP
            lblKeyIni.Text = CStr(cWinInfo.GetWindowsInstalCryptography)
            lblVersaoSO.Text = cWinInfo.GetOSFullName
            lblMemoria.Text = cWinInfo.GetMemoryTotal
            lblHD.Text = cWinInfo.GetDriveSpace("C")
            lblMonitor.Text = cWinInfo.GetResolucaoMonitor
            lblProcessador.Text = cWinInfo.GetCpuDescription(True)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Registers this PC as a terminal of the company typed in txtCNPJ: takes (or creates) its
    ''' number in terminais and asks the vendor whether the company's licence is active.
    ''' </summary>
    Public Sub Registra_Terminal()
        ' An invalid CNPJ stops registration before any terminal number or licence query, and the
        ' licence label turns red.
        If Not cFormat.Confere_CPF_CNPJ(txtCNPJ.Text) Then
            mPNAlert.ShowAlert("CNPJ inválido", mPNAlert.PNAlertType.Warning, "")
            lblNomeFantasiaLib.Text = "CNPJ inválido"
            lblNomeFantasiaLib.ForeColor = Color.Firebrick
            Exit Sub
        End If
        lblCNPJ.Text = txtCNPJ.Text
        lblStatus.Text = "Registrando terminal..."
        ' DoEvents repaints the status label before the slow calls below.
        Application.DoEvents()

        ' If PNNumeroTerminal throws, "---" is shown and registration still goes on to the licence
        ' check.
        Try
            lblTerminal.Text = PNNumeroTerminal(False)
        Catch ex As Exception
            lblTerminal.Text = "---"
        End Try

        Dim _cPNAuth As New cPNAuth
        _cPNAuth.GetCliente(txtCNPJ.Text, "PI2")
        ' The licence counts as released only when the returned KeyID is longer than 20 characters
        ' and Situacao is "1". The green label shows the trade name from vgEmpresaDados, not a
        ' name looked up for the typed CNPJ.
        If _cPNAuth.KeyID.Length > 20 And _cPNAuth.Situacao = "1" Then
            lblStatus.Text = "Terminal liberado"
            lblNomeFantasiaLib.Text = vgEmpresaDados.NomeFantasia
            lblNomeFantasiaLib.ForeColor = Color.Green
        Else
            lblStatus.Text = "Terminal não liberado"
            lblNomeFantasiaLib.Text = "Licença não liberada para este CNPJ"
            lblNomeFantasiaLib.ForeColor = Color.Firebrick
        End If
        ' The PC details are read again and the second tab is selected, so the result appears
        ' beside them.
        Carrega_InfoPC()
        tabAbas.SelectedTab = TabPage2
    End Sub

    ''' <summary>
    ''' Posts the company CNPJ to the accounts endpoint with a 10000 ms timeout. A null reply, or
    ''' one that does not start with "[" (not a JSON array), is ignored and leaves the payment
    ''' fields unchanged. Only the first account is shown, and its IdPay, reduced to digits, becomes
    ''' the varIdPay that btnPIX_Click uses.
    ''' </summary>
    Private Sub BuscaContaAPI()
        Dim _rest As New cConsomeWSAPI
        _rest.URLWSDL = "http://wsi.portalsoft.example/Api/Contas/ContasGet"
        _rest.ConteudoBody = "{'Participante':'" & vgEmpresaDados.CNPJ & "','Senha':'<SENHA_API>'}"
        Dim _RetornoJSON As String = _rest.SendRequestPOST("application/json", 10000)
        If IsNothing(_RetornoJSON) OrElse Not _RetornoJSON.TrimStart.StartsWith("[") Then
            Return
        End If

        Dim _Contas As List(Of ContaWeb) = JsonConvert.DeserializeObject(Of List(Of ContaWeb))(_RetornoJSON)
        If _Contas.Count > 0 Then
            Dim rwConta As ContaWeb = _Contas(0)
            varIdPay = cFormat.Somente_Numero(rwConta.IdPay, "")
            lblVencimento.Text = rwConta.Vencimento.Value
            lblDescricao.Text = rwConta.NomeParticipante
            ' A due date earlier than the current moment turns the date red and marks the account
            ' "Vencido". A later one keeps the default colours.
            If rwConta.Vencimento < Date.Now Then
                lblVencimento.ForeColor = Color.Firebrick
                lblVencendo.Text = "Vencido"
                lblVencendo.ForeColor = Color.Firebrick
            End If
        End If
    End Sub
#End Region

End Class
