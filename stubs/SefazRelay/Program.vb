' Stand-in for the SEFAZ relay (the wspnacbr.asmx SOAP services on ws1..ws4.example that
' Conector calls), written for this project. It listens on 127.0.0.1 (ports 80 and 81 by default,
' as the code's URLs ask; the hosts file points the names at this machine) and answers the
' actions the code sends: OnLine, EnviaDocXMLPNACBr (send), ConsultaNFe_Chave (consult),
' CancelaNFe_Chave (cancel) and DFe_XML (fetch). A sent NF-e/NFC-e is authorised when it is
' well formed, its access key matches its own fields and check digit, and its totals add up; it
' then gets a protocol of this relay and comes back as the authorised nfeProc XML. What it
' authorised and cancelled is kept in a folder (SEFAZRELAY_DADOS, default <temp>/SefazRelay-<pid>).
' Usage: mono SefazRelay.exe [port,port...]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports System.Globalization

''' <summary>
''' Answers SOAP posts to the relay operations on loopback listeners. Each connection carries one
''' HTTP request. A POST body is handled under a single lock, routed by its first body element to
''' the send, consult, cancel or fetch code, and the answer is wrapped in
''' &lt;Operation&gt;Response/&lt;Operation&gt;Result. All state lives in the data folder:
''' &lt;key&gt;.xml holds an authorised nfeProc, &lt;key&gt;.canc holds a cancellation's protocol,
''' and protocol.txt holds the last protocol number. Because one lock covers every POST, the counter
''' and the duplicate check see each request's writes in turn.
''' </summary>
Module Program
    Private ReadOnly nsNFe As XNamespace = "http://www.portalfiscal.inf.br/nfe"
    Private ReadOnly nsSoap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly nsTempuri As XNamespace = "http://tempuri.org/"
    Private ReadOnly vTrava As New Object
    Private vPastaDados As String

    Sub Main(args As String())
        vPastaDados = Environment.GetEnvironmentVariable("SEFAZRELAY_DADOS")
        If String.IsNullOrEmpty(vPastaDados) Then vPastaDados = Path.Combine(Path.GetTempPath(), "SefazRelay-" & System.Diagnostics.Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(vPastaDados)
        Dim vPortas As String = If(args.Length > 0, args(0), "80,81")
        Dim vOuvindo As Integer = 0
        For Each vPorta As String In vPortas.Split(","c)
            Try
                Dim vListener As New TcpListener(IPAddress.Loopback, CInt(vPorta))
                vListener.Start()
                Dim vThread As New Thread(Sub() Atende(vListener)) With {.IsBackground = True}
                vThread.Start()
                vOuvindo += 1
                Console.WriteLine("SefazRelay ouvindo em 127.0.0.1:" & vPorta)
            Catch ex As Exception
                Console.WriteLine("Porta " & vPorta & " indisponível: " & ex.Message)
            End Try
        Next
        If vOuvindo = 0 Then Environment.Exit(1)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Private Sub Atende(vListener As TcpListener)
        Do
            Dim vCliente As TcpClient = vListener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(Sub() Conversa(vCliente))
        Loop
    End Sub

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
                    vUltimos = (vUltimos & ChrW(b))
                    If vUltimos.Length > 4 Then vUltimos = vUltimos.Substring(vUltimos.Length - 4)
                Loop Until vUltimos = vbCrLf & vbCrLf
                Dim vLinhas As String() = Encoding.ASCII.GetString(vCabecalho.ToArray()).Split({vbCrLf}, StringSplitOptions.None)
                Dim vMetodo As String = vLinhas(0).Split(" "c)(0).ToUpper
                Dim vTamanho As Integer = 0
                For Each vLinha As String In vLinhas
                    If vLinha.ToLower.StartsWith("content-length:") Then vTamanho = CInt(vLinha.Substring(15).Trim)
                Next
                Dim vCorpo(vTamanho - 1) As Byte
                Dim vLidos As Integer = 0
                Do While vLidos < vTamanho
                    Dim n As Integer = vStream.Read(vCorpo, vLidos, vTamanho - vLidos)
                    If n <= 0 Then Exit Do
                    vLidos += n
                Loop

                Dim vStatus As String = "200 OK"
                Dim vResposta As String
                If vMetodo = "POST" Then
                    Try
                        SyncLock vTrava
                            vResposta = Soap(Encoding.UTF8.GetString(vCorpo, 0, vLidos))
                        End SyncLock
                    Catch ex As Exception
                        vStatus = "500 Internal Server Error"
                        vResposta = New XDocument(New XElement(nsSoap + "Envelope", New XElement(nsSoap + "Body",
                            New XElement(nsSoap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message))))).ToString
                    End Try
                Else
                    ' Any request that is not a POST, with or without ?wsdl, gets only an empty
                    ' definitions element here. An .asmx service instead answers with a WSDL that
                    ' lists its operations.
                    vResposta = "<?xml version=""1.0"" encoding=""utf-8""?><definitions xmlns=""http://schemas.xmlsoap.org/wsdl/"" name=""wspnacbr""/>"
                End If
                Dim vBytes As Byte() = Encoding.UTF8.GetBytes(vResposta)
                Dim vHead As String = "HTTP/1.1 " & vStatus & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf &
                                      "Content-Length: " & vBytes.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
                Dim vHeadBytes As Byte() = Encoding.ASCII.GetBytes(vHead)
                vStream.Write(vHeadBytes, 0, vHeadBytes.Length)
                vStream.Write(vBytes, 0, vBytes.Length)
                vStream.Flush()
            End Using
        Catch ex As Exception
            Console.WriteLine("Erro na conexão: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The operation is the first element of the SOAP body; its answer goes in
    ''' &lt;Operation&gt;Response/&lt;Operation&gt;Result.
    ''' </summary>
    Private Function Soap(vTexto As String) As String
        Dim vEnvelope As XDocument = XDocument.Parse(vTexto)
        Dim vBody As XElement = vEnvelope.Root.Elements().First(Function(x) x.Name.LocalName = "Body")
        Dim vOperacao As XElement = vBody.Elements().First()
        Dim vNome As String = vOperacao.Name.LocalName
        Dim vResultado As Object()
        Select Case vNome
            Case "OnLine" : vResultado = {"True"}
            Case "EnviaDocXMLPNACBr" : vResultado = Envia(vOperacao)
            Case "ConsultaNFe_Chave" : vResultado = Consulta(Parametro(vOperacao, "varChave"))
            Case "CancelaNFe_Chave" : vResultado = Cancela(Parametro(vOperacao, "varChave"))
            Case "DFe_XML" : vResultado = Busca(Parametro(vOperacao, "varChave"))
            Case Else : Throw New InvalidOperationException("Operação desconhecida: " & vNome)
        End Select
        Console.WriteLine(Date.Now.ToString("HH:mm:ss") & " " & vNome)
        Dim vResp As New XDocument(New XDeclaration("1.0", "utf-8", Nothing),
            New XElement(nsSoap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", nsSoap.NamespaceName),
                New XElement(nsSoap + "Body", New XElement(nsTempuri + (vNome & "Response"), New XElement(nsTempuri + (vNome & "Result"), vResultado)))))
        Return vResp.Declaration.ToString & vResp.ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function Parametro(vOperacao As XElement, vNome As String) As String
        Dim vEl As XElement = vOperacao.Elements().FirstOrDefault(Function(x) x.Name.LocalName = vNome)
        Return If(IsNothing(vEl), "", vEl.Value.Trim)
    End Function

    Private Function Item(vNome As String, vValor As Object) As XElement
        Return New XElement(nsTempuri + vNome, vValor)
    End Function

#Region "Envio"
    Private Function Envia(vOperacao As XElement) As Object()
        Dim vNFe As XElement = vOperacao.Descendants().FirstOrDefault(Function(x) x.Name = nsNFe + "NFe")
        Dim vChave As String = ""
        ' Only the fields checked in Confere decide acceptance here. No XML signature is verified
        ' and no schema validation is done, whereas SEFAZ rejects an NF-e whose signature or
        ' schema fails.
        Dim vErro As String() = Confere(vNFe, vChave)
        If Not IsNothing(vErro) Then Return RespostaLote(vErro(0), vErro(1), Nothing)

        ' Same issuer, model, series and number already authorised: duplicate, with the key on file.
        Dim vMesmoNumero As String = Autorizadas().FirstOrDefault(Function(k) k.Substring(6, 28) = vChave.Substring(6, 28))
        If Not IsNothing(vMesmoNumero) Then
            Return RespostaLote("204", "Rejeição: Duplicidade de NF-e" & If(vMesmoNumero = vChave, "", ", com diferença na Chave de Acesso") &
                                " [chNFe:" & vMesmoNumero & "][nRec:" & vChave.Substring(0, 2) & "0000000000000]", Nothing)
        End If

        Dim vProtocolo As String = ProximoProtocolo(vChave.Substring(0, 2))
        Dim vProc As String = NfeProc(vNFe, vChave, vProtocolo)
        File.WriteAllText(Path.Combine(vPastaDados, vChave & ".xml"), vProc, New UTF8Encoding(False))
        Return RespostaLote("100", "Autorizado o uso da NF-e", Convert.ToBase64String(New UTF8Encoding(False).GetBytes(vProc)), vProtocolo)
    End Function

    Private Function RespostaLote(vCStat As String, vMotivo As String, vXMLBase64 As String, Optional vProtocolo As String = "") As Object()
        Dim vLista As New List(Of Object) From {
            Item("Codigo", "104"), Item("Descricao", "Lote processado"),
            Item("Documento", New XCData(vCStat & " - " & vMotivo & If(vProtocolo = "", "", " - Protocolo " & vProtocolo))),
            Item("SitCodigo", vCStat), Item("SitDescricao", vMotivo)}
        If Not IsNothing(vXMLBase64) Then vLista.Add(Item("DocXMLBase64", vXMLBase64))
        Return vLista.ToArray
    End Function

    ''' <summary>
    ''' Nothing when the document is well formed, its key matches its fields and check digit and its
    ''' totals add up; otherwise {cStat, xMotivo} of the rejection.
    ''' </summary>
    Private Function Confere(vNFe As XElement, ByRef vChave As String) As String()
        If IsNothing(vNFe) Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (sem o grupo NFe)"}
        Dim vInf As XElement = vNFe.Element(nsNFe + "infNFe")
        If IsNothing(vInf) OrElse IsNothing(vInf.Attribute("Id")) Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (sem infNFe/Id)"}
        Dim vIde As XElement = vInf.Element(nsNFe + "ide")
        Dim vEmit As XElement = vInf.Element(nsNFe + "emit")
        Dim vTotal As XElement = vInf.Element(nsNFe + "total")
        If IsNothing(vIde) Or IsNothing(vEmit) Or IsNothing(vTotal) Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (ide, emit ou total)"}
        For Each vCampo As String In {"cUF", "cNF", "natOp", "mod", "serie", "nNF", "dhEmi", "tpNF", "tpEmis", "cDV", "tpAmb", "finNFe"}
            If Texto(vIde, vCampo) = "" Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (ide/" & vCampo & ")"}
        Next
        Dim vModelo As String = Texto(vIde, "mod")
        If vModelo <> "55" And vModelo <> "65" Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (modelo " & vModelo & ")"}
        Dim vDets As List(Of XElement) = vInf.Elements(nsNFe + "det").ToList
        If vDets.Count = 0 Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (sem itens)"}
        If vModelo = "55" AndAlso IsNothing(vInf.Element(nsNFe + "dest")) Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (NF-e sem destinatário)"}
        Dim vDocEmit As String = Texto(vEmit, "CNPJ")
        If vDocEmit = "" Then vDocEmit = Texto(vEmit, "CPF").PadLeft(14, "0"c)
        If Texto(vEmit, "xNome") = "" Or vDocEmit.Length <> 14 Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (emitente)"}

        ' Key: cUF, yyMM of dhEmi, CNPJ, model, series(3), number(9), tpEmis, cNF, check digit.
        vChave = New String(vInf.Attribute("Id").Value.Where(Function(c) Char.IsDigit(c)).ToArray)
        Dim vEmissao As DateTimeOffset
        If Not DateTimeOffset.TryParse(Texto(vIde, "dhEmi"), CultureInfo.InvariantCulture, DateTimeStyles.None, vEmissao) Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (dhEmi)"}
        Dim vMontada As String = Texto(vIde, "cUF").PadLeft(2, "0"c) & vEmissao.ToString("yyMM") & vDocEmit & vModelo &
            Texto(vIde, "serie").PadLeft(3, "0"c) & Texto(vIde, "nNF").PadLeft(9, "0"c) & Texto(vIde, "tpEmis") & Texto(vIde, "cNF").PadLeft(8, "0"c)
        If vChave.Length <> 44 OrElse vMontada <> vChave.Substring(0, 43) Then Return {"502", "Rejeição: Erro na Chave de Acesso - Campo Id não corresponde à concatenação dos campos correspondentes"}
        If DigitoChave(vMontada) <> vChave.Substring(43) Or Texto(vIde, "cDV") <> vChave.Substring(43) Then Return {"253", "Rejeição: Digito Verificador da chave de acesso composta inválida"}

        Dim vSomaProd As Decimal = 0
        For Each vDet As XElement In vDets
            vSomaProd += Valor(vDet.Element(nsNFe + "prod"), "vProd")
        Next
        Dim vTot As XElement = vTotal.Element(nsNFe + "ICMSTot")
        If IsNothing(vTot) Then Return {"225", "Rejeição: Falha no Schema XML da NF-e (ICMSTot)"}
        If Math.Abs(vSomaProd - Valor(vTot, "vProd")) > 0.01D Then Return {"564", "Rejeição: Total do Produto / Serviço difere do somatório dos itens"}
        Dim vNF As Decimal = Valor(vTot, "vProd") - Valor(vTot, "vDesc") - Valor(vTot, "vICMSDeson") + Valor(vTot, "vST") + Valor(vTot, "vFCPST") +
            Valor(vTot, "vFrete") + Valor(vTot, "vSeg") + Valor(vTot, "vOutro") + Valor(vTot, "vII") + Valor(vTot, "vIPI") + Valor(vTot, "vIPIDevol")
        If Math.Abs(vNF - Valor(vTot, "vNF")) > 0.01D Then Return {"610", "Rejeição: Total da NF difere do somatório dos Valores compõe o valor Total da NF"}
        Return Nothing
    End Function

    Private Function Texto(vPai As XElement, vNome As String) As String
        If IsNothing(vPai) Then Return ""
        Dim vEl As XElement = vPai.Element(nsNFe + vNome)
        Return If(IsNothing(vEl), "", vEl.Value.Trim)
    End Function

    Private Function Valor(vPai As XElement, vNome As String) As Decimal
        Dim vResultado As Decimal = 0
        Decimal.TryParse(Texto(vPai, vNome), NumberStyles.Number, CultureInfo.InvariantCulture, vResultado)
        Return vResultado
    End Function

    ''' <summary>
    ''' Mod-11 over the 43 digits with weights 2..9 from the right; 10 and 11 give 0.
    ''' </summary>
    Private Function DigitoChave(vChave43 As String) As String
        Dim vSoma As Integer = 0, vPeso As Integer = 2
        For i As Integer = vChave43.Length - 1 To 0 Step -1
            vSoma += (AscW(vChave43(i)) - 48) * vPeso
            vPeso = If(vPeso = 9, 2, vPeso + 1)
        Next
        Dim vDigito As Integer = 11 - (vSoma Mod 11)
        If vDigito >= 10 Then vDigito = 0
        Return vDigito.ToString
    End Function

    Private Function ProximoProtocolo(vUF As String) As String
        Dim vArquivo As String = Path.Combine(vPastaDados, "protocolo.txt")
        Dim vNumero As Long = 0
        If File.Exists(vArquivo) Then Long.TryParse(File.ReadAllText(vArquivo).Trim, vNumero)
        vNumero += 1
        File.WriteAllText(vArquivo, vNumero.ToString)
        Return vUF & "1" & Date.Now.ToString("yy") & vNumero.ToString("000000000") & "0"
    End Function

    ''' <summary>
    ''' The authorised document as SEFAZ files it: nfeProc with the NFe (its own xmlns, as a signed
    ''' NFe carries it) and protNFe/infProt (tpAmb, verAplic, chNFe, dhRecbto, nProt, digVal...).
    ''' </summary>
    Private Function NfeProc(vNFe As XElement, vChave As String, vProtocolo As String) As String
        Dim vNFeTexto As String = New XElement(vNFe).ToString(SaveOptions.DisableFormatting)
        Dim vDigest As String
        ' In SEFAZ's protNFe, digVal repeats the DigestValue of the NFe's own signature. Here it
        ' is a SHA-1 of the NFe as serialised above, so it need not match any signature the
        ' document carries.
        Using vSHA As System.Security.Cryptography.SHA1 = System.Security.Cryptography.SHA1.Create()
            vDigest = Convert.ToBase64String(vSHA.ComputeHash(Encoding.UTF8.GetBytes(vNFeTexto)))
        End Using
        Dim vTpAmb As String = Texto(vNFe.Element(nsNFe + "infNFe").Element(nsNFe + "ide"), "tpAmb")
        Dim vProt As New XElement(nsNFe + "protNFe", New XAttribute("versao", "4.00"),
            New XElement(nsNFe + "infProt",
                New XElement(nsNFe + "tpAmb", vTpAmb), New XElement(nsNFe + "verAplic", "SefazRelay"),
                New XElement(nsNFe + "chNFe", vChave), New XElement(nsNFe + "dhRecbto", DateTimeOffset.Now.ToString("yyyy-MM-ddTHH:mm:sszzz", CultureInfo.InvariantCulture)),
                New XElement(nsNFe + "nProt", vProtocolo), New XElement(nsNFe + "digVal", vDigest),
                New XElement(nsNFe + "cStat", "100"), New XElement(nsNFe + "xMotivo", "Autorizado o uso da NF-e")))
        Return "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""" & nsNFe.NamespaceName & """ versao=""4.00"">" &
            vNFeTexto & vProt.ToString(SaveOptions.DisableFormatting) & "</nfeProc>"
    End Function
#End Region

#Region "Consulta, cancelamento e busca"
    Private Function Autorizadas() As List(Of String)
        Return Directory.GetFiles(vPastaDados, "*.xml").Select(Function(f) Path.GetFileNameWithoutExtension(f)).Where(Function(k) k.Length = 44).ToList
    End Function

    Private Function Cancelada(vChave As String) As Boolean
        Return File.Exists(Path.Combine(vPastaDados, vChave & ".canc"))
    End Function

    Private Function ChaveValida(vChave As String) As Boolean
        Return vChave.Length = 44 AndAlso vChave.All(Function(c) Char.IsDigit(c)) AndAlso DigitoChave(vChave.Substring(0, 43)) = vChave.Substring(43)
    End Function

    Private Function Consulta(vChave As String) As Object()
        If Not ChaveValida(vChave) Then Return {Item("cStat", "236"), Item("xMotivo", "Rejeição: Chave de Acesso inválida")}
        If Not Autorizadas().Contains(vChave) Then Return {Item("cStat", "217"), Item("xMotivo", "Rejeição: NF-e não consta na base de dados da SEFAZ"), Item("chNFe", vChave)}
        If Cancelada(vChave) Then Return {Item("cStat", "101"), Item("xMotivo", "Cancelamento de NF-e homologado"), Item("chNFe", vChave)}
        Return {Item("cStat", "100"), Item("xMotivo", "Autorizado o uso da NF-e"), Item("chNFe", vChave)}
    End Function

    Private Function Cancela(vChave As String) As Object()
        If Not ChaveValida(vChave) Then Return RespostaEvento("236", "Rejeição: Chave de Acesso inválida")
        If Not Autorizadas().Contains(vChave) Then Return RespostaEvento("217", "Rejeição: NF-e não consta na base de dados da SEFAZ")
        If Cancelada(vChave) Then Return RespostaEvento("573", "Rejeição: Duplicidade de Evento")
        File.WriteAllText(Path.Combine(vPastaDados, vChave & ".canc"), ProximoProtocolo(vChave.Substring(0, 2)))
        Return RespostaEvento("135", "Evento registrado e vinculado a NF-e")
    End Function

    Private Function RespostaEvento(vCStat As String, vMotivo As String) As Object()
        Return {Item("Codigo", vCStat), Item("Documento", New XCData(vCStat & " - " & vMotivo)), Item("SitCodigo", vCStat), Item("SitDescricao", vMotivo)}
    End Function

    ''' <summary>
    ''' The filed nfeProc as text (CDATA), beside the key; an unknown key gets a message without it.
    ''' </summary>
    Private Function Busca(vChave As String) As Object()
        If Not ChaveValida(vChave) OrElse Not Autorizadas().Contains(vChave) Then Return {Item("Mensagem", "Documento não localizado")}
        Dim vTexto As String = File.ReadAllText(Path.Combine(vPastaDados, vChave & ".xml"), Encoding.UTF8)
        vTexto = vTexto.Substring(vTexto.IndexOf("<nfeProc", StringComparison.Ordinal))
        Return {Item("Chave", vChave), Item("Documento", New XCData(vTexto))}
    End Function
#End Region

End Module
