Imports Newtonsoft.Json

Public Class fBodyVeltatia
    ''' <summary>
    ''' Guards the one-time placement in fMe_Activated, so the form is positioned only on its first
    ''' activation and can be moved freely afterwards.
    ''' </summary>
    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Reassigned on every activation to either the web or the local connection, depending on
    ''' varServidorWebBool.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    ''' <summary>
    ''' Holds only the digits of the payment id from the first account that BuscaContaAPI returns;
    ''' btnPIX_Click uses it only when it is longer than 5 characters.
    ''' </summary>
    Dim varIdPay As String



    ''' <summary>
    ''' The maintenance and backup buttons are shown only for user code "000". The license label
    ''' then reflects the cPNAuth lookup for this company's CNPJ under system "PI2".
    ''' </summary>
    Private Sub fBodyVeltatia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If vgUsuario.Codigo = "000" Then
            btnManutencao.Visible = True
            btnBackup.Visible = True

            btnManutencao.Enabled = True
            btnBackup.Enabled = True

        End If

        Dim _cPNAuth As New cPNAuth
        _cPNAuth.GetCliente(vgEmpresaDados.CNPJ, "PI2")
        ' The label keeps "Desconhecida" when KeyID has 20 characters or fewer, or when Situacao
        ' is neither "" nor "1". For example, a 25-character KeyID with Situacao "" gives
        ' "Ativar", the exact text that lblLicenca_Click checks for.
        lblLicenca.Text = "Desconhecida"
        If _cPNAuth.KeyID.Length > 20 Then
            If _cPNAuth.Situacao = "" Then
                lblLicenca.Cursor = Cursors.Hand
                lblLicenca.Text = "Ativar"
                lblLicenca.ForeColor = Color.Firebrick
            End If
            If _cPNAuth.Situacao = "1" Then
                lblLicenca.Text = "Ativo"
                lblLicenca.ForeColor = Color.Green
            End If
        End If
    End Sub

    ''' <summary>
    ''' Activated fires each time the form regains focus. The connection is therefore re-chosen and
    ''' OpenBD("") is called every time, while the positioning below runs only once.
    ''' </summary>
    Private Sub fMe_Activated(ByVal sender As Object, e As EventArgs) Handles Me.Activated
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        vlADOCom.OpenBD("")

        If vLoad = False Then
            vLoad = True

            ' Centres the form at one third of the free vertical space. With a parent Top of 100,
            ' title 40, body 700 and form 400, the result is 100 + 40 + 100 = 240. The "/"
            ' division gives a Double that is converted on assignment.
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
            Application.DoEvents()

        End If

    End Sub

    Private Sub btnManutencao_Click(sender As Object, e As EventArgs) Handles btnManutencao.Click
        mForms.cForms.openChildForm(fManutencao)
    End Sub


    Private Sub lblSite_Click(sender As Object, e As EventArgs) Handles lblSite.Click
        System.Diagnostics.Process.Start("www.portalsoft.example")
    End Sub

    Private Sub btnAnyDesk_Click(sender As Object, e As EventArgs) Handles btnAnyDesk.Click
        Process.Start("https://download.anydesk.com/AnyDesk.exe")
    End Sub

    Private Sub btnTerminal_Click(sender As Object, e As EventArgs) Handles btnTerminal.Click
        ' The end button is hidden before the terminal form is opened, so it is shown without that
        ' option.
        fTerminal.btnAEncerrar.Visible = False
        mForms.cForms.openChildForm(fTerminal)
    End Sub

    Private Sub btnPIX_Click(sender As Object, e As EventArgs) Handles btnPIX.Click
        ' AndAlso stops the Length check when varIdPay is Nothing, for example when BuscaContaAPI
        ' never ran or returned no accounts.
        If Not IsNothing(varIdPay) AndAlso varIdPay.Length > 5 Then
            picPIX.Load("http://wsi.portalsoft.example/PIX/pix_" & varIdPay & ".png")
        Else
            ' Without a usable payment id, the billing page is opened instead, using the CNPJ
            ' reduced to digits, the system code and the daily password.
            Dim _Senha As String = cEmpresas.Get_SenhaDia(vgEmpresaDados.CNPJ)
            Dim _Sistema As String = "PI2"
            System.Diagnostics.Process.Start("Http://www.portalsoft.example/Boletos.aspx?CNPJ=" + cFormat.Somente_Numero(vgEmpresaDados.CNPJ, "") + "&Sistema=" + _Sistema + "&Senha=" + _Senha)
        End If
    End Sub

    ''' <summary>
    ''' Posts a JSON body, built by string concatenation, with a timeout argument of 10000. It
    ''' returns quietly if the response is Nothing, and only the first returned account updates the
    ''' form.
    ''' </summary>
    Public Sub BuscaContaAPI()
        Dim _rest As New cConsomeWSAPI
        _rest.URLWSDL = "http://wsi.portalsoft.example/Api/Contas/ContasGet"
        _rest.ConteudoBody = "{'Participante':'" & vgEmpresaDados.CNPJ & "','Senha':'<SENHA_API>'}"
        Dim _RetornoJSON As String = _rest.SendRequestPOST("application/json", 10000)
        If IsNothing(_RetornoJSON) Then
            Return
        End If

        Dim _Contas As List(Of ContaWeb) = JsonConvert.DeserializeObject(Of List(Of ContaWeb))(_RetornoJSON)
        If _Contas.Count > 0 Then
            Dim rwConta As ContaWeb = _Contas(0)
            varIdPay = cFormat.Somente_Numero(rwConta.IdPay, "")
            ' Vencimento is a nullable date, and its Value is what the label shows.
            lblVencimento.Text = rwConta.Vencimento.Value

            ' The comparison is against the current date and time. A due date of today at 00:00
            ' therefore already counts as overdue later the same day.
            If rwConta.Vencimento < Date.Now Then
                lblVencimento.Font = New Font("Segoe UI", 15.0F, FontStyle.Bold)
                lblVencimento.ForeColor = Color.Firebrick
                LblVencendo.Text = "Vencido"
                LblVencendo.ForeColor = Color.Firebrick
            End If

        End If
    End Sub

    Private Sub btnVerificaTabelas_Click(sender As Object, e As EventArgs) Handles btnVerificaTabelas.Click
        ' The button is never re-enabled, so the file check runs once per form instance. Label24
        ' receives the progress text during the check.
        btnVerificaTabelas.Enabled = False
        Call Atualiza_Versao_ArquivosApp(Label24)
        Label24.Text = "Concluído"
    End Sub

    Private Sub btnBackup_Click(sender As Object, e As EventArgs) Handles btnBackup.Click
        btnBackup.Enabled = False
        Dim _AppName As String = "Veltatia"
        ' Each setting is read from the app-named .ini file in the application folder, with a
        ' fallback value when the key is missing.
        Dim _MySQL_IPServidor As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\" & _AppName & ".ini", _AppName, "IPServidor", "localhost")
        Dim _MySQL_BD As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\" & _AppName & ".ini", _AppName, "BDCliente", "veltatia")
        ' The login is stored encrypted. The fallback is passed through Cripto, so decrypting a
        ' missing key yields "(default)", which the test below detects.
        Dim _MySQL_BDLogin As String = cFuncoes.DesCripto(cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\" & _AppName & ".ini", _AppName, "BDLogin", cFuncoes.Cripto("(default)")))
        Dim _MySQL_BDSenha As String = "<SENHA_BD_PADRAO>"
        ' A configured login also requires its decrypted password; otherwise the fixed login and
        ' the default password are used together.
        If _MySQL_BDLogin <> "(default)" Then
            _MySQL_BDSenha = cFuncoes.DesCripto(cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\" & _AppName & ".ini", _AppName, "BDSenha", "-"))
        Else
            _MySQL_BDLogin = "usuario_bd"
        End If


        Dim vTabOrig As String = ""
        ' First holds the day folder to be created, then is reused inside the loop as each table's
        ' file path.
        Dim vBCKFile As String = Funcoes.App_Path() & "\Copias\Auto\" & Format(Date.Now, "yyyy-MM-dd")
        cFile.MKDirSub(vBCKFile, False)
        ' Only indices 0 to 16 map to table names; the rest leave vTabOrig empty and are skipped.
        ' The order of the If lines does not matter because each index matches at most one.
        For i As Integer = 0 To 50

            vTabOrig = ""
            If i = 0 Then vTabOrig = "Clientes"
            If i = 1 Then vTabOrig = "Produtos"
            If i = 16 Then vTabOrig = "produtos_inventario"
            If i = 2 Then vTabOrig = "caixa_demonstrativo"
            If i = 3 Then vTabOrig = "contas_rp"
            If i = 4 Then vTabOrig = "dfec"
            If i = 5 Then vTabOrig = "dfei"
            If i = 6 Then vTabOrig = "dfepdupli"
            If i = 7 Then vTabOrig = "dfevol"
            If i = 8 Then vTabOrig = "fiscalc"
            If i = 9 Then vTabOrig = "fiscali"
            If i = 10 Then vTabOrig = "opinternac"
            If i = 11 Then vTabOrig = "opinternai"
            If i = 12 Then vTabOrig = "pagamentos"
            If i = 13 Then vTabOrig = "usuarios"
            If i = 14 Then vTabOrig = "usuarios_acessos"
            If i = 15 Then vTabOrig = "usu_loghs"

            If vTabOrig <> "" Then

                ' DoEvents lets the progress caption repaint, since each backup call runs
                ' synchronously on the UI thread.
                btnMeuDia.Text = "Copiando..." & vTabOrig
                Application.DoEvents()

                ' Produces, for example, Copias\Auto\yyyy-MM-dd\Copia-Clientes.SQL, with the date
                ' formatted again for each table.
                vBCKFile = Funcoes.App_Path() & "\Copias\Auto\" & Format(Date.Now, "yyyy-MM-dd") & "\Copia-" & vTabOrig & ".SQL"
                cBancoDados.MySql_Backup(vBCKFile, _MySQL_IPServidor, _MySQL_BDLogin, _MySQL_BDSenha, _MySQL_BD, vTabOrig, "", False)

            End If

        Next

        ' Restores the caption changed during copying and re-enables the button.
        btnMeuDia.Text = "Relacionamento Veltatia"
        btnBackup.Enabled = True
        btnBackup.Text = "Pronto"
    End Sub


    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        ' Opens the same billing page as the fallback in btnPIX_Click.
        Dim _Senha As String = cEmpresas.Get_SenhaDia(vgEmpresaDados.CNPJ)
        Dim _Sistema As String = "PI2"
        System.Diagnostics.Process.Start("Http://www.portalsoft.example/Boletos.aspx?CNPJ=" + cFormat.Somente_Numero(vgEmpresaDados.CNPJ, "") + "&Sistema=" + _Sistema + "&Senha=" + _Senha)
    End Sub


    Private Sub lblLicenca_Click(sender As Object, e As EventArgs) Handles lblLicenca.Click
        ' The handler acts only when Load has set the text to "Ativar".
        If lblLicenca.Text = "Ativar" Then
            'valida cnpj e NOMEFANTASIA
            If Not cFormat.Confere_CPF_CNPJ(vgEmpresaDados.CNPJ) Then
                ' An invalid CNPJ or an empty trade name sends the user to the company form and
                ' stops before activation.
                mPNAlert.ShowAlert("Cadastrar CNPJ da empresa", mPNAlert.PNAlertType.Warning, "")
                mForms.cForms.openChildForm(fEmpresaCad)
                Return
            End If
            If vgEmpresaDados.NomeFantasia = "" Then
                mPNAlert.ShowAlert("Cadastrar nome fantasia da empresa", mPNAlert.PNAlertType.Warning, "")
                mForms.cForms.openChildForm(fEmpresaCad)
                Return
            End If

            ' The CNPJ digits are encrypted with Cripto, and the trade name is escaped so spaces
            ' or "&" cannot break the query string.
            System.Diagnostics.Process.Start("http://ws3.portalsoft.example/ativar?Sistema=PI2&Cliente=" & cFuncoes.Cripto(cFormat.Somente_Numero(vgEmpresaDados.CNPJ, "")) & "&NF=" & Uri.EscapeDataString(vgEmpresaDados.NomeFantasia))
        End If
    End Sub

    Private Sub btnWhats_Click(sender As Object, e As EventArgs) Handles btnWhats.Click
        ' Opens the same chat link as Label7_Click.
        Process.Start("https://wa.me/5500000000000")
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        Process.Start("https://wa.me/5500000000000")
    End Sub


End Class
