Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

''' <summary>
''' Chamadas HTTP aos serviços web: REST (GET/POST com o corpo em ConteudoBody) e SOAP (ExecutaWSe).
''' </summary>
Public Module mWebRequest

    ''' <summary>
    ''' Consome um serviço em URLWSDL. SendRequestGET/SendRequestPOST devolvem o texto da resposta,
    ''' ou Nothing quando a chamada falha (sem rede, tempo esgotado, erro HTTP sem corpo).
    ''' ExecutaWSe envia ConteudoBody num envelope SOAP e deixa em SoapRetXML o elemento de
    ''' resultado da operação, sem namespaces (ex.: &lt;OnLineResult&gt;True&lt;/OnLineResult&gt;).
    ''' </summary>
    Public Class cConsomeWSAPI

        ''' <summary>
        ''' Used as written by SendRequestGET and SendRequestPOST. ExecutaWSe drops everything from
        ''' "?wsdl" (any case) onward before posting.
        ''' </summary>
        Public URLWSDL As String = ""
        Public ConteudoBody As String = ""
        ''' <summary>
        ''' Cleared at the start of every ExecutaWSe and again on failure, so it holds a document
        ''' only after a call that returned True.
        ''' </summary>
        Public SoapRetXML As XmlDocument = Nothing
        ''' <summary>
        ''' Assigned only when a call fails or a SOAP fault arrives, and never cleared here, so
        ''' after a success it may still hold text from an earlier failure.
        ''' </summary>
        Public vMensagemErro As String = ""

        ''' <summary>
        ''' Gathers key/value pairs through AddJSon. Its text is read only through GetJSonStr;
        ''' nothing here copies it into ConteudoBody.
        ''' </summary>
        Private vJSon As New cJSon

        Public Sub AddJSon(ByVal varChave As String, Optional ByVal varValor As Object = Nothing)
            vJSon.AddJSon(varChave, varValor)
        End Sub

        Public Function GetJSonStr() As String
            Return vJSon.GetJSonStr
        End Function

        Private Function CriaRequest(ByVal varURL As String, ByVal varMetodo As String, ByVal varTimeOut As Integer) As HttpWebRequest
            ' The Or adds TLS 1.2 to the protocols already enabled instead of replacing them. This
            ' setting applies to the whole process, not only to this request.
            ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or SecurityProtocolType.Tls12
            Dim vReq As HttpWebRequest = CType(WebRequest.Create(varURL), HttpWebRequest)
            vReq.Method = varMetodo
            ' Zero or a negative value keeps HttpWebRequest's default timeouts. A positive value,
            ' in milliseconds, limits both the wait for the response and each stream read or
            ' write.
            If varTimeOut > 0 Then
                vReq.Timeout = varTimeOut
                vReq.ReadWriteTimeout = varTimeOut
            End If
            Return vReq
        End Function

        Private Function Envia(ByVal vReq As HttpWebRequest, ByVal varCorpo As String) As String
            ' GET passes Nothing, so no body is written and no Content-Length is set.
            ' ContentLength counts UTF-8 bytes, not characters: "ção" is 3 characters but 5 bytes.
            If Not IsNothing(varCorpo) Then
                Dim vBytes As Byte() = Encoding.UTF8.GetBytes(varCorpo)
                vReq.ContentLength = vBytes.Length
                Using vStream As Stream = vReq.GetRequestStream()
                    vStream.Write(vBytes, 0, vBytes.Length)
                End Using
            End If
            Dim vResp As HttpWebResponse
            ' GetResponse throws on HTTP error statuses. The filter catches only errors that carry
            ' a response. Network failures and timeouts have none, so they propagate to the
            ' caller's Catch, which returns Nothing or False.
            Try
                vResp = CType(vReq.GetResponse(), HttpWebResponse)
            Catch ex As WebException When Not IsNothing(ex.Response)
                ' Um erro HTTP (400, 500) com corpo devolve o corpo; quem chama lê o responseCode.
                vResp = CType(ex.Response, HttpWebResponse)
            End Try
            ' Disposing the response and the reader frees the connection. The body is decoded as
            ' UTF-8 whatever charset the server declares.
            Using vResp
                Using vLeitor As New StreamReader(vResp.GetResponseStream(), Encoding.UTF8)
                    Return vLeitor.ReadToEnd()
                End Using
            End Using
        End Function

        ''' <summary>
        ''' An error status that has a body still returns that body. Nothing is returned only when
        ''' an exception reaches this method, and its message goes to vMensagemErro.
        ''' </summary>
        Public Function SendRequestGET(Optional ByVal varTimeOut As Integer = 10000) As String
            Try
                Return Envia(CriaRequest(URLWSDL, "GET", varTimeOut), Nothing)
            Catch ex As Exception
                vMensagemErro = ex.Message
                Return Nothing
            End Try
        End Function

        Public Function SendRequestPOST(Optional ByVal varContentType As String = "application/json", Optional ByVal varTimeOut As Integer = 10000) As String
            Try
                Dim vReq As HttpWebRequest = CriaRequest(URLWSDL, "POST", varTimeOut)
                vReq.ContentType = varContentType
                ' A Nothing ConteudoBody becomes "", so a POST always writes a body and sends a
                ' Content-Length, even when it is 0.
                Return Envia(vReq, If(ConteudoBody, ""))
            Catch ex As Exception
                vMensagemErro = ex.Message
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' Posta ConteudoBody (o elemento da operação, com o namespace do serviço) num envelope
        ''' SOAP 1.1 para URLWSDL. True quando o serviço respondeu com o resultado da operação.
        ''' </summary>
        Public Function ExecutaWSe(Optional ByVal varTimeOut As Integer = 10000) As Boolean
            ' Cleared before anything else, so a failure never leaves a previous call's result
            ' here.
            SoapRetXML = Nothing
            Try
                ' SOAPAction = namespace do serviço + nome da operação, lidos do elemento raiz.
                Dim vRaiz As Match = Regex.Match(If(ConteudoBody, ""), "^\s*<(?:[\w.\-]+:)?([\w.\-]+)[^>]*?\sxmlns\s*=\s*['""]([^'""]*)['""]")
                Dim vAcao As String = ""
                ' When there is no match, vAcao stays "" and the header is sent as two quotes.
                If vRaiz.Success Then
                    vAcao = vRaiz.Groups(2).Value
                    ' The slash is added only to a non-empty namespace that lacks one, so "urn:x"
                    ' and "urn:x/" both give "urn:x/OnLine".
                    If vAcao <> "" AndAlso Not vAcao.EndsWith("/") Then vAcao &= "/"
                    vAcao &= vRaiz.Groups(1).Value
                End If

                ' ConteudoBody is inserted verbatim without escaping, so it must already be
                ' well-formed XML.
                Dim vEnvelope As String = "<?xml version=""1.0"" encoding=""utf-8""?>" &
                    "<soap:Envelope xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/"">" &
                    "<soap:Body>" & ConteudoBody & "</soap:Body></soap:Envelope>"

                ' O endereço do serviço é o do WSDL sem o "?WSDL".
                Dim vURL As String = URLWSDL
                ' With vQ > 0, "svc.asmx?WSDL" becomes "svc.asmx". When the text is not found
                ' (-1), or is found at position 0, the URL is left whole.
                Dim vQ As Integer = vURL.IndexOf("?wsdl", StringComparison.OrdinalIgnoreCase)
                If vQ > 0 Then vURL = vURL.Substring(0, vQ)

                Dim vReq As HttpWebRequest = CriaRequest(vURL, "POST", varTimeOut)
                vReq.ContentType = "text/xml; charset=utf-8"
                ' The action is wrapped in double quotes, as SOAP 1.1 headers carry it.
                vReq.Headers.Add("SOAPAction", """" & vAcao & """")
                Dim vResposta As String = Envia(vReq, vEnvelope)

                ' Envia returns HTTP 500 bodies as well, which is how SOAP faults reach the Fault
                ' check below. A reply that is not XML throws here and ends in the Catch,
                ' returning False.
                Dim vRetDoc As XDocument = XDocument.Parse(vResposta)
                ' Elements are matched by local name, so the envelope may use any prefix.
                Dim vBody As XElement = vRetDoc.Root.Elements().FirstOrDefault(Function(x) x.Name.LocalName = "Body")
                If IsNothing(vBody) Then Return False
                Dim vOpResp As XElement = vBody.Elements().FirstOrDefault()
                ' The first child of Body is either the operation response or a Fault. A fault's
                ' concatenated text (code and message) becomes vMensagemErro.
                If IsNothing(vOpResp) OrElse vOpResp.Name.LocalName = "Fault" Then
                    If Not IsNothing(vOpResp) Then vMensagemErro = vOpResp.Value
                    Return False
                End If
                ' Usually the result element inside the response, e.g. OnLineResult inside
                ' OnLineResponse. An empty response element is used as the result itself.
                Dim vResultado As XElement = vOpResp.Elements().FirstOrDefault()
                If IsNothing(vResultado) Then vResultado = vOpResp

                Dim vLimpo As XElement = SemNamespace(vResultado)
                ' Um resultado que é um texto XML escapado vira elementos, para XML_SelectNode.
                If Not vLimpo.HasElements Then
                    Dim vTexto As String = vLimpo.Value.Trim
                    If vTexto.StartsWith("<") Then
                        Try
                            Dim vInterno As XDocument = XDocument.Parse(vTexto)
                            ' The escaped text is removed before the parsed tree is added, so
                            ' <R>&lt;a&gt;1&lt;/a&gt;</R> becomes <R><a>1</a></R>.
                            vLimpo.RemoveNodes()
                            vLimpo.Add(SemNamespace(vInterno.Root))
                        Catch exXml As XmlException
                        End Try
                    End If
                End If

                SoapRetXML = New XmlDocument
                ' DisableFormatting adds no indentation whitespace, so node text in SoapRetXML
                ' stays exactly as the service sent it.
                SoapRetXML.LoadXml(vLimpo.ToString(SaveOptions.DisableFormatting))
                Return True
            Catch ex As Exception
                vMensagemErro = ex.Message
                SoapRetXML = Nothing
                Return False
            End Try
        End Function

        ''' <summary>
        ''' Makes a deep copy with every element and attribute name cut to its local name and xmlns
        ''' declarations dropped, so queries on SoapRetXML need no namespace manager. Comments and
        ''' processing instructions are not copied. Attributes sharing a local name collapse into
        ''' one, and the last value wins.
        ''' </summary>
        Private Shared Function SemNamespace(ByVal varElemento As XElement) As XElement
            Dim vNovo As New XElement(varElemento.Name.LocalName)
            For Each vAtr As XAttribute In varElemento.Attributes()
                If vAtr.IsNamespaceDeclaration Then Continue For
                vNovo.SetAttributeValue(vAtr.Name.LocalName, vAtr.Value)
            Next
            For Each vNo As XNode In varElemento.Nodes()
                If TypeOf vNo Is XElement Then
                    vNovo.Add(SemNamespace(CType(vNo, XElement)))
                ElseIf TypeOf vNo Is XCData Then
                    vNovo.Add(New XCData(CType(vNo, XCData).Value))
                ElseIf TypeOf vNo Is XText Then
                    vNovo.Add(New XText(CType(vNo, XText).Value))
                End If
            Next
            Return vNovo
        End Function

    End Class

End Module
