Imports System.Data.SqlClient
Imports System.Data
Imports System.Text
Imports Newtonsoft.Json
Imports System.IO
Imports System.Net.Http
Imports System.Net.Http.Headers

Module mSistema

    ''' <summary>
    ''' Runs the startup update chain. cUpdate.UpdateEXE gets the app folder, the exe name built
    ''' from vgVersaoNome, the archive address and vgVersaoBuild. A result above zero shows
    ''' cUpdate.vMensagem and returns False. Otherwise the helper programs are fetched, the app
    ''' files are checked against the server version, and PNSync is started, and then True is
    ''' returned. vgVersaoNome and vgVersaoBuild must already be filled in before this is called.
    ''' </summary>
    Function Verifica_AtualizaoEXE(Optional ByRef vlblStatus As Label = Nothing) As Boolean
        Dim cUpdate As New cUpdate
        cUpdate.vExePath = App_Path()
        cUpdate.vExeNome = vgVersaoNome & ".exe"
        cUpdate.vExeDown = "https://www.updates.example/Downs/Executaveis/" & vgVersaoNome & ".rar"
        cUpdate.vVersaoBuild = vgVersaoBuild

        If cUpdate.UpdateEXE(vlblStatus) > 0 Then
            MsgBox(cUpdate.vMensagem, MsgBoxStyle.Critical, "Atualização")
            Return False
        Else
            ProgramasAuxiliares(vlblStatus)
            Verifica_Versao_ArquivosApp(vlblStatus)
            ' PNSync is launched from the app folder only when ProcuraID gives -1 for it.
            If cProcessos.ProcuraID("PNSync") = -1 Then cProcessos.Executa("PNSync.exe", App_Path())
            Return True
        End If
    End Function

    ''' <summary>
    ''' Compares the server's app-file version with Info.ini. The text from SendRequestGET is
    ''' JSON-decoded into a plain string. A Nothing response, a Nothing decode or the literal
    ''' "Error" ends the check without updating anything.
    ''' </summary>
    Sub Verifica_Versao_ArquivosApp(Optional ByRef vlblStatus As Label = Nothing)
        Dim vConsomeWSAPI As New cConsomeWSAPI
        Dim vParm As String

        vConsomeWSAPI.URLWSDL = "http://wsi.updates.example/api/versao/GetValue?Sistema=" & vgVersaoNome & "&Tipo=app"
        vParm = vConsomeWSAPI.SendRequestGET(10000)

        Dim vVersaoServer As String
        If IsNothing(vParm) Then Exit Sub
        vVersaoServer = JsonConvert.DeserializeObject(Of String)(vParm)
        If IsNothing(vVersaoServer) OrElse vVersaoServer = "Error" Then Exit Sub

        Dim vVersaoLocal As String = cFile.ReadAll(App_Path() & "\Info.ini", System.Text.Encoding.UTF8)
        ' The whole file content is compared. For example, server "3.2" is matched only when
        ' Info.ini reads exactly "Versão: 3.2". A Nothing read or any other text, such as a
        ' trailing line break, starts the full app-folder update.
        If IsNothing(vVersaoLocal) OrElse ("Versão: " & vVersaoServer) <> vVersaoLocal Then Atualiza_Versao_ArquivosApp(vlblStatus)

    End Sub

    ''' <summary>
    ''' Reads rows of _autoexec from the model MySQL database for this CNPJ, terminal and
    ''' vgSistemaSubVersao where Executado is '0', in id order, and acts on the comando column. Only
    ''' "sql" and "config" rows do work and are marked executado '1' with a timestamp. Rows with
    ''' other commands are not updated, so they are selected again on later runs. Needs
    ''' vgEmpresaDados, vgNTerminal, vgSistemaSubVersao and vgADOComLoc to be set.
    ''' </summary>
    Sub Autoexec(ByRef vlblStatus As Label)
        vlblStatus.Text = "Conectando ao servidor .... a1"
        ' DoEvents lets the label repaint before the blocking connection attempt.
        Application.DoEvents()

        Dim ctaBanco As New SolviVo.cBancoDados(CType(Nothing, MySql.Data.MySqlClient.MySqlConnection))
        ' The password comes from Senhas.ini, section BDModelo, key gdmodelo, read from the app
        ' folder.
        Dim xConnectionString As String = String.Format("server={0};user id={1}; password={2}; database=gdmodelo2; pooling=false;",
                                                        "mysql.updates.example", "gdmodelo", cConfig_Ini.ConfigGet(App_Path() & "\Senhas.ini", "BDModelo", "gdmodelo"))
        ctaBanco.vConnectionString = xConnectionString
        ' If the connection fails, the sub returns before AutoCorrecoes, so the local corrections
        ' are skipped too.
        If Not ctaBanco.OpenBD() Then Exit Sub

        Dim vExecutado As String = "0"
        Dim vWHERE_Sistema As String = " and Sistema = '" & vgSistemaSubVersao & "' "
        Dim vSql As String = "Select * from _autoexec " &
                             "Where cnpj = '" & vgEmpresaDados.CNPJ & "'" &
                             " and (Terminal = '" & vgNTerminal & "')" &
                             " and Executado = '" & vExecutado & "' " & vWHERE_Sistema &
                             " Order by id;"
        Dim vResp As DataTable = ctaBanco.FillTable(vSql)
        If IsNothing(vResp) Then Exit Sub

        For t As Integer = 0 To vResp.Rows.Count - 1
            Dim vComando As String = vResp.Rows(t)("comando").ToString()

            If vComando = "autoatualiza" Then
            End If

            If vComando = "logconector" Then
            End If

            If vComando = "sql" Then
                ' The parametro text is run as SQL against the local database, and the count
                ' returned by Comando_SQL is stored as Aff in the remote row.
                Dim vAff As Long = vgADOComLoc.Comando_SQL(vResp.Rows(t)("parametro").ToString(), False)
                Dim vSQLUpdate As String = "update _autoexec set executado = '1'" &
                                           ", DataExecucao = '" & Format(Now, "yyyy-MM-dd HH:mm:ss") & "'" &
                                           ", Aff = '" & vAff & "'" &
                                           " Where id = '" & vResp.Rows(t)("id").ToString() & "'"
                ' The row is marked only after the command has run, so if the process stops in
                ' between, the row stays pending and its SQL runs again next time.
                ctaBanco.Comando_SQL(vSQLUpdate)
            End If

            If vComando = "config" Then
                Dim vParm As String = vResp.Rows(t)("parametro").ToString()
                ' A config row writes its parametro as the Destino key of the WebServices section
                ' in the system ini file.
                cConfig_Ini.ConfigSet("C:\VeltaTia\Sistema\Veltatia.ini", "WebServices", "Destino", vParm)

                Dim vSQLUpdate As String = "update _autoexec set executado = '1'" &
                                           ", DataExecucao = '" & Format(Now, "yyyy-MM-dd HH:mm:ss") & "'" &
                                           " Where id = '" & vResp.Rows(t)("id").ToString() & "'"
                ctaBanco.Comando_SQL(vSQLUpdate)
            End If

            If vComando = "bck" Then
            End If

            If vComando = "bck-parcial" Then
            End If

            If vComando = "zipbck" Then
            End If

            If vComando = "ftp-bck" Then
            End If
        Next

        AutoCorrecoes()
    End Sub

    ''' <summary>
    ''' Installs at most one missing helper per call. If PDFView.exe is absent, only that archive is
    ''' downloaded and extracted. mysqldump.exe is checked only when PDFView.exe already exists, so
    ''' a fresh machine needs two calls to get both. Each archive is saved into its target folder
    ''' and unpacked there by RAR_Descompacta. vlblStatus may be Nothing; then only the label
    ''' updates are skipped.
    ''' </summary>
    Sub ProgramasAuxiliares(ByRef vlblStatus As Label)
        Dim vPathDownload As String = ""
        Dim vcDown As New cDown

        If Not cFile.Exists("C:\VeltaTia\P.Auxiliares\SumatraPDF\PDFView.exe") Then
            If Not IsNothing(vlblStatus) Then vlblStatus.Text = "Baixando P.Auxiliares... PDFView"
            Application.DoEvents()

            vPathDownload = "https://www.updates.example/Downs/Programas/P.Auxiliares/PDFView.rar"

            cFile.MKDirSub("C:\VeltaTia\P.Auxiliares\SumatraPDF\", True)
            vcDown.Web_Down(vPathDownload, "C:\VeltaTia\P.Auxiliares\SumatraPDF\PDFView.rar", vlblStatus)

            If Not IsNothing(vlblStatus) Then vlblStatus.Text = "Baixando P.Auxiliares... PDFView - Pronto"
            Application.DoEvents()

            RAR_Descompacta("C:\VeltaTia\P.Auxiliares\SumatraPDF\PDFView.rar", "C:\VeltaTia\P.Auxiliares\SumatraPDF\")
        ElseIf Not cFile.Exists("C:\VeltaTia\P.Auxiliares\mysqldump.exe") Then
            If Not IsNothing(vlblStatus) Then vlblStatus.Text = "Baixando P.Auxiliares... mysql"
            Application.DoEvents()

            vPathDownload = "https://www.updates.example/Downs/Programas/P.Auxiliares/mysqldump.rar"
            cFile.MKDirSub("C:\VeltaTia\P.Auxiliares\", True)

            vcDown.Web_Down(vPathDownload, "C:\VeltaTia\P.Auxiliares\mysqldump.rar", vlblStatus)

            If Not IsNothing(vlblStatus) Then vlblStatus.Text = "Baixando P.Auxiliares... PDFView - Pronto"
            Application.DoEvents()

            RAR_Descompacta("C:\VeltaTia\P.Auxiliares\mysqldump.rar", "C:\VeltaTia\P.Auxiliares\")
        End If

    End Sub

    ''' <summary>
    ''' Normalises local data after each Autoexec that reached its loop: empty or null TipoItem
    ''' becomes '00', product Ativo '-' becomes '1', and null user Ativo becomes '1'. Each update
    ''' matches only rows still in the old state, so repeating it changes nothing further.
    ''' </summary>
    Private Sub AutoCorrecoes()
        'Ajustar os existentes
        vgADOComLoc.Comando_SQL("Update produtos set TipoItem = '00' Where TipoItem = '' or TipoItem is null ")
        vgADOComLoc.Comando_SQL("Update produtos set Ativo = '1' Where Ativo = '-' ")
        vgADOComLoc.Comando_SQL("Update usuarios set Ativo = '1' Where Ativo is null ")
    End Sub

    ''' <summary>
    ''' Replaces the app folder content with the server archive named after vgVersaoNome. The order
    ''' matters: Atualizacoes is prepared, unrar.dll is ensured, and the archive is downloaded,
    ''' extracted and copied over the app folder. Limpa_Pasta_App then moves away files that the new
    ''' package lacks. Atualizacoes is removed only after that, because the cleanup looks up each
    ''' file's counterpart inside it. A failed download only shows a message.
    ''' </summary>
    Sub Atualiza_Versao_ArquivosApp(Optional ByRef vlblStatus As Label = Nothing)
        Dim varFileRAR As String = vgVersaoNome & ".rar"
        Dim xDown As String = "https://www.updates.example/Downs/App/" & varFileRAR
        Dim xArquivoLocalTemp As String = App_Path() & "\Atualizacoes\" & varFileRAR

        'Garanto um Estrutura Basica
        cFile.MKDirSub(App_Path() & "\Atualizacoes", False)
        cFile.KillDirectory(App_Path() & "\Atualizacoes")

        'Garantindo existencia de dll unrar.dll
        If IO.File.Exists(App_Path() & "/unrar.dll") = False Then
            Dim xDownDLL As String = "https://www.updates.example/Downs/DLLs/unrar.dll"
            Dim vcDown As New cDown
            vcDown.Web_Down(xDownDLL, App_Path() & "/unrar.dll")
        End If

        Dim vDown As New cDown
        If vDown.Web_Down(xDown, xArquivoLocalTemp, vlblStatus) Then
            DownloadCompletoApp(varFileRAR)

            '26/02/2024- Removendo arquivos antes de copiar o conteudo da pasta "App"
            Limpa_Pasta_App(App_Path())

            'Garantindo Limpeza da pasta Atualizacoes
            cFile.KillDirectory(App_Path() & "\Atualizacoes")

        Else
            MsgBox("Não foi possível atualizar a pasta sistema.", MsgBoxStyle.Information, "Aviso")
            Try
            Catch ex As Exception
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Extracts into Atualizacoes and deletes the archive before mirroring, so the .rar itself is
    ''' not copied into the app folder. A failure to delete is ignored.
    ''' </summary>
    Private Sub DownloadCompletoApp(ByVal varArquivoRAR As String)
        Dim xArquivoLocalTemp As String = App_Path() & "\Atualizacoes\" & varArquivoRAR
        RAR_Descompacta(xArquivoLocalTemp, App_Path() & "\Atualizacoes\")

        'Eliminando o arquivo RAR
        Try
            Kill(xArquivoLocalTemp)
        Catch ex As Exception
        End Try

        Copia_Arquivos(App_Path() & "\Atualizacoes")
    End Sub

    ''' <summary>
    ''' Recursively mirrors a folder under Atualizacoes onto the same path with "\Atualizacoes"
    ''' removed. For example, App\Atualizacoes\Relatorios\a.png goes to App\Relatorios\a.png,
    ''' overwriting any existing file. Subfolders are created and handled before the current
    ''' folder's files. A file whose copy throws is skipped silently.
    ''' </summary>
    Private Sub Copia_Arquivos(ByVal varPasta As String)
        Dim Dir As New DirectoryInfo(varPasta)
        Dim Dirs() = Dir.GetDirectories

        For Each Sub_Dir As DirectoryInfo In Dirs
            cFile.MKDirSub(Sub_Dir.FullName.Replace("\Atualizacoes", ""))
            Copia_Arquivos(Sub_Dir.FullName)
        Next

        Dim Arqs() = Dir.GetFiles

        For Each File As System.IO.FileInfo In Arqs
            Try
                My.Computer.FileSystem.CopyFile(File.FullName, File.FullName.Replace("\Atualizacoes", ""), True)

            Catch exp As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Walks the app folder, skipping any subfolder named Atualizacoes, and moves out every file
    ''' that has no counterpart in the new package. In the root folder, the exe and its .exe.config,
    ''' .pdb, .xml and .rar files are kept, along with every .ini file and unrar.dll. In any folder,
    ''' .html files with PDF3P- in the name are kept, as are .png files directly in Relatorios.
    ''' </summary>
    Private Sub Limpa_Pasta_App(ByVal varPasta As String)
        Dim Dir As New DirectoryInfo(varPasta)
        Dim Dirs() = Dir.GetDirectories

        For Each Sub_Dir As DirectoryInfo In Dirs
            If Sub_Dir.Name = "Atualizacoes" Then
            Else
                Limpa_Pasta_App(Sub_Dir.FullName)
            End If
        Next

        Dim Arqs() = Dir.GetFiles

        For Each File As System.IO.FileInfo In Arqs
            If varPasta = App_Path() Then
                If File.Name.ToLower() = vgVersaoNome.ToLower() & ".exe" Then Continue For
                If File.Name.ToLower() = vgVersaoNome.ToLower() & ".exe.config" Then Continue For

                If File.Extension = ".ini" Then Continue For
                If File.Name.ToLower() = "unrar.dll" Then Continue For
                If File.Name.ToLower() = vgVersaoNome.ToLower() & ".pdb" Then Continue For
                If File.Name.ToLower() = vgVersaoNome.ToLower() & ".xml" Then Continue For
                If File.Name.ToLower() = vgVersaoNome.ToLower() & ".rar" Then Continue For

            End If

            If File.Extension.ToLower() = ".html" And
               (File.Name.ToUpper().Contains("PDF3P-")) Then

            ElseIf (varPasta = App_Path() & "\Relatorios" AndAlso
               File.Extension() = ".png") Then

            Else
                ' Counterpart path: App\Relatorios\x.rpt maps to
                ' App\Atualizacoes\Relatorios\x.rpt. The original is moved only when that file
                ' does not exist.
                Dim vFile As String = File.FullName.Replace(App_Path(), App_Path() & "\Atualizacoes")
                If Not IO.File.Exists(vFile) Then
                    ' Files are moved, not deleted, into a folder named for the current day as
                    ' yyyy-MM-dd. If Rename throws, for example because a file of that name was
                    ' already moved that day, the error is ignored and the file stays where it is.
                    Dim vPathCopia As String = "C:\VeltaTia\Copias\" & Format(Now, "yyyy-MM-dd")
                    cFile.MKDirSub(vPathCopia)
                    Try
                        Rename(File.FullName, vPathCopia & "\" & File.Name)
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' For each table in the model's _tabelas whose sistemas column contains vgVersaoNome, reads
    ''' the local table comment and compares it with the model's Versao. Because of LIKE, a name
    ''' that contains vgVersaoNome also matches. Matching versions are skipped. On a mismatch, rows
    ''' of Tipo "Update" drop the local table first, and then Compara_Tabelas works from the model.
    ''' If the model database cannot be opened, nothing is done.
    ''' </summary>
    Sub Verifica_AtualizaoTabelas(Optional ByRef vlblStatus As Label = Nothing)
        Dim vBDModelo As New SolviVo.cBancoDados(CType(Nothing, MySql.Data.MySqlClient.MySqlConnection))
        Dim xConnectionString As String = String.Format("server={0};user id={1}; password={2}; database=gdmodelo2; pooling=false;",
                                                        "mysql.updates.example", "gdmodelo", cConfig_Ini.ConfigGet(App_Path() & "\Senhas.ini", "BDModelo", "gdmodelo"))
        vBDModelo.vConnectionString = xConnectionString
        If Not vBDModelo.OpenBD() Then
        Else
            Dim vSQL As String = "SELECT * " &
                                 "FROM _tabelas " &
                                 "WHERE sistemas LIKE '%" & vgVersaoNome & "%'"

            Dim vDTB As DataTable = vBDModelo.FillTable(vSQL)
            ' vgADOComLoc is created here if it is still Nothing; no connection string is assigned
            ' to it in this method.
            If vgADOComLoc Is Nothing Then vgADOComLoc = New cBancoDados(CType(Nothing, MySql.Data.MySqlClient.MySqlConnection))
            If IsNothing(vDTB) Then Exit Sub

            For t As Integer = 0 To vDTB.Rows.Count - 1
                Dim vTabela As String = vDTB.Rows(t)("TabelaNome").ToString()
                Dim vVersao As String = vDTB.Rows(t)("Versao").ToString()

                If Not IsNothing(vlblStatus) Then
                    vlblStatus.Text = "Verificando tabelas... " & vTabela
                    Application.DoEvents()
                End If

                vSQL = "Show table status where name = '" & vTabela & "' "
                Dim vDTBResp As DataTable = vgADOComLoc.FillTable(vSQL)

                Dim vVersaoLocal As String = "-99-"
                ' The table comment acts as the local version stamp. A missing table keeps "-99-"
                ' and so never matches.
                If vDTBResp.Rows.Count > 0 Then vVersaoLocal = vDTBResp.Rows(0)("comment").ToString()
                'Se a Versão Local for diferente do Update, recria a tabela
                If vVersao = vVersaoLocal Then Continue For
                If vDTB.Rows(t)("Tipo").ToString() = "Update" Then
                    vgADOComLoc.Comando_SQL("Drop table " & vTabela)
                End If

                ' The label colour is saved in vcor, shown as Firebrick while a table is updated,
                ' and restored afterwards.
                Dim vcor As Color
                If Not IsNothing(vlblStatus) Then
                    vcor = vlblStatus.ForeColor
                    vlblStatus.ForeColor = System.Drawing.Color.Firebrick
                End If
                Application.DoEvents()
                cFile.AddLogArqTXT("Atualizando tabela : " & vTabela)
                Call cBancoDados.Compara_Tabelas(vBDModelo, vTabela, vVersao, vgADOComLoc, vTabela, vlblStatus)
                If Not IsNothing(vlblStatus) Then vlblStatus.ForeColor = vcor

            Next

        End If

    End Sub

    ''' <summary>
    ''' Decides whether an action of level varNivel may proceed, given vgPNAuth.TipoAviso. Levels
    ''' nest: B1 is blocked by B1, B2 or B3, B2 by B2 or B3, and B3 only by B3. For example,
    ''' varNivel "B2" with TipoAviso "B1" passes but still shows the message. An empty TipoAviso
    ''' returns True with no message.
    ''' </summary>
    Function cAuth_VerificaPendencias(ByVal varNivel As String) As Boolean
        cAuth_VerificaPendencias = True
        If vgPNAuth.TipoAviso = "" Then Exit Function

        Dim vOk As Boolean = True
        If varNivel = "B1" And (vgPNAuth.TipoAviso = "B1" Or
                                vgPNAuth.TipoAviso = "B2" Or
                                vgPNAuth.TipoAviso = "B3") Then
            vOk = False
        End If

        If varNivel = "B2" And (vgPNAuth.TipoAviso = "B2" Or
                                vgPNAuth.TipoAviso = "B3") Then
            vOk = False
        End If

        If varNivel = "B3" And (vgPNAuth.TipoAviso = "B3") Then
            vOk = False
        End If

        If vOk = False Then
            MsgBox(vgPNAuth.MensagemAviso, vbCritical, "Aviso")
            ' And does not short-circuit, so Usuario_Acesso is queried even when DiasPendente is 7
            ' or less. Invoices are shown only when both sides are true.
            If vgPNAuth.DiasPendente > 7 And cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, "", "CtasPag.Acessar", MUsuarios.vgUsuario, vgADOComLoc) Then
                vgPNAuth.winform_MostraFaturas(vgEmpresaDados.CNPJ, "PI2")
            End If
            Return False
        End If

        If vgPNAuth.TipoAviso <> "" Then MsgBox(vgPNAuth.MensagemAviso, vbCritical, "Aviso")
        Return True

    End Function

    ''' <summary>
    ''' Plain data record. Id starts as an empty string, the other text fields start as Nothing, and
    ''' the nullable number and date fields stay Nothing until they are set.
    ''' </summary>
    Public Class ContaWeb
        Public Id As String = ""
        Public CodigoParticipante As String = Nothing
        Public NomeParticipante As String = Nothing
        Public Situacao As String = Nothing
        Public Parcela As Nullable(Of Integer)
        Public ValorParcela As Nullable(Of Double)
        Public Vencimento As Nullable(Of Date)
        Public DataPagamento As Nullable(Of Date)
        Public IdPay As String = Nothing

    End Class

End Module
