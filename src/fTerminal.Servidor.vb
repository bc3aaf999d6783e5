Partial Public Class fTerminal
    Inherits System.Windows.Forms.Form

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        tabAbas.SelectedTab = TabPage2
    End Sub

    Private Sub Label14_DoubleClick(sender As Object, e As EventArgs) Handles Label14.DoubleClick
        btnServidor.Visible = True
    End Sub

    ''' <summary>
    ''' Runs only after the user answers Yes. It creates the folder, downloads the archive while
    ''' lblStatus shows progress, and extracts it. It writes Install.bat, waits, runs the script
    ''' through cmd, and waits again. It then points Veltatia.ini at the local server and ends the
    ''' application.
    ''' </summary>
    Private Sub btnServidor_Click(sender As Object, e As EventArgs) Handles btnServidor.Click
        Dim db As MsgBoxResult
        Dim sr As String

        ' The second button (No) is the default, so pressing Enter cancels. Any answer other than
        ' Yes exits before anything is touched.
        db = MsgBox("** IMPORTANTE **" & vbCrLf & vbCrLf & "Ao instalar localmente, você terá um sistma com banco de dados VAZIO." & vbCrLf & "Confirma a instalação do servidor local neste computador ?", vbYesNo + vbQuestion + vbDefaultButton2, "Confirmação IMPORTANTE")
        If db <> MsgBoxResult.Yes Then Exit Sub
        cFile.MKDirSub("C:\Veltatia", False)
        Dim arq As String

        arq = "MySql.rar"

        Dim url = "https://www.vendor.example/Downs/App/" + arq
        Dim local = Funcoes.App_Path & "\Atualizacoes\" & arq
        Dim fDown As New cDown
        ' When Web_Down returns False, nothing is extracted and the Else branch reports that the
        ' download failed.
        If fDown.Web_Down(url, local, lblStatus) Then
            mZipWinrar.RAR_Descompacta(local, "C:\VeltaTia\")
            lblStatus.Text = "Criando serviço MySql..."
            ' The handler runs on the UI thread, so each status text only repaints because
            ' DoEvents is called.
            Application.DoEvents()
            cFile.GravaTXT("C:\VeltaTia\MySql\Install.bat", "C:\VeltaTia\MySql\Server\bin\mysqld-nt --install mysqlPN2015 --defaults-file=C:\VeltaTia\MySql\my.ini", False, False)
            lblStatus.Text = "Iniciando serviço MySql..."
            Application.DoEvents()
            cFile.GravaTXT("C:\VeltaTia\MySql\Install.bat", "net start mysqlPN2015", False, False)

            ' Counts down 3, 2, 1 with a 2000 ms pause each time, about 6 seconds before the
            ' script is launched.
            For vez = 3 To 1 Step -1
                cFuncoes.TempoMilisec(2000, False)
                lblStatus.Text = "Iniciando serviço MySql... " & vez
                Application.DoEvents()
            Next
            Dim processInfo As New ProcessStartInfo
            ' The "runas" verb asks Windows for elevated rights. If the request is refused or cmd
            ' cannot start, Process.Start throws, and the Catch reports that the server was not
            ' installed.
            processInfo.Verb = "runas"

            processInfo.FileName = "cmd.exe"
            processInfo.Arguments = "/c C:\VeltaTia\MySql\Install.bat"
            processInfo.CreateNoWindow = False
            processInfo.WindowStyle = ProcessWindowStyle.Hidden

            Try
                Process.Start(processInfo)
            Catch
                lblStatus.Text = "**Erro : servidor NÃO instalado."
                Application.DoEvents()
                Exit Sub
            End Try
            ' Process.Start returns without waiting for the script, so this pause gives the
            ' service time to come up before the configuration is switched.
            cFuncoes.TempoMilisec(5000, True)

            lblStatus.Text = "Limpando cache ..."
            Application.DoEvents()
            sr = "Veltatia"
            ' The section and file are both named after sr, so the keys go to
            ' App_Path\Veltatia.ini under [Veltatia]. On the next start the system uses the server
            ' at localhost and the database veltatia.
            cConfig_Ini.ConfigSet(Funcoes.App_Path & "\" & sr & ".ini", sr, "IPServidor", "localhost")
            cConfig_Ini.ConfigSet(Funcoes.App_Path & "\" & sr & ".ini", sr, "BDCliente", "veltatia")
            lblStatus.Text = "Servidor Instalado"
            Application.DoEvents()
            mPNAlert.ShowAlert("Reinicie o sistema", mPNAlert.PNAlertType.Info, "")
            End
        Else
            lblStatus.Text = "**Erro : servidor NÃO instalado."
            Application.DoEvents()
            MsgBox("Não foi possível baixar o instalador do servidor.", vbInformation, "Aviso")
        End If
    End Sub

    ''' <summary>
    ''' Hides the form and opens a page in the default browser. The address carries only the digits
    ''' of the company CNPJ, the fixed system code PI2 and the day password from
    ''' cEmpresas.Get_SenhaDia.
    ''' </summary>
    Private Sub lblSite_Click(sender As Object, e As EventArgs) Handles lblSite.Click
        Dim senha As String
        Dim sistema As String
        Me.Hide()
        senha = cEmpresas.Get_SenhaDia(vgEmpresaDados.CNPJ)
        sistema = "PI2"
        Process.Start("Http://www.vendor.example/Boletos.aspx?CNPJ=" & cFormat.Somente_Numero(vgEmpresaDados.CNPJ, "") & "&Sistema=" & sistema & "&Senha=" & senha)
    End Sub

    ''' <summary>
    ''' Registers the terminal with a fixed CNPJ. It loads the server and database from the ini,
    ''' with fallbacks when a key is absent, and writes encrypted database credentials before hiding
    ''' the form.
    ''' </summary>
    Private Sub lblModoTeste_Click(sender As Object, e As EventArgs) Handles lblModoTeste.Click
        Dim sr As String
        Dim senhaC As String

        txtCNPJ.Text = "11.222.333/0001-81"
        Registra_Terminal()
        sr = "Veltatia"
        txtIPServer.Text = cConfig_Ini.ConfigGet(Funcoes.App_Path & "\" & sr & ".ini", sr, "IPServidor", "mysql.vendor.example")
        txtBancoDados.Text = cConfig_Ini.ConfigGet(Funcoes.App_Path & "\" & sr & ".ini", sr, "BDCliente", "pi2_apresentacao")

        senhaC = cFuncoes.Cripto("DEMO_DB_CREDENTIAL_PLACEHOLDER")
        ' The same Cripto result is stored as both BDLogin and BDSenha.
        cConfig_Ini.ConfigSet(Funcoes.App_Path & "\" & sr & ".ini", sr, "BDLogin", senhaC)
        cConfig_Ini.ConfigSet(Funcoes.App_Path & "\" & sr & ".ini", sr, "BDSenha", senhaC)

        Me.Hide()
    End Sub

End Class
