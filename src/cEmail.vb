Imports System.Xml.Serialization
Imports System.Runtime.InteropServices.Marshal
Imports System.Text
''' <summary>
''' Each cEmail carries one message in vMail. Confere_Email validates an address, the Email_Enviar…
''' methods send directly over SMTP, and Enviar posts vMail to an HTTP JSON endpoint.
''' </summary>
Public Class cEmail
    ''' <summary>
    ''' Per-instance message data. Enviar reads all five properties into the JSON body, so they must
    ''' be set before it is called.
    ''' </summary>
    Public vMail As New cMail()

    Public Sub New()
        ' vAnexos is Shared, so constructing any cEmail replaces the single list that every
        ' instance sees with a new empty one.
        vAnexos = New List(Of cAnexo)()
    End Sub

    ''' <summary>
    ''' Holds one message for Enviar. Destinatario is a single string, and ConteudoHTML goes out
    ''' under the JSON key "Conteudo".
    ''' </summary>
    Public Class cMail
        Public Property Emitente As String
        Public Property Nome As String
        Public Property Destinatario As String
        Public Property Assunto As String
        Public Property ConteudoHTML As String
    End Class

    ''' <summary>
    ''' Holds one attachment as raw bytes together with its file name and MIME type.
    ''' </summary>
    Public Class cAnexo
        Public Property Bytes() As Byte()
        Public Property Filename As String
        Public Property MIME As String
    End Class

    ''' <summary>
    ''' One list is shared by every cEmail instance, and the constructor resets it, so items added
    ''' before a later New cEmail are lost.
    ''' </summary>
    Public Shared vAnexos As New List(Of cAnexo)()
    Public Shared Function Confere_Email(ByVal vEmail As String) As Boolean
        Try
            Dim m As System.Net.Mail.MailAddress = New System.Net.Mail.MailAddress(vEmail)
        Catch
            Return False
        End Try
        Return True
    End Function
    Public Function Adiciona_Anexo(ByVal vPath As String) As Boolean

    End Function

    Private Sub Exemplos()

    End Sub

    ''' <summary>
    ''' Loads the HTML template from the Email folder under App_Path() and fills a message with it.
    ''' It then sends the message through Enviar with a 15000 ms timeout and returns Enviar's
    ''' Boolean.
    ''' </summary>
    Public Shared Function Test()
        Dim vcHTML As String = cFile.ReadAll(App_Path() & "/Email/RegistroRec.html", System.Text.Encoding.UTF8)
        ' CR and LF are removed, so the body reaches Enviar without line breaks.
        vcHTML = vcHTML.Replace(vbLf, "").Replace(vbCr, "")

        Dim vEmail As New cEmail
        vEmail.vMail.Emitente = "contato@mailapi.example"
        vEmail.vMail.Nome = "TEST 1"
        vEmail.vMail.Destinatario = "usuario@contato.example"
        vEmail.vMail.Assunto = "Recuperação de Senha"
        vEmail.vMail.ConteudoHTML = vcHTML
        Return vEmail.Enviar(15000)
    End Function

    Public Shared Function Email_EnviarVeltatia(varDestinatario As String, varAssunto As String, varTexto As String, Optional ByVal varAnexos As String = "") As Boolean
        Dim SmtpClient As System.Net.Mail.SmtpClient = Nothing
        Dim mailMessage As System.Net.Mail.MailMessage = Nothing
        Try
            SmtpClient = New System.Net.Mail.SmtpClient
            ' The password is read from Senhas.ini, section SMTP, with the account name as the
            ' key.
            SmtpClient.Credentials = New System.Net.NetworkCredential("registro@mailhost.example", cConfig_Ini.ConfigGet(App_Path() & "\Senhas.ini", "SMTP", "registro@mailhost.example"))
            SmtpClient.EnableSsl = True
            SmtpClient.Port = 587
            SmtpClient.Host = "smtp.mailhost.example"
            ' 120000 ms, which is two minutes for the synchronous Send.
            SmtpClient.Timeout = 120000
            Dim vDestinatario As String
            ' Splits off the first address, and Mid keeps at most 999 characters after the ';' for
            ' the Bcc loop. Clearing varDestinatario in the Else branch stops the loop below from
            ' running when only one address was given.
            If InStr(varDestinatario, ";") <> 0 Then
                vDestinatario = cFormat.Left(varDestinatario, InStr(varDestinatario, ";") - 1)
                varDestinatario = Mid(varDestinatario, InStr(varDestinatario, ";") + 1, 999)
            Else
                vDestinatario = varDestinatario
                varDestinatario = ""
            End If

            mailMessage = New System.Net.Mail.MailMessage

            mailMessage.From = New System.Net.Mail.MailAddress("registro@mailhost.example")
            mailMessage.To.Add(vDestinatario)

            ' Repeats the same split until the remainder is empty, adding each piece as a Bcc.
            Do While varDestinatario <> ""
                If InStr(varDestinatario, ";") <> 0 Then
                    vDestinatario = cFormat.Left(varDestinatario, InStr(varDestinatario, ";") - 1)
                    varDestinatario = Mid(varDestinatario, InStr(varDestinatario, ";") + 1, 999)
                Else
                    vDestinatario = varDestinatario
                    varDestinatario = ""
                End If
                mailMessage.Bcc.Add(vDestinatario)
            Loop
            Dim vArquivo As String
            ' Peels off each path before a ';' and skips empty pieces such as those from ";;". The
            ' text after the last ';' is handled after the loop, so "a.pdf;b.pdf" attaches a.pdf
            ' here and b.pdf below.
            Do While InStr(varAnexos, ";") <> 0
                vArquivo = cFormat.Left(varAnexos, InStr(varAnexos, ";") - 1)
                varAnexos = Mid(varAnexos, InStr(varAnexos, ";") + 1, 5000)
                If vArquivo <> "" Then
                    ' Attachment(path) opens the file, so a missing path throws here and the
                    ' method returns False.
                    mailMessage.Attachments.Add(New Net.Mail.Attachment(vArquivo))
                End If
            Loop
            vArquivo = varAnexos
            If vArquivo <> "" Then
                mailMessage.Attachments.Add(New Net.Mail.Attachment(vArquivo))
            End If
            mailMessage.Subject = varAssunto
            mailMessage.IsBodyHtml = True
            mailMessage.Body = varTexto
            SmtpClient.Send(mailMessage)
            Return True
        Catch ex As Exception
            Return False
        Finally
            ' Runs whether or not Send succeeded. Disposing the message also disposes its
            ' attachments and the file streams they opened.
            If mailMessage IsNot Nothing Then mailMessage.Dispose()
            If SmtpClient IsNot Nothing Then SmtpClient.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow as Email_EnviarVeltatia but uses another account, a caller-set timeout
    ''' (default 2*60*1000 = 120000 ms), a fixed Bcc copy and log lines for both success and
    ''' failure. Only the text before the first ';' becomes a recipient.
    ''' </summary>
    Public Shared Function Email_EnviarVeltatia2(varEmitenteNome As String, varDestinatario As String, varAssunto As String, varTexto As String, Optional ByVal varAnexos As String = "", Optional ByVal varTimeOut As Integer = 2 * 60 * 1000) As Boolean

        ' Only the first address is checked, and a malformed one is logged and rejected before any
        ' SMTP object is created.
        If Confere_Email(Split(varDestinatario, ";")(0)) = False Then
            cFile.AddLogArqTXT("Erro confere Email : " & varDestinatario, "")
            Return False
        End If

        Dim SmtpClient As System.Net.Mail.SmtpClient = Nothing
        Dim mailMessage As System.Net.Mail.MailMessage = Nothing
        Try
            SmtpClient = New System.Net.Mail.SmtpClient
            SmtpClient.Credentials = New System.Net.NetworkCredential("mail@notas.example", cConfig_Ini.ConfigGet(App_Path() & "\Senhas.ini", "SMTP", "mail@notas.example"))
            SmtpClient.EnableSsl = True
            SmtpClient.Port = 587
            SmtpClient.Host = "smtp.notas.example"
            SmtpClient.Timeout = varTimeOut
            Dim vDestinatario As String
            ' The remainder after ';' is not added to the message. It is read again only by the
            ' failure log, which therefore shows the text after the first ';' when one exists.
            If InStr(varDestinatario, ";") <> 0 Then
                vDestinatario = cFormat.Left(varDestinatario, InStr(varDestinatario, ";") - 1)
                varDestinatario = Mid(varDestinatario, InStr(varDestinatario, ";") + 1, 999)
            Else
                vDestinatario = varDestinatario
            End If
            mailMessage = New System.Net.Mail.MailMessage
            mailMessage.From = New System.Net.Mail.MailAddress("mail@notas.example")
            mailMessage.To.Add(vDestinatario)
            ' Every message from this account also goes as a hidden copy to this fixed address.
            mailMessage.Bcc.Add("usuario@contato.example")
            Dim vArquivo As String
            Do While InStr(varAnexos, ";") <> 0
                vArquivo = cFormat.Left(varAnexos, InStr(varAnexos, ";") - 1)
                varAnexos = Mid(varAnexos, InStr(varAnexos, ";") + 1, 5000)
                If vArquivo <> "" Then
                    mailMessage.Attachments.Add(New Net.Mail.Attachment(vArquivo))
                End If
            Loop
            vArquivo = varAnexos
            If vArquivo <> "" Then
                mailMessage.Attachments.Add(New Net.Mail.Attachment(vArquivo))
            End If
            mailMessage.Subject = varAssunto
            mailMessage.IsBodyHtml = True
            mailMessage.Body = varTexto
            SmtpClient.Send(mailMessage)
            ' Only the single To recipient is logged.
            cFile.AddLogArqTXT("Email enviado (mail@notas.example) : " & vDestinatario, "")
            Return True
        Catch ex As Exception
            cFile.AddLogArqTXT("Erro Email (mail@notas.example) : " & varDestinatario, "")
            cFile.AddLogArqTXT(ex.Message, "")
            Return False
        Finally
            If mailMessage IsNot Nothing Then mailMessage.Dispose()
            If SmtpClient IsNot Nothing Then SmtpClient.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Follows the same flow as Email_EnviarVeltatia2 on another account and host. It adds no fixed
    ''' Bcc and uses varEmitenteNome as the sender's display name.
    ''' </summary>
    Public Shared Function Email_EnviarVeltatiaGD(varEmitenteNome As String, varDestinatario As String, varAssunto As String, varTexto As String, Optional ByVal varAnexos As String = "", Optional ByVal varTimeOut As Integer = 2 * 60 * 1000) As Boolean
        If Confere_Email(Split(varDestinatario, ";")(0)) = False Then
            cFile.AddLogArqTXT("Erro confere Email : " & varDestinatario, "")
            Return False
        End If
        Dim SmtpClient As System.Net.Mail.SmtpClient = Nothing
        Dim mailMessage As System.Net.Mail.MailMessage = Nothing
        Try
            SmtpClient = New System.Net.Mail.SmtpClient
            SmtpClient.Credentials = New System.Net.NetworkCredential("mail@mailhost.example", cConfig_Ini.ConfigGet(App_Path() & "\Senhas.ini", "SMTP", "mail@mailhost.example"))
            SmtpClient.EnableSsl = True
            SmtpClient.Port = 587
            SmtpClient.Host = "smtpout.secureserver.net"
            SmtpClient.Timeout = varTimeOut
            Dim vDestinatario As String
            If InStr(varDestinatario, ";") <> 0 Then
                vDestinatario = cFormat.Left(varDestinatario, InStr(varDestinatario, ";") - 1)
                varDestinatario = Mid(varDestinatario, InStr(varDestinatario, ";") + 1, 999)
            Else
                vDestinatario = varDestinatario
            End If
            mailMessage = New System.Net.Mail.MailMessage
            ' MailAddress parses "Name <address>", so varEmitenteNome = "Loja" gives display name
            ' Loja with the fixed account as the address.
            mailMessage.From = New System.Net.Mail.MailAddress(varEmitenteNome & " <mail@mailhost.example>")
            mailMessage.To.Add(vDestinatario)
            Dim vArquivo As String
            Do While InStr(varAnexos, ";") <> 0
                vArquivo = cFormat.Left(varAnexos, InStr(varAnexos, ";") - 1)
                varAnexos = Mid(varAnexos, InStr(varAnexos, ";") + 1, 5000)
                If vArquivo <> "" Then
                    mailMessage.Attachments.Add(New Net.Mail.Attachment(vArquivo))
                End If
            Loop
            vArquivo = varAnexos
            If vArquivo <> "" Then
                mailMessage.Attachments.Add(New Net.Mail.Attachment(vArquivo))
            End If
            mailMessage.Subject = varAssunto
            mailMessage.IsBodyHtml = True
            mailMessage.Body = varTexto
            SmtpClient.Send(mailMessage)
            cFile.AddLogArqTXT("Email enviado GD : " & vDestinatario, "")
            Return True
        Catch ex As Exception
            cFile.AddLogArqTXT("Erro Email GD : " & varDestinatario, "")
            cFile.AddLogArqTXT(ex.Message, "")
            Return False
        Finally
            If mailMessage IsNot Nothing Then mailMessage.Dispose()
            If SmtpClient IsNot Nothing Then SmtpClient.Dispose()
        End Try
    End Function

    Public Shared Function EnviarEmail_MailAzy(varDestinatario As String, varAssunto As String, varTexto As String) As String

    End Function


    Public Function Enviar_EmailAzy(vEmitente As String, vDestinatario As String, vAssunto As String, vTexto As String) As Boolean

    End Function

    ''' <summary>
    ''' The five vMail properties become JSON fields, and the built string is posted as the body
    ''' with varTimeOut, which defaults to 5000 ms. A reply of Nothing gives False.
    ''' </summary>
    Public Function Enviar(Optional varTimeOut As Integer = 5 * 1000)
        Dim vApi As New cConsomeWSAPI
        vApi.URLWSDL = "http://mailapi.example/Mail/Enviar"
        vApi.AddJSon("Emitente", vMail.Emitente)
        vApi.AddJSon("Nome", vMail.Nome)
        vApi.AddJSon("Destinatario", vMail.Destinatario)
        vApi.AddJSon("Assunto", vMail.Assunto)
        vApi.AddJSon("Conteudo", vMail.ConteudoHTML)
        ' The body is taken only after every AddJSon call, so it contains all five fields.
        vApi.ConteudoBody = vApi.GetJSonStr()
        Dim vRet As String = vApi.SendRequestPOST("application/json", varTimeOut)
        If Not IsNothing(vRet) Then
            ' This is a plain substring test: a reply such as {"status":200} returns True, and so
            ' does any other text containing "200".
            If vRet.Contains("200") Then
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function


End Class
