' Sends fiscal documents held in a Conector to a remote SOAP reception service and stores what
' comes back. Each public entry point compacts the document XML, hashes the communication key
' together with that text, escapes the XML so it travels as text inside the envelope, builds the
' envelope with EscreveSoap and posts it with ExecutaWS. ExecutaWS writes result codes and
' messages back onto the Conector. When the situation code is 100 it decodes the returned document
' and saves it under the connector's file folder, sometimes with a PDF, and may send an e-mail.
' ChaveMigrateComunicacao is taken from the document's ChaveAcesso when empty and stays on the
' Conector for later calls.
Imports System.IO
Imports System.Net

Public Class wsMigrate
    ''' <summary>
    ''' Text containing both "NFSe" and "Consultar" is redirected to EnviaConsultaNFSe. Otherwise
    ''' this returns False when no key is found, when parsing throws or when ExecutaWS fails, and
    ''' True after any reply that ExecutaWS accepts.
    ''' </summary>
    Public Shared Function EnviaDFe(ByRef vConector As Conector) As Boolean
        ' Despite its name, this variable carries the whole serialized document through every
        ' escaping step below.
        Dim _NomeDaOperacao As String = vConector.Doc_PNxml.ToString()
        If _NomeDaOperacao.Contains("NFSe") And _NomeDaOperacao.Contains("Consultar") Then
            Return EnviaConsultaNFSe(vConector)
        End If
        Dim Soap As String = ""
        ' In VB a Nothing string compares equal to "", so an unset key also takes this branch. A
        ' Nothing lookup result then ends the send before anything is posted.
        If vConector.ChaveMigrateComunicacao = "" Then
            vConector.ChaveMigrateComunicacao = cXML.Get_InnerText(_NomeDaOperacao, "ChaveAcesso")
            If IsNothing(vConector.ChaveMigrateComunicacao) Then Return False
        End If
        Try
            ' Re-serializing without formatting removes indentation and line breaks, so the hash
            ' covers the compact form. A malformed document throws here, and the Catch returns
            ' False.
            _NomeDaOperacao = XElement.Parse(_NomeDaOperacao).ToString(SaveOptions.DisableFormatting)
            _NomeDaOperacao = _NomeDaOperacao.Replace("\", "&quot;")
            ' This runs before the hash, so the hashed text has "&gt;" turned back into ">";
            ' moving steps across the hash call changes the EmpCK value sent.
            _NomeDaOperacao = _NomeDaOperacao.Replace("&gt;", ">")
            ' The hash is taken here, on readable XML, not on the escaped text that goes into the
            ' envelope.
            Dim HashGerado = GeraHashMD5(vConector.ChaveMigrateComunicacao, _NomeDaOperacao)
            _NomeDaOperacao = _NomeDaOperacao.Replace("(?ism)(?<=>)[^a-z|0-9]*(?=<)", "")
            ' Escaping the brackets makes the document a text value of inv:Documento rather than
            ' child elements of the envelope; "<a>1</a>" becomes "&lt;a&gt;1&lt;/a&gt;".
            _NomeDaOperacao = _NomeDaOperacao.Replace("<", "&lt;")
            _NomeDaOperacao = _NomeDaOperacao.Replace(">", "&gt;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("\", "&quot;")
            ' Existing entities get a second level of escaping, so "&amp;" in the document travels
            ' as "&amp;amp;".
            _NomeDaOperacao = _NomeDaOperacao.Replace("&amp;", "&amp;amp;")
            ' Quote entities get the same second level, including any that the replacement two
            ' lines up produced.
            _NomeDaOperacao = _NomeDaOperacao.Replace("&quot;", "&amp;quot;")
            Dim vEmpPK = "EMP_PK_PLACEHOLDER"
            ' An empty parameters argument makes EscreveSoap leave out the inv:Parametros element.
            Soap = EscreveSoap(vEmpPK, HashGerado, _NomeDaOperacao, "")
            ' ExecutaWS fills the Conector's return fields itself, so this method only relays its
            ' Boolean.
            If Not ExecutaWS(vConector, Soap) Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Sends the Consulta node that cHTML.Get_HtmlNodebyTag returns for index 0, with fixed query
    ''' parameters: Situacao, XMLCompleto, PDFBase64 and Eventos set to S, and both link options set
    ''' to N.
    ''' </summary>
    Public Shared Function EnviaConsultaNFSe(ByRef vConector As Conector) As Boolean
        Dim _NomeDaOperacao As String = cHTML.Get_HtmlNodebyTag(vConector.Doc_PNxml.ToString(), "Consulta", 0)
        Dim Soap As String = ""

        Dim _Doc_PNParametros As String = "<ParametrosConsulta><Situacao>S</Situacao><XMLCompleto>S</XMLCompleto><XMLLink>N</XMLLink><PDFBase64>S</PDFBase64><PDFLink>N</PDFLink><Eventos>S</Eventos></ParametrosConsulta>"
        ' The unescaped parameters are stored on the Conector as an XDocument before the local
        ' copy is escaped for the envelope.
        vConector.Doc_PNParametros = cXML.Str2XDocument(_Doc_PNParametros)
        ' The parameters are escaped like the document but never hashed, so only the document
        ' affects EmpCK.
        _Doc_PNParametros = _Doc_PNParametros.Replace("(?ism)(?<=>)[^a-z|0-9]*(?=<)", "")
        _Doc_PNParametros = _Doc_PNParametros.Replace("<", "&lt;")
        _Doc_PNParametros = _Doc_PNParametros.Replace(">", "&gt;")
        _Doc_PNParametros = _Doc_PNParametros.Replace("\", "&quot;")
        _Doc_PNParametros = _Doc_PNParametros.Replace("&amp;", "&amp;amp;")
        _Doc_PNParametros = _Doc_PNParametros.Replace("&quot;", "&amp;quot;")

        ' When the Conector has no key, it is looked up in the extracted Consulta fragment, not in
        ' the full document.
        If vConector.ChaveMigrateComunicacao = "" Then
            vConector.ChaveMigrateComunicacao = cXML.Get_InnerText(_NomeDaOperacao, "ChaveAcesso")
            If IsNothing(vConector.ChaveMigrateComunicacao) Then Return False
        End If
        Try
            ' If the lookup gave no parseable fragment, parsing throws here and the method returns
            ' False.
            _NomeDaOperacao = XElement.Parse(_NomeDaOperacao).ToString(SaveOptions.DisableFormatting)
            _NomeDaOperacao = _NomeDaOperacao.Replace("\", "&quot;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("&gt;", ">")
            Dim HashGerado = GeraHashMD5(vConector.ChaveMigrateComunicacao, _NomeDaOperacao)
            _NomeDaOperacao = _NomeDaOperacao.Replace("(?ism)(?<=>)[^a-z|0-9]*(?=<)", "")
            _NomeDaOperacao = _NomeDaOperacao.Replace("<", "&lt;")
            _NomeDaOperacao = _NomeDaOperacao.Replace(">", "&gt;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("\", "&quot;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("&amp;", "&amp;amp;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("&quot;", "&amp;quot;")
            Dim vEmpPK = "EMP_PK_PLACEHOLDER"
            ' Both the escaped document and the escaped parameters go into the envelope.
            Soap = EscreveSoap(vEmpPK, HashGerado, _NomeDaOperacao, _Doc_PNParametros)
            If Not ExecutaWS(vConector, Soap) Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Builds a Consulta request from the CnpjEmissor and NumeroInicial values of the current
    ''' document, replaces Doc_PNxml with it and stores parameters (PDFBase64 set to N here, unlike
    ''' EnviaConsultaNFSe), then sends everything through EnviaConectorMigrate.
    ''' </summary>
    Public Shared Function SolicitaNFSeMigrXXXXate(ByRef vConector As Conector) As Boolean

        Dim _NomeDaOperacao As String = "NFSe"
        Dim _CnpjEmissor As String = cHTML.Get_InnerText(vConector.Doc_PNxml.ToString, "CnpjEmissor")
        Dim _NFSeNumeroInicial As String = cHTML.Get_InnerText(vConector.Doc_PNxml.ToString, "NumeroInicial")
        Dim _SolicitaNfseMigrupXtream As String = ""
        _SolicitaNfseMigrupXtream += "<Consulta>"
        _SolicitaNfseMigrupXtream += "<ModeloDocumento>" & _NomeDaOperacao & "</ModeloDocumento>"
        _SolicitaNfseMigrupXtream += "<Versao>1.0</Versao>"
        _SolicitaNfseMigrupXtream += "<tpAmb>1</tpAmb>"
        _SolicitaNfseMigrupXtream += "<CnpjEmpresa>" & _CnpjEmissor & "</CnpjEmpresa>"
        _SolicitaNfseMigrupXtream += "<CnpjEmissor>" & _CnpjEmissor & "</CnpjEmissor>"
        ' The request's ChaveAcesso element holds the NumeroInicial value.
        _SolicitaNfseMigrupXtream += "<ChaveAcesso>" & _NFSeNumeroInicial & "</ChaveAcesso>"
        _SolicitaNfseMigrupXtream += "<EmitidoRecebido>E</EmitidoRecebido>"

        _SolicitaNfseMigrupXtream += "</Consulta>"
        ' The key must be read from the original document before the next line overwrites
        ' Doc_PNxml. This assignment also replaces any key already set. If it yields Nothing or
        ' "", EnviaConectorMigrate falls back to the new request's ChaveAcesso, which is the
        ' NumeroInicial value.
        vConector.ChaveMigrateComunicacao = cXML.Get_InnerText(vConector.Doc_PNxml.ToString, "ChaveAcesso")
        vConector.Doc_PNxml = cXML.Str2XDocument(_SolicitaNfseMigrupXtream)

        Dim _Doc_PNParametros As String = "<ParametrosConsulta><Situacao>S</Situacao><XMLCompleto>S</XMLCompleto><XMLLink>N</XMLLink><PDFBase64>N</PDFBase64><PDFLink>N</PDFLink><Eventos>S</Eventos></ParametrosConsulta>"
        vConector.Doc_PNParametros = cXML.Str2XDocument(_Doc_PNParametros)
        Return EnviaConectorMigrate(vConector)

    End Function

    Private Function FormataXMLMigraXXXXte(ByRef Doc_PNxmlString As String, ByRef Doc_Parametros As String) As Boolean
        Try
            Doc_PNxmlString = Doc_PNxmlString.Replace("(?ism)(?<=>)[^a-z|0-9]*(?=<)", "")
            Doc_Parametros = Doc_Parametros.Replace("(?ism)(?<=>)[^a-z|0-9]*(?=<)", "")
            Doc_PNxmlString = Doc_PNxmlString.Replace("<", "&lt;")
            Doc_PNxmlString = Doc_PNxmlString.Replace(">", "&gt;")
            Doc_PNxmlString = Doc_PNxmlString.Replace("\", "&quot;")
            Doc_Parametros = Doc_Parametros.Replace("<", "&lt;")
            Doc_Parametros = Doc_Parametros.Replace(">", "&gt;")
            Doc_Parametros = Doc_Parametros.Replace("\", "&quot;")
            Doc_PNxmlString = Doc_PNxmlString.Replace("&amp;", "&amp;amp;")
            Doc_PNxmlString = Doc_PNxmlString.Replace("&quot;", "&amp;quot;")
            Doc_Parametros = Doc_Parametros.Replace("&amp;", "&amp;amp;")
            Doc_Parametros = Doc_Parametros.Replace("&quot;", "&amp;quot;")
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Wraps the already escaped document and optional parameters in a fixed envelope, inserting
    ''' them verbatim; unescaped markup passed here would become part of the envelope itself. EmpCO
    ''' and Texto are always sent empty.
    ''' </summary>
    Private Shared Function EscreveSoap(ByVal EmpPK As String, HashGerado As String, varXmlDoc As String, Optional varXmlParametros As String = "") As String
        Dim Soap As String = ""
        Soap += "<soapenv:Envelope xmlns:soapenv=""http://schemas.xmlsoap.org/soap/envelope/"" xmlns:inv=""InvoiCy"">"
        Soap += "<soapenv:Header/>"
        Soap += "<soapenv:Body>"
        Soap += "<inv:recepcao.Execute>"
        Soap += "<inv:Invoicyrecepcao>"
        Soap += "<inv:Cabecalho>"
        Soap += "<inv:EmpPK>" & EmpPK & "</inv:EmpPK>"
        Soap += "<inv:EmpCK>" & HashGerado & "</inv:EmpCK>"
        Soap += "<inv:EmpCO></inv:EmpCO>"
        Soap += "</inv:Cabecalho>"
        Soap += "<inv:Informacoes>"
        Soap += "<inv:Texto></inv:Texto>"
        Soap += "</inv:Informacoes>"
        Soap += "<inv:Dados>"
        Soap += "<inv:DadosItem>"
        Soap += "<inv:Documento>" & varXmlDoc & "</inv:Documento>"
        ' Nothing compares equal to "" in VB, so a Nothing argument also omits the element.
        If Not varXmlParametros = "" Then
            Soap += "<inv:Parametros>" & varXmlParametros & "</inv:Parametros>"
        End If
        Soap += "</inv:DadosItem>"
        Soap += "</inv:Dados>"
        Soap += "</inv:Invoicyrecepcao>"
        Soap += "</inv:recepcao.Execute>"
        Soap += "</soapenv:Body>"
        Soap += "</soapenv:Envelope>"
        Return Soap
    End Function
    ''' <summary>
    ''' Returns False with code 801 on an HTTP error reply and with 999 on other exceptions or a
    ''' rejected save path. It returns True after any successful reply, even when the situation code
    ''' is not 100, so callers must check Retorno_Situacao_Codigo themselves.
    ''' </summary>
    Private Shared Function ExecutaWS(ByRef vConector As Conector, varSoapEnvio As String) As Boolean
        Try
            Dim uri As String = "https://app.invoicy.com.br/arecepcao.aspx?wsdl"
            Dim httpRequest As System.Net.HttpWebRequest = CType(WebRequest.Create(uri), WebRequest)
            httpRequest.Method = "POST"
            ' A connection failure thrown here lies outside the inner Try and ends with code 999,
            ' not 801.
            Dim requestStream = httpRequest.GetRequestStream()
            Dim writer = New StreamWriter(requestStream)
            writer.Write(varSoapEnvio)
            writer.Close()
            writer.Dispose()
            requestStream.Close()
            requestStream.Dispose()

            Dim strResposta As String = ""
            Try
                Dim response As WebResponse = CType(httpRequest.GetResponse(), WebResponse)
                Dim reader As StreamReader = New StreamReader(response.GetResponseStream())
                ' Line feeds and tabs are removed so the tag lookups below work on one line;
                ' carriage returns remain.
                strResposta = reader.ReadToEnd().Trim().Replace(vbLf, "").Replace(vbTab, "")
                ' "00" is set as soon as a reply is read, whatever situation the body reports.
                vConector.Retorno_WS_Codigo = "00"
                reader.Close()
                reader.Dispose()
                ' InStr returns 0 when the text is absent, which VB reads as False. A reply
                ' without CDATA therefore ends with True and only code "00" set.
                If InStr(strResposta, "CDATA") Then
                    Dim XmlString = cXML.Get_InnerText(strResposta, "Documento").Replace("<![CDATA[", "") & "</Documento>"
                    vConector.Retorno_WS = cXML.Str2XDocument(XmlString)
                    vConector.Retorno_Situacao_Codigo = cHTML.Get_InnerText(strResposta, "<SitCodigo>")
                    vConector.Retorno_Situacao_Mensagem = cHTML.Get_InnerText(strResposta, "<SitDescricao>")
                    ' SitCodigo and SitDescricao are tried first; each falls back to its DocSit
                    ' variant only when the first lookup gives Nothing.
                    If IsNothing(vConector.Retorno_Situacao_Codigo) Then
                        vConector.Retorno_Situacao_Codigo = cHTML.Get_InnerText(strResposta, "<DocSitCodigo>")
                    End If
                    If IsNothing(vConector.Retorno_Situacao_Mensagem) Then
                        vConector.Retorno_Situacao_Mensagem = cHTML.Get_InnerText(strResposta, "<DocSitDescricao>")
                    End If
                    ' Only code "100" leads to decoding and saving; any other code is left on the
                    ' Conector for the caller.
                    If vConector.Retorno_Situacao_Codigo = "100" Then
                        Dim Doc_ConectorXMLBase64 = cHTML.Get_InnerText(strResposta, "<DocXMLBase64>")
                        ' Both DocXMLBase64 and the DocXML fallback go through FromBase64String.
                        ' Text that is not base64 throws a FormatException, which the inner Catch
                        ' does not handle, so it ends as code 999.
                        If IsNothing(Doc_ConectorXMLBase64) Then
                            Doc_ConectorXMLBase64 = cHTML.Get_InnerText(strResposta, "<DocXML>")
                        End If

                        If Not IsNothing(Doc_ConectorXMLBase64) Then
                            Dim byteData As Byte() = Convert.FromBase64String(Doc_ConectorXMLBase64)

                            ' The bytes go to a temporary file named by cFuncoes.GeraBigKey so
                            ' cXML can load them from disk. The file is then deleted, and the XML
                            ' stays in memory as Retorno_DocumentoXML. Path_DocumentoXML is
                            ' overwritten below with the final path.
                            vConector.Path_DocumentoXML = vConector.Path_Conector & "\" & cFuncoes.GeraBigKey() & ".xml"
                            cFile.MKDirSub(vConector.Path_DocumentoXML, False)
                            File.WriteAllBytes(vConector.Path_DocumentoXML, byteData)
                            Dim ConectorXML As cXML = New cXML
                            ConectorXML.LeXMLfromFile(vConector.Path_DocumentoXML)
                            Kill(vConector.Path_DocumentoXML)
                            vConector.Retorno_DocumentoXML = cXML.XmlDocument2XDocument(ConectorXML.vDocXML)

                            Dim vCNPJ As String = cHTML.Get_InnerText(vConector.Retorno_DocumentoXML.ToString, "<CNPJ>")
                            Dim vModelo As String = cHTML.Get_InnerText(vConector.Retorno_DocumentoXML.ToString, "<mod>")
                            Dim vDoc_Numero As String = cFormat.Digito6(cHTML.Get_InnerText(vConector.Retorno_DocumentoXML.ToString, "<nNF>"))
                            Dim vDoc_Serie As String = cFormat.Digito3(cHTML.Get_InnerText(vConector.Retorno_DocumentoXML.ToString, "<serie>"))
                            ' Model 55 becomes NFe and 65 becomes NFCe; any other mod value is
                            ' used unchanged in the folder and file names.
                            If vModelo = "55" Then vModelo = "NFe"
                            If vModelo = "65" Then vModelo = "NFCe"
                            Dim vDocPdf = ""
                            ' Without a mod tag, a document containing "<Nfse>" is treated as
                            ' NFSe: Cnpj and Numero come from it, the series is fixed at "1" and
                            ' the PDF comes from the reply's DocPDF. If neither applies, the model
                            ' stays Nothing and concatenates as an empty path segment.
                            If IsNothing(vModelo) Then
                                If vConector.Retorno_DocumentoXML.ToString.Contains("<Nfse>") Then
                                    vCNPJ = cHTML.Get_InnerText(vConector.Retorno_DocumentoXML.ToString, "Cnpj")
                                    vModelo = "NFSe"
                                    vDoc_Numero = cHTML.Get_InnerText(vConector.Retorno_DocumentoXML.ToString, "<Numero>")
                                    vDoc_Serie = "1"
                                    vDocPdf = cHTML.Get_InnerText(strResposta, "<DocPDF>")
                                End If
                            End If

                            Dim vPastaArquivos As String = vConector.Path_Conector & "\Conector\Arquivos\"
                            ' With Path_Conector "C:\App", CNPJ "123", model NFe and formatted
                            ' number 10 and series 1, the result is
                            ' "C:\App\Conector\Arquivos\123\<current
                            ' yyyy-MM>\XML\NFe\NFe-10-1.xml".
                            vConector.Path_DocumentoXML = vPastaArquivos & vCNPJ & "\" & Format(Date.Now, "yyyy-MM") & "\XML\" & vModelo & "\" & vModelo & "-" & vDoc_Numero & "-" & vDoc_Serie & ".xml"
                            Dim vCaminhoPdf As String = vConector.Path_DocumentoXML.Replace(".xml", ".pdf")
                            ' CNPJ, number and series come from the returned document, so "..", or
                            ' a separator inside them, could move the path. Any path that does not
                            ' resolve inside vPastaArquivos is rejected, and the PDF path is
                            ' checked only when a PDF will be written.
                            If Not DentroDaPasta(vPastaArquivos, vConector.Path_DocumentoXML) OrElse (Not vDocPdf = "" AndAlso Not DentroDaPasta(vPastaArquivos, vCaminhoPdf)) Then
                                vConector.Retorno_WS_Codigo = 999
                                vConector.Retorno_WS_Mensagem = "Caminho do documento fora da pasta de arquivos: " & vConector.Path_DocumentoXML
                                Return False
                            End If
                            ' The same decoded bytes are written again at the final path. A PDF is
                            ' written only in the NFSe case, the only one that sets vDocPdf.
                            cFile.MKDirSub(vConector.Path_DocumentoXML, False)
                            File.WriteAllBytes(vConector.Path_DocumentoXML, byteData)
                            If Not vDocPdf = "" Then
                                cFile.SaveBinariofromBase64(vCaminhoPdf, vDocPdf)
                            End If

                            'Email:
                            If vConector.vEnviaEmail = "1" Then
                                Dim nfeDoc = New NFe_VeltaTia
                                nfeDoc.LeiaXML(vConector.Path_DocumentoXML)
                                If Not nfeDoc.NFeDestinatario.E_mail = "" Then
                                    vConector.GeraLogWS("-----> Enviando email (wsMigrate) : " & nfeDoc.NFeDestinatario.E_mail & vbNewLine)
                                    vConector.cConectorEnviaEmail(nfeDoc, nfeDoc.NFeDestinatario.E_mail)
                                End If

                            End If
                        End If
                    End If
                End If
            Catch e As WebException
                ' When the request got no HTTP reply at all, e.Response is Nothing; the read below
                ' then throws, and the outer Catch records code 999.
                Dim httpResponse As HttpWebResponse = CType(e.Response, HttpWebResponse)
                Dim reader As StreamReader = New StreamReader(httpResponse.GetResponseStream())
                strResposta = reader.ReadToEnd()
                vConector.Retorno_WS_Codigo = 801
                vConector.Retorno_WS_Mensagem = "Falha na comunicação: " & strResposta
                reader.Close()
                reader.Dispose()

                Return False
            End Try
        Catch ex As Exception
            vConector.Retorno_WS_Codigo = 999
            vConector.Retorno_WS_Mensagem = ex.Message & ex.StackTrace
            Return False
        End Try


        Return True

    End Function
    ''' <summary>
    ''' Resolves both paths with GetFullPath, so ".." segments are applied before comparing, and
    ''' compares them without regard to case. Base "C:\P" with "C:\P\..\x.xml" resolves to
    ''' "C:\x.xml" and gives False.
    ''' </summary>
    Private Shared Function DentroDaPasta(ByVal vPastaBase As String, ByVal vCaminho As String) As Boolean
        Dim vBase As String = Path.GetFullPath(vPastaBase)
        ' The trailing separator stops base "C:\Arq" from matching a sibling such as
        ' "C:\Arquivos2\x.xml".
        If Not vBase.EndsWith(Path.DirectorySeparatorChar.ToString()) Then vBase &= Path.DirectorySeparatorChar
        Return Path.GetFullPath(vCaminho).StartsWith(vBase, StringComparison.OrdinalIgnoreCase)
    End Function
    ''' <summary>
    ''' Returns the MD5 of the UTF-8 bytes of the key followed by the trimmed document: 16 bytes
    ''' written as 32 lowercase hex characters. The key is not trimmed, and any change in the
    ''' document's whitespace changes the result.
    ''' </summary>
    Private Shared Function GeraHashMD5(ByVal varChaveCliente As String, ByVal varXmlDoc As String) As String
        Dim md5Hasher As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
        Dim hashed As Byte() = md5Hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(varChaveCliente & varXmlDoc.Trim()))
        Dim sBuilder As New System.Text.StringBuilder()
        For i As Int32 = 0 To hashed.Length - 1
            sBuilder.Append(hashed(i).ToString("x2"))
        Next
        Return sBuilder.ToString()
    End Function

    ''' <summary>
    ''' Generic sender that uses Doc_PNxml as the document and Doc_PNParametros, when present, as
    ''' parameters. The parameters are compacted and escaped alongside the document, but only the
    ''' document is hashed.
    ''' </summary>
    Public Shared Function EnviaConectorMigrate(ByRef vConector As Conector) As Boolean

        Dim _NomeDaOperacao As String = vConector.Doc_PNxml.ToString
        Dim _Doc_PNParametros As String = ""
        If Not IsNothing(vConector.Doc_PNParametros) Then
            _Doc_PNParametros = vConector.Doc_PNParametros.ToString
        End If


        Dim soap As String = ""
        If vConector.ChaveMigrateComunicacao = "" Then
            vConector.ChaveMigrateComunicacao = cXML.Get_InnerText(_NomeDaOperacao, "ChaveAcesso")
            If IsNothing(vConector.ChaveMigrateComunicacao) Then Return False
        End If
        Try
            _NomeDaOperacao = XElement.Parse(_NomeDaOperacao).ToString(SaveOptions.DisableFormatting)
            ' Parsing is skipped for empty parameters because XElement.Parse throws on an empty
            ' string.
            If Not _Doc_PNParametros = "" Then _Doc_PNParametros = XElement.Parse(_Doc_PNParametros).ToString(SaveOptions.DisableFormatting)
            _NomeDaOperacao = _NomeDaOperacao.Replace("\", "&quot;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("&gt;", ">")
            _Doc_PNParametros = _Doc_PNParametros.Replace("\", "&quot;")
            _Doc_PNParametros = _Doc_PNParametros.Replace("&gt;", ">")
            ' The hash covers the document alone, after compaction and the "&gt;" restore, exactly
            ' as in EnviaDFe.
            Dim HashGerado = GeraHashMD5(vConector.ChaveMigrateComunicacao, _NomeDaOperacao)
            _NomeDaOperacao = _NomeDaOperacao.Replace("(?ism)(?<=>)[^a-z|0-9]*(?=<)", "")
            _Doc_PNParametros = _Doc_PNParametros.Replace("(?ism)(?<=>)[^a-z|0-9]*(?=<)", "")
            _NomeDaOperacao = _NomeDaOperacao.Replace("<", "&lt;")
            _NomeDaOperacao = _NomeDaOperacao.Replace(">", "&gt;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("\", "&quot")
            _Doc_PNParametros = _Doc_PNParametros.Replace("<", "&lt;")
            _Doc_PNParametros = _Doc_PNParametros.Replace(">", "&gt;")
            _Doc_PNParametros = _Doc_PNParametros.Replace("\", "&quot;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("&amp;", "&amp;amp;")
            _Doc_PNParametros = _Doc_PNParametros.Replace("&amp;", "&amp;amp;")
            _NomeDaOperacao = _NomeDaOperacao.Replace("&quot;", "&amp;quot;")
            _Doc_PNParametros = _Doc_PNParametros.Replace("&quot;", "&amp;quot;")
            Dim vEmpPK = "EMP_PK_PLACEHOLDER"
            soap = EscreveSoap(vEmpPK, HashGerado, _NomeDaOperacao, _Doc_PNParametros)
            If Not ExecutaWS(vConector, soap) Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

        Return True
    End Function
End Class
