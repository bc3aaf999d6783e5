' Loads a PFX certificate from disk and copies its expiry, public key, holder name and CPF/CNPJ
' numbers from the subject into public fields. Separately, it uploads a base64 certificate to a
' remote JSON API. SetCertificado must succeed before vCertificado and the parsed fields mean
' anything. If the file or password is bad, it fills cMensagem and leaves the other fields
' untouched. Enviar_MeuXMLcom works apart from the loaded certificate and reports the server's
' answer through vRespCtl.
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.ServiceModel.Channels
Imports MessagingToolkit.QRCode.Codec
Imports MessagingToolkit.QRCode.Codec.Data
Public Class cCertificado
    Public cCertificadoOK As Boolean = False
    Public vCertificado As X509Certificate2
    Public cVencimento As Date
    Public Property cPublicKey As String
    Public cNome As String
    Public cCPF As String
    Public cCNPJ As String
    Public cSerial As String
    Public cInfo As String
    Public cInfo2 As String
    Public vRespCtl As cRespCtl
    Public cMensagem As String
    Public Function SetCertificado(varPath As String, varSenha As String) As Boolean
        Dim vlCert As X509Certificate2
        ' The file is read before the Try, so a missing or unreadable path throws to the caller
        ' instead of setting cMensagem.
        Dim vlByteCert() As Byte = System.IO.File.ReadAllBytes(varPath)
        Try
            vlCert = New X509Certificate2(vlByteCert, varSenha, X509KeyStorageFlags.MachineKeySet Or X509KeyStorageFlags.Exportable Or X509KeyStorageFlags.PersistKeySet)
        Catch ex As Exception
            ' The fragment "de rede" is removed from the exception text before it is kept in
            ' cMensagem, and the method returns False.
            cMensagem = ex.Message.Replace("de rede", "")
            SetCertificado = False
            Exit Function
        End Try

        cVencimento = vlCert.GetExpirationDateString

        cPublicKey = vlCert.GetPublicKeyString


        Dim vlSerial = vlCert.GetSerialNumberString

        Dim vlRawCert = vlCert.GetRawCertDataString

        Dim vlCertInfo = vlCert.GetNameInfo(X509NameType.SimpleName, True)

        Dim vlCertificateName = vlCert.GetNameInfo(X509NameType.UrlName, True)

        Dim vlCertificateName2 = vlCert.GetName

        Dim vlSubject = vlCert.Subject

        ' If the subject holds a ':', the name is the text after "cn=" up to the colon: with CN
        ' first, "CN=NOME:123" gives start 4 and length 8-4=4, that is "NOME". Without a colon the
        ' simple name is used.
        cNome = If(InStr(vlSubject.ToLower, ":", CompareMethod.Binary) > 0, Mid(vlSubject, InStr(vlSubject.ToLower, "cn=", CompareMethod.Binary) + 3, InStr(vlSubject.ToLower, ":", CompareMethod.Binary) - 4), vlCert.GetNameInfo(X509NameType.SimpleName, False))

        ' Everything after the first ':' is kept; with no colon InStr returns 0 and the whole
        ' subject is taken.
        Dim vlMid = Mid(vlSubject, InStr(vlSubject.ToLower, ":", CompareMethod.Binary) + 1, 9999)

        ' The tax ID is the text between the ":" and the next comma, or the end of the subject.
        Dim varCpfCnpj = If(InStr(vlMid, ",", CompareMethod.Binary) > 0, Mid(vlMid, 1, InStr(vlMid, ",", CompareMethod.Binary) - 1), vlMid)

        ' A valid 14-digit value is stored as CNPJ. Any other valid value is taken as a CPF, and
        ' the text after "ou=" up to the next comma is then checked as a possible CNPJ.
        If Confere_CPF_CNPJ(varCpfCnpj) Then
            If Len(Somente_Numero(varCpfCnpj, "")) = 14 Then
                cCNPJ = Format_CPFCNPJ(varCpfCnpj, False)
            Else
                cCPF = Format_CPFCNPJ(varCpfCnpj, False)

                vlMid = Mid(vlMid, InStr(vlMid.ToLower, "ou=", CompareMethod.Binary) + 3, 9999)
                varCpfCnpj = Mid(vlMid, 1, InStr(vlMid, ",", CompareMethod.Binary) - 1)
                If Confere_CPF_CNPJ(varCpfCnpj) Then
                    If Len(Somente_Numero(varCpfCnpj, "")) = 14 Then cCNPJ = Format_CPFCNPJ(varCpfCnpj, False)
                End If

            End If
        End If
        vCertificado = vlCert

        Return True
    End Function
    Public Function Enviar_MeuXMLcom(ByVal varArquivoNome As String, varArquivo64 As String, ByVal CertSenha As String, ByVal varTokenID As String, ByVal varTokenCSC As String) As Boolean
        Dim vConsomeWSAPI As New cConsomeWSAPI
        vConsomeWSAPI.URLWSDL = "https://api.servico.example/Certificado/CertificadoAdd"
        vConsomeWSAPI.AddJSon("ArquivoNome", varArquivoNome)
        vConsomeWSAPI.AddJSon("ArquivoPFX64", varArquivo64)
        vConsomeWSAPI.AddJSon("ArquivoSenha", CertSenha)
        vConsomeWSAPI.AddJSon("TokenID", varTokenID)
        vConsomeWSAPI.AddJSon("TokenCSC", varTokenCSC)
        vConsomeWSAPI.AddJSon("Senha", "SENHA_DO_SERVICO")
        vConsomeWSAPI.ConteudoBody = vConsomeWSAPI.GetJSonStr
        ' Reset before the request so that a null reply leaves an empty response rather than the
        ' previous one.
        vRespCtl = New cRespCtl("", "")
        Dim vRetAPI As String = vConsomeWSAPI.SendRequestPOST("application/json", 10000)
        If IsNothing(vRetAPI) = False Then
            Dim vRetorno = New cJSon(vRetAPI)
            vRespCtl.Response(vRetorno.GetJSonValue("responseCode"), vRetorno.GetJSonValue("responseText"), Nothing)
            ' Only a responseCode of exactly "200" counts as success; any other code, or no reply
            ' at all, returns False.
            If vRetorno.GetJSonValue("responseCode") = "200" Then Return True
        End If
        Return False
    End Function

End Class
