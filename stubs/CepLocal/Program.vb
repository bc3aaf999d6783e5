' Stand-in for the CEP look-up web service (the ConsultaCEPxml operation of wspnacbr.asmx that
' fClientesCad and fEmpresaCad call through cWSPN.GetWS("CEP")), written for this project.
' It listens on 127.0.0.1 (port 8095 by default; WSPN.ini beside the program points [CEP] WS at it)
' and answers ConsultaCEPxml with the address kept for that CEP in ceps.txt beside it
' (CEP;Logradouro;Bairro;Municipio;UF). An unknown CEP gets empty fields, as the service does.
' Usage: mono CepLocal.exe [port]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program
    Private ReadOnly nsSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly nsTempuri As XNamespace = "http://tempuri.org/"
    Private ReadOnly vCeps As New Dictionary(Of String, String())

    Sub Main(args As String())
        Dim vArquivo As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ceps.txt")
        For Each vLinha As String In File.ReadAllLines(vArquivo, Encoding.UTF8)
            If vLinha.Trim = "" OrElse vLinha.StartsWith("#") Then Continue For
            Dim vCampos As String() = vLinha.Split(";"c)
            If vCampos.Length >= 5 Then vCeps(SoDigitos(vCampos(0))) = vCampos
        Next
        Dim vListener As New TcpListener(IPAddress.Loopback, If(args.Length > 0, CInt(args(0)), 8095))
        vListener.Start()
        Console.WriteLine("CepLocal ouvindo em " & vListener.LocalEndpoint.ToString)
        Do
            Dim vCliente As TcpClient = vListener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() Conversa(vCliente))
        Loop
    End Sub

    Private Function SoDigitos(vTexto As String) As String
        Return New String(vTexto.Where(Function(c) Char.IsDigit(c)).ToArray)
    End Function

    Private Sub Conversa(vCliente As TcpClient)
        Try
            Using vCliente
                Dim vStream As NetworkStream = vCliente.GetStream()
                vStream.ReadTimeout = 30000
                Dim vCabecalho As New MemoryStream
                Dim vUltimos As String = ""
                Do
                    Dim b As Integer = vStream.ReadByte()
                    If b < 0 Then Exit Sub
                    vCabecalho.WriteByte(CByte(b))
                    vUltimos &= ChrW(b)
                    If vUltimos.Length > 4 Then vUltimos = vUltimos.Substring(vUltimos.Length - 4)
                Loop Until vUltimos = vbCrLf & vbCrLf
                Dim vLinhas As String() = Encoding.ASCII.GetString(vCabecalho.ToArray()).Split({vbCrLf}, StringSplitOptions.None)
                Dim vTamanho As Integer = 0
                For Each vLinha As String In vLinhas
                    If vLinha.ToLower.StartsWith("content-length:") Then vTamanho = CInt(vLinha.Substring(15).Trim)
                Next
                Dim vCorpo(Math.Max(vTamanho, 1) - 1) As Byte
                Dim vLidos As Integer = 0
                Do While vLidos < vTamanho
                    Dim n As Integer = vStream.Read(vCorpo, vLidos, vTamanho - vLidos)
                    If n <= 0 Then Exit Do
                    vLidos += n
                Loop

                Dim vStatus As String = "200 OK"
                Dim vResposta As String
                If vLinhas(0).ToUpper.StartsWith("POST") Then
                    Try
                        vResposta = Soap(Encoding.UTF8.GetString(vCorpo, 0, vLidos))
                    Catch ex As Exception
                        vStatus = "500 Internal Server Error"
                        vResposta = New XDocument(New XElement(nsSoap + "Envelope", New XElement(nsSoap + "Body",
                            New XElement(nsSoap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))))).ToString
                    End Try
                Else
                    ' Any request that is not a POST gets this empty definitions element, whatever
                    ' its path or query. An ASP.NET .asmx service instead shows a help page for a
                    ' plain GET and the full service description for ?wsdl.
                    vResposta = "<?xml version=""1.0"" encoding=""utf-8""?><definitions xmlns=""http://schemas.xmlsoap.org/wsdl/"" name=""wspnacbr""/>"
                End If
                Dim vBytes As Byte() = Encoding.UTF8.GetBytes(vResposta)
                Dim vHead As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & vStatus & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf &
                                                            "Content-Length: " & vBytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                vStream.Write(vHead, 0, vHead.Length)
                vStream.Write(vBytes, 0, vBytes.Length)
                vStream.Flush()
            End Using
        Catch ex As Exception
            Console.WriteLine("Erro na conexão: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ConsultaCEPxml(varCEP) answers ConsultaCEPxmlResponse/ConsultaCEPxmlResult with CEP,
    ''' Logradouro, Bairro, Municipio and UF.
    ''' </summary>
    Private Function Soap(vTexto As String) As String
        ' The operation is taken from the first element inside the body, and the request path and
        ' any SOAPAction header are ignored. An ASP.NET .asmx service dispatches on SOAPAction by
        ' default.
        Dim vBody As XElement = XDocument.Parse(vTexto).Root.Elements().First(Function(x) x.Name.LocalName = "Body")
        Dim vOperacao As XElement = vBody.Elements().First()
        If vOperacao.Name.LocalName <> "ConsultaCEPxml" Then Throw New InvalidOperationException("Operação desconhecida: " & vOperacao.Name.LocalName)
        Dim vCEP As String = SoDigitos(vOperacao.Elements().First(Function(x) x.Name.LocalName = "varCEP").Value)
        Dim vCampos As String() = Nothing
        If Not vCeps.TryGetValue(vCEP, vCampos) Then vCampos = {vCEP, "", "", "", ""}
        Dim vResultado As New XElement(nsTempuri + "ConsultaCEPxmlResult",
            New XElement(nsTempuri + "CEP", vCEP),
            New XElement(nsTempuri + "Logradouro", vCampos(1)),
            New XElement(nsTempuri + "Bairro", vCampos(2)),
            New XElement(nsTempuri + "Municipio", vCampos(3)),
            New XElement(nsTempuri + "UF", vCampos(4)))
        Dim vEnvelope As New XElement(nsSoap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", nsSoap.NamespaceName),
            New XElement(nsSoap + "Body", New XElement(nsTempuri + "ConsultaCEPxmlResponse", vResultado)))
        Return "<?xml version=""1.0"" encoding=""utf-8""?>" & vEnvelope.ToString(SaveOptions.DisableFormatting)
    End Function
End Module
