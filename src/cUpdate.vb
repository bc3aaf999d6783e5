Imports System.Windows.Forms
Public Class cUpdate

    Public vVersaoBuild As String = ""
    Public vExePath As String = ""
    Public vExeNome As String = ""
    Public vExeDown As String = ""
    Public vVersaoWeb As String = ""
    ''' <summary>
    ''' Set by ExisteUpdate to explain an Alerta result or an age warning.
    ''' </summary>
    Public vMensagem As String = ""

    '''<summary>
    ''' Verifica se tem update e executa o PNUpdater
    '''</summary>
    Public Function UpdateEXE(Optional ByRef vlblStatus As Label = Nothing) As Integer
        ' Returns ExisteUpdate's result unchanged unless it is Sim. On Sim it downloads the
        ' updater, writes PNUpdater.ini, starts PNUpdater.exe and ends this application once that
        ' process is seen. It returns Alerta when the current process name is unknown, and -1 if
        ' the updater never appears.
        Dim vVerificaUPD As Integer

        If cFormat.Rigth(vExePath, 1) <> "/" Then : vExePath += "/" : End If
        ' Old updater files are removed first so the downloads below replace them.
        cFile.Apaga_Arquivo(vExePath + "PNUpdater.exe")
        cFile.Apaga_Arquivo(vExePath + "PNUpdater.config")

        vVerificaUPD = ExisteUpdate(vlblStatus)
        If vVerificaUPD <> ConstMsgBox.Sim Then : Return vVerificaUPD : End If

        Dim vNomeProcesso As String = cProcessos.GetNomeProcessoAtual

        If IsNothing(vNomeProcesso) Then
            Return ConstMsgBox.Alerta
        End If

        Dim vWebDowns As String = "https://www.updates.example/Downs/Programas/PNUpdater/"

        Dim mWebDown As cDown = New cDown
        mWebDown.Web_Down(vWebDowns + "PNUpdater.exe", vExePath + "PNUpdater.exe", Nothing)
        mWebDown.Web_Down(vWebDowns + "PNUpdater.config", vExePath + "PNUpdater.config", Nothing)
        cConfig_Ini.ConfigSet(vExePath + "PNUpdater.ini", "PNUpdater", "NomeApp", vNomeProcesso)
        cConfig_Ini.ConfigSet(vExePath + "PNUpdater.ini", "PNUpdater", "ExePath", vExePath)
        cConfig_Ini.ConfigSet(vExePath + "PNUpdater.ini", "PNUpdater", "ExeName", vExeNome)
        cConfig_Ini.ConfigSet(vExePath + "PNUpdater.ini", "PNUpdater", "ExeVersao", vVersaoWeb)
        cConfig_Ini.ConfigSet(vExePath + "PNUpdater.ini", "PNUpdater", "WebDown", vExeDown)

        cProcessos.Executa("PNUpdater.exe", "")
        cFuncoes.TempoMilisec(500, False)

        ' Makes six checks 500 ms apart after the first wait, about three and a half seconds in
        ' all; each miss relaunches the updater. Once the updater is found, End stops this process
        ' right after Application.Exit.
        For i = 0 To 5
            Dim vIDupd As Integer = cProcessos.ProcuraID("PNUpdater")
            If vIDupd <> -1 Then
                Application.Exit()
                End
            Else
                cProcessos.Executa("PNUpdater.exe", "")
            End If
            cFuncoes.TempoMilisec(500, False)
        Next
        Return -1

    End Function

    '''<summary>
    ''' Verifica se existe update
    '''</summary>
    Public Function ExisteUpdate(Optional ByRef vlblStatus As Label = Nothing) As Integer
        ' Returns Sim when the web version differs from the build and this hour has not been tried
        ' yet. Returns Alerta on a read failure, a repeated attempt or an age warning, and Nao
        ' otherwise.
        Dim vWebVersao As String = ""

        Try
            vWebVersao = CStr(Verifica_Versao_ArquivoExe())
            If Not vWebVersao.Contains("Err") Then
                vVersaoWeb = vWebVersao
                If vWebVersao <> mVariaveisG.vgVersaoBuild Then
                    cFile.GravaTXT(App_Path() + "/Update.txt", Date.Now & " - Atualização disponível : " & vWebVersao, False, False)
                    If IsNothing(vlblStatus) = False Then
                        vlblStatus.Text = "Atualização disponível : " & vWebVersao
                    End If

                    ' The attempt key is the current hour, such as yyMMdd14 for any time from
                    ' 14:00 to 14:59. A second call in the same hour finds the stored key and
                    ' reports that attempt as failed. The default "999" never matches an
                    ' eight-digit key.
                    Dim vTentativa As String = Format(Date.Now, "yyMMddHH")

                    Dim vTentativaINI As String = cConfig_Ini.ConfigGet(vExePath + "PNUpdater.ini", "PNUpdater", "Tentativa", "999")
                    If vTentativa <> vTentativaINI Then
                        cConfig_Ini.ConfigSet(vExePath + "PNUpdater.ini", "PNUpdater", "Tentativa", vTentativa)
                        Return ConstMsgBox.Sim
                    Else
                        vMensagem = "Atualização disponível : " & vWebVersao & vbNewLine & "Tentativa " & vTentativaINI & " falhou."
                        Return ConstMsgBox.Alerta
                    End If
                Else
                    ' The versions match, so the ini file with its attempt key is deleted.
                    cFile.Apaga_Arquivo(vExePath + "PNUpdater.ini")
                End If
            Else
                vMensagem = "Falha ao ler versão na web"
                Return ConstMsgBox.Alerta
            End If


        Catch ex As Exception
            vMensagem = ex.Message
            Return ConstMsgBox.Alerta
        End Try

        ' Reached only when the web version equals the build. The age is measured from the exe
        ' file's last write time.
        Dim vFileExe As String = App_Path() + "\" + mVariaveisG.vgVersaoNome + ".exe"
        Dim vFileExeInfo As New System.IO.FileInfo(vFileExe)
        Dim vDiasLastUpdate As Integer = DateDiff(DateInterval.Day, vFileExeInfo.LastWriteTime, Date.Now)

        ' For example, 70 days shows "5 dias" remaining, 46 to 60 days shows the outdated message,
        ' and over 75 days ends the process through End.
        If vDiasLastUpdate > 75 Then
            vMensagem = "Versão do sistema vencido, solicite upgrade."
            End
        ElseIf vDiasLastUpdate > 60 Then
            vMensagem = "Caso não seja atualizado, este sistema deixará de funcionar em : " & 75 - vDiasLastUpdate & " dias."
            Return ConstMsgBox.Alerta
        ElseIf vDiasLastUpdate > 45 Then
            vMensagem = "Versão do sistema desatualizada, solicite upgrade."
            Return ConstMsgBox.Alerta
        End If


        Return ConstMsgBox.Nao

    End Function


    Public Function Verifica_Versao_ArquivoExe(Optional ByRef vlblStatus As Label = Nothing) As Object
        Dim vCom As New cConsomeWSAPI
        vCom.URLWSDL = "http://wsi.updates.example/api/versao/GetValue?Sistema=" & mVariaveisG.vgVersaoNome & "&Tipo=exe"
        Dim vCallGET As String = vCom.SendRequestGET(10000)
        ' Returns "Err" when there is no response, and ExisteUpdate treats any returned text
        ' containing "Err" as a failed read. Otherwise the body is parsed as a JSON string.
        If IsNothing(vCallGET) Then Return "Err"
        Dim vJson As String = Newtonsoft.Json.JsonConvert.DeserializeObject(Of String)(vCallGET)
        Return vJson
    End Function

    Public Sub UpdateApp()


    End Sub


End Class
