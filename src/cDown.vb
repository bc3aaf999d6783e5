' Downloads files over HTTP with WebClient, either blocking or asynchronously with a stall
' watchdog, and uploads a file over FTP. Web_Down starts an async download and polls flags that
' the progress and completion events set. It pumps messages with Application.DoEvents so those
' events can run. The instance fields hold the current file name, the progress text and these
' flags.
Imports System.Net
Public Class cDown
    Public varStatusDown As String
    Private WithEvents httpClient As WebClient
    Dim varDownCompleto As Boolean = False
    Dim varBaixando As Boolean = False
    Dim varArquivo As String
    Dim lblStatus As Label = Nothing
    Public Function Web_Down(varArquivoDown As String, varArquivoDestino As String, Optional ByRef vlblStatus As Label = Nothing) As Boolean
        lblStatus = vlblStatus
        Web_Down = False
        varArquivo = varArquivoDestino
        ' Strips everything up to the last backslash to keep just the file name. The name is shown
        ' in the status text and also used to find the folder created next.
        Do While InStr(varArquivo, "\") <> 0
            varArquivo = Mid(varArquivo, InStr(varArquivo, "\") + 1)
        Loop
        httpClient = New WebClient
        ' dpc is attached through Handles on the WithEvents field, so assigning a new WebClient
        ' wires progress reporting automatically; completion is wired here by hand.
        AddHandler httpClient.DownloadFileCompleted, (Sub() Downloaded())
        varDownCompleto = False
        MKDirSub(Left(varArquivoDestino, varArquivoDestino.Length - varArquivo.Length), False)
        httpClient.DownloadFileAsync(New Uri(varArquivoDown), varArquivoDestino)
        GravaTXT(App_Path() & "/Update.txt", "Fazendo down...", False, False)
        Dim seconds1 As DateTime = TimeOfDay

        Do

            If varBaixando = False Then
                varStatusDown = "Sem conexão ... " & DateDiff(DateInterval.Second, seconds1, TimeOfDay)
                Application.DoEvents()
            End If
            Application.DoEvents()
            If varDownCompleto Then Exit Do
            ' Every 10 seconds, if a progress event arrived since the last check, the flag is
            ' cleared and the timer restarts; otherwise the loop gives up. A download therefore
            ' continues as long as progress arrives at least every 10 seconds.
            If DateDiff(DateInterval.Second, seconds1, TimeOfDay) > 10 Then
                If varBaixando = True Then
                    varBaixando = False
                    seconds1 = (TimeOfDay)
                Else
                    Exit Do
                End If
            End If
        Loop

        If varDownCompleto = False Then
            varArquivo = ""
            httpClient.CancelAsync()
            ' Deleting the partial file is tried up to five times, with TempoMilisec(3000) between
            ' attempts, in case the file is still in use.
            For I As Integer = 1 To 5
                Try
                    Kill(varArquivoDestino)
                Catch ex As Exception
                    Call TempoMilisec(3000, False)
                    Continue For
                End Try
                Exit For
            Next
        Else
            Dim objFileInfo As System.IO.FileInfo = New System.IO.FileInfo(varArquivoDestino)
            Dim varTam As Long = objFileInfo.Length
            ' A completed download of zero bytes is treated as a failure and removed the same way.
            If varTam = 0 Then
                varDownCompleto = False
                varArquivo = ""
                For I As Integer = 1 To 5
                    Try
                        Kill(varArquivoDestino)
                    Catch ex As Exception
                        Call TempoMilisec(3000, False)
                        Continue For
                    End Try
                    Exit For
                Next
            End If
        End If
        Web_Down = varDownCompleto
    End Function
    Public Function Web_DownSync(varArquivoDown As String, varArquivoDestino As String, Optional ByRef vlblStatus As Label = Nothing) As Boolean
        varArquivo = varArquivoDestino
        Do While InStr(varArquivo, "\") <> 0
            varArquivo = Mid(varArquivo, InStr(varArquivo, "\") + 1)
        Loop
        httpClient = New WebClient
        MKDirSub(Left(varArquivoDestino, varArquivoDestino.Length - varArquivo.Length), False)
        ' This call blocks, and network or file errors propagate to the caller, so the True
        ' returned only means the call came back.
        httpClient.DownloadFile(New Uri(varArquivoDown), varArquivoDestino)
        GravaTXT(App_Path() & "/Update.txt", "Fazendo down...", False, False)
        Return True
    End Function

    Private Sub dpc(sender As Object, e As DownloadProgressChangedEventArgs) Handles httpClient.DownloadProgressChanged
        If IsNothing(lblStatus) = False Then lblStatus.Text = "Baixando arquivo " & varArquivo & " ... " & e.ProgressPercentage & "%"
        ' Tells the watchdog loop in Web_Down that the transfer is still moving.
        varBaixando = True
        varStatusDown = "Baixando arquivo " & varArquivo & " ... " & e.ProgressPercentage & "%"
        Application.DoEvents()
    End Sub
    Private Sub Downloaded()
        varDownCompleto = True
        Application.DoEvents()
    End Sub
    Public Sub FTP_Upload()
        ' Uploads a fixed local file to a fixed remote path, taking the last credential from
        ' Senhas.ini.
        UploadFile("c:\DSC05192.JPG", "ftp://203.0.113.10/DSC05192.JPG", "usuario_ftp", cConfig_Ini.ConfigGet(App_Path() & "\Senhas.ini", "FTP", "usuario_ftp"))
    End Sub
    Public Sub UploadFile(ByVal _FileName As String, ByVal _UploadPath As String, ByVal _FTPUser As String, ByVal _FTPPass As String)
        Dim _FileInfo As New System.IO.FileInfo(_FileName)

        ' Create FtpWebRequest object 
        Dim _FtpWebRequest As FtpWebRequest = DirectCast(FtpWebRequest.Create(New Uri(_UploadPath)), FtpWebRequest)

        ' Set Credintials 
        _FtpWebRequest.Credentials = New NetworkCredential(_FTPUser, _FTPPass)

        ' By default KeepAlive is true, where the control connection is not closed 
        ' after a command is executed. 
        _FtpWebRequest.KeepAlive = False

        ' set timeout for 20 seconds 
        _FtpWebRequest.Timeout = 20000

        ' Specify the command to be executed. 
        _FtpWebRequest.Method = WebRequestMethods.Ftp.UploadFile

        ' Specify the data transfer type. 
        _FtpWebRequest.UseBinary = True

        ' Notify the server about the size of the uploaded file 
        _FtpWebRequest.ContentLength = _FileInfo.Length

        ' The buffer size is set to 2kb 
        Dim buffLength As Integer = 2048
        Dim buff As Byte() = New [Byte](buffLength - 1) {}
        Dim contentLen As Integer

        ' Opens a file stream (System.IO.FileStream) to read the file to be uploaded 
        Dim fs As System.IO.FileStream = _FileInfo.OpenRead()
        Dim _Stream As System.IO.Stream = Nothing

        Try
            ' Stream to which the file to be upload is written 
            _Stream = _FtpWebRequest.GetRequestStream()

            ' Read from the file stream 2kb at a time 
            contentLen = fs.Read(buff, 0, buffLength)

            ' Till Stream content ends 
            Do While contentLen <> 0

                ' Write Content from the file stream to the FTP Upload Stream 
                _Stream.Write(buff, 0, contentLen)
                contentLen = fs.Read(buff, 0, buffLength)
            Loop

            ' Close the file stream and the Request Stream 
            _Stream.Close()
            _Stream.Dispose()
            fs.Close()
            fs.Dispose()
        Catch ex As Exception
            ' The error is shown to the user in a message box and is not rethrown.
            MessageBox.Show(ex.Message, "Upload Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Disposing again after the close in the Try does no harm, and it covers the error
            ' path where the streams were left open.
            fs.Dispose()
            If _Stream IsNot Nothing Then _Stream.Dispose()
        End Try
    End Sub

End Class
