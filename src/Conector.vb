' Sends fiscal documents held in Doc_PNxml to a rotating set of SOAP endpoints or to the wsMigrate
' route, and also cancels, queries and downloads documents by access key. Each call uses
' varDestinoWS and _vURLWSDL. Set_Destino2WSDL fills these from Conector.ini on first use. Failed
' calls and most rejections call SetProximoWS, which moves to the next endpoint that answers an
' online check and writes that choice back to the ini file. Results come back mainly through the
' public Retorno_* fields and Path_DocumentoXML, which callers read after the Boolean returns.
' Authorized documents are archived under Path_Conector\Conector\Arquivos, grouped by emitter
' CNPJ, month and model, and may produce an email draft from a template.
Imports SolviVo.cFormat
Imports SolviVo.cXML
Imports System.IO
Imports SolviVo.cHTML
Imports SolviVo.Funcoes
Public Class Conector
    ''' <summary>
    ''' Payload that EnviaXML places in the SOAP body and from which Envia_DFe reads nNF, serie and
    ''' mod for its log. It must be set before Envia_DFe. BaixaXMlMigrate and Solicita_DFeFornecedor
    ''' overwrite it with their own request documents.
    ''' </summary>
    Public Doc_PNxml As XDocument
    ''' <summary>
    ''' Only set by BaixaXMlMigrate in this class, together with Doc_PNxml, before the instance is
    ''' passed to wsMigrate.
    ''' </summary>
    Public Doc_PNParametros As XDocument
    ''' <summary>
    ''' Set by BaixaXMlMigrate from the looked-up ChaveAcesso, and by Solicita_DFeFornecedor, before
    ''' the instance is handed to wsMigrate.EnviaConectorMigrate.
    ''' </summary>
    Public ChaveMigrateComunicacao As String = ""
    ' Where there are no drive letters (Mono on Linux) the connector folder sits beside the program.
    Public Path_Conector As String = If(IO.Path.DirectorySeparatorChar = "\"c, "C:\PNConector", Funcoes.App_Path() & "\PNConector")
    Public varDestinoWS As String = ""
    ''' <summary>
    ''' Milliseconds as text. EnviaXML replaces a non-numeric value with 10000 before CInt.
    ''' Cancela_DFe, Consulta_DFe and Solicita_DFe use a fixed 10000, and VerificaOnLine uses 5000.
    ''' </summary>
    Public varTimeOutWS As String = "10000"
    ''' <summary>
    ''' Set to 99 when a call starts, to 00 once an answer was parsed, and to 01 on most failure
    ''' paths. Solicita_DFe instead uses 01 to mark that the requested document was found.
    ''' </summary>
    Public Retorno_WS_Codigo As String
    Public Retorno_Situacao_Codigo As String
    Public Retorno_Situacao_Mensagem As String
    Public Retorno_WS As XDocument
    ''' <summary>
    ''' Appended to with &amp;= and not cleared by any method here, so text from earlier calls on
    ''' the same instance stays in front.
    ''' </summary>
    Public Retorno_WS_Mensagem As String
    Public Retorno_DocumentoXML As XDocument
    ''' <summary>
    ''' Points to the archived XML after a successful EnviaXML or Solicita_DFe. Between steps it
    ''' briefly holds a temporary file path, and that file is deleted.
    ''' </summary>
    Public Path_DocumentoXML As String = ""
    Public Path_DocumentoPDF As String = ""
    ''' <summary>
    ''' Read once at construction. Only the exact text 1 makes EnviaXML create an email draft for an
    ''' authorized document whose recipient has an address.
    ''' </summary>
    Public vEnviaEmail As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\Conector.ini", "Conector", "AutoEmail", "0")

    ''' <summary>
    ''' Empty until Set_Destino2WSDL maps varDestinoWS to an endpoint. Nothing clears it afterwards.
    ''' </summary>
    Private _vURLWSDL As String = ""

    Sub New()
        ' Resolves the endpoint at construction, so a new instance already points at the ini
        ' choice or at ACBr1.
        Set_Destino2WSDL()
    End Sub

    Public Sub Set_Destino2WSDL()
        ' The ini is read only while no destination is set, so a destination set by
        ' VerificaOnLine, Envia_DFe or SetProximoWS wins over the file. The timeout is loaded in
        ' the same step and is not reread once a destination exists.
        If varDestinoWS = "" Then
            varDestinoWS = cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\Conector.ini", "Conector", "ConectorWS", "ACBr1")
            varTimeOutWS = cConfig_Ini.ConfigGet(Funcoes.App_Path() & "\Conector.ini", "Conector", "TimeOut", "10000")
        End If
        If varDestinoWS = "ACBr1" Then
            _vURLWSDL = "http://ws1.example/wspnacbr.asmx?WSDL"
        End If
        If varDestinoWS = "ACBr2" Then
            _vURLWSDL = "http://ws2.example:81/wspnacbr.asmx?WSDL"
        End If
        If varDestinoWS = "ACBr3" Then
            _vURLWSDL = "http://ws3.example:81/wspnacbr.asmx?WSDL"
        End If
        If varDestinoWS = "ACBr4" Then
            _vURLWSDL = "http://ws4.example:81/wspnacbr.asmx?WSDL"
        End If
        ' Since _vURLWSDL is never cleared, this fallback can apply only on the first call, made
        ' by the constructor. For example, an ini value ACBr9 becomes ACBr1. Later calls with a
        ' name outside the four keep the earlier URL while varDestinoWS holds that name.
        If _vURLWSDL = "" Then varDestinoWS = "ACBr1" : _vURLWSDL = "http://ws1.example/wspnacbr.asmx?WSDL"
    End Sub

    Public Function VerificaOnLine(Optional varDestinoSub As String = "") As Boolean
        '### Verifica se está ONLINE
        If varDestinoSub <> "" Then
            varDestinoWS = varDestinoSub
            Me.Set_Destino2WSDL()
        End If
        Dim vConectorWs As New cConsomeWSAPI
        vConectorWs.ConteudoBody = "<OnLine xmlns='http://tempuri.org/' />"
        vConectorWs.URLWSDL = _vURLWSDL
        ' Fixed 5-second limit, independent of varTimeOutWS.
        If vConectorWs.ExecutaWSe(5000) = True Then
            Me.Retorno_WS = cXML.XmlDocument2XDocument(vConectorWs.SoapRetXML)
            Dim retWS As String = If(IsNothing(Me.Retorno_WS), Nothing, Me.Retorno_WS.ToString())
            If Not IsNothing(retWS) Then
                ' The whole returned document must serialize to exactly this element. Any
                ' attribute, namespace or other text makes the result count as offline.
                If retWS = "<OnLineResult>True</OnLineResult>" Then
                    Return True
                End If
            End If
        End If
        ' Logged for every negative result, whether the transport failed or the answer was not
        ' True.
        cFile.AddLogArqTXT("Servidor OFF : " & varDestinoSub & " - " & varDestinoWS, "Server")
        Return False
    End Function

    Public Sub SetProximoWS()
        ' At most three moves. Starting from ACBr1, the endpoints tried are ACBr2, ACBr3 and
        ' ACBr4, stopping at the first that passes VerificaOnLine. If none does, the instance ends
        ' on ACBr4. A destination outside the four names is not moved.
        For i As Integer = 1 To 3

            If varDestinoWS = "ACBr4" Then
                varDestinoWS = "ACBr1"
            ElseIf varDestinoWS = "ACBr3" Then
                varDestinoWS = "ACBr4"
            ElseIf varDestinoWS = "ACBr2" Then
                varDestinoWS = "ACBr3"
            ElseIf varDestinoWS = "ACBr1" Then
                varDestinoWS = "ACBr2"
            End If

            Me.Set_Destino2WSDL()
            If VerificaOnLine("") Then Exit For
        Next
        ' Saved whether or not an online endpoint was found, so the next run starts from the last
        ' one tried.
        cConfig_Ini.ConfigSet(Funcoes.App_Path() & "\Conector.ini", "Conector", "ConectorWS", varDestinoWS)
    End Sub

    Public Sub GeraLogWS(varTexto As String)
        ' Logs go to a monthly folder (yyyy-MM) with one file per day (LogyyyyMMdd.txt), both
        ' named from the current date.
        Dim vPasta As String = Format(Date.Now, "yyyy-MM")
        cFile.GravaTXT(Funcoes.App_Path() & "\cConector\Logs\" & vPasta & "\Log" & Format(Date.Now, "yyyyMMdd") & ".txt", DateTime.Now & " - " & varTexto, False, True)
    End Sub

#Region "Envia_DFe"
    '*** Método de Envio ao Webservice.
    Public Function Envia_DFe(Optional ByRef varLabel As Label = Nothing) As Boolean
        ' With i from 1 to 3, i/3 is whole only at i = 3. Attempts 1 and 2 go to EnviaXML, and
        ' attempt 3 hands the document to wsMigrate.EnviaDFe, whose result is returned as is. Each
        ' failed EnviaXML calls SetProximoWS, so attempt 2 normally targets a different endpoint
        ' than attempt 1.
        Dim vRegraWS As Integer = 3
        For i As Integer = 1 To 3
            If Not (i / vRegraWS = Int(i / vRegraWS)) Then
                ' Read only for the log line. Doc_PNxml must already be loaded, or ToString fails
                ' on Nothing.
                Dim mNumNota As String = cHTML.Get_InnerText(Doc_PNxml.ToString(), "<nNF>")
                Dim mSerie As String = cHTML.Get_InnerText(Doc_PNxml.ToString(), "<serie>")
                Dim mModeloNota As String = cHTML.Get_InnerText(Doc_PNxml.ToString(), "<mod>")

                GeraLogWS("----- Enviando DF-e para (ACBr) - " & varDestinoWS & " -> " & mModeloNota & " - " & mNumNota & "." & mSerie)

                If Not IsNothing(varLabel) Then
                    varLabel.Text = "Enviando DF-e : " & varDestinoWS
                    cFuncoes.TempoMilisec(100, True)
                End If
                If EnviaXML() Then
                    Return True
                End If
            Else
                GeraLogWS("----- Enviando DF-e para (Migrate)")
                If Not IsNothing(varLabel) Then
                    varLabel.Text = "Enviando DF-e : " & "Svr-M"
                    cFuncoes.TempoMilisec(100, True)
                End If
                Return wsMigrate.EnviaDFe(Me)
            End If
        Next
        GeraLogWS("Mensagem WS : " & Retorno_WS_Codigo & " - " & Retorno_WS_Mensagem)
        GeraLogWS("Mensagem Sit : " & Retorno_Situacao_Codigo & " - " & Retorno_Situacao_Mensagem)
        Return False
    End Function
    ''' <summary>
    ''' Sends to one named target with no retry or fallback. The literal Migrate goes to wsMigrate.
    ''' Any other value is stored in varDestinoWS and mapped by Set_Destino2WSDL, and a name outside
    ''' the four keeps the URL already set.
    ''' </summary>
    Public Function Envia_DFe(varWSSolicitado As String, Optional ByRef varLabel As Label = Nothing) As Boolean
        GeraLogWS("Enviando DF-e para -- " & varWSSolicitado & " --")
        varDestinoWS = varWSSolicitado

        If varWSSolicitado = "Migrate" Then
            Return wsMigrate.EnviaDFe(Me)
        Else
            Set_Destino2WSDL()
            Return EnviaXML()
        End If
    End Function
#End Region

    Private Function EnviaXML() As Boolean
        ' Stays 99 only if the service call itself fails. Every parsed answer moves it to 00 or
        ' 01.
        Retorno_WS_Codigo = "99"
        Dim vConectorWs As New cConsomeWSAPI
        ' Doc_PNxml is concatenated as serialized markup, so it travels as child XML of
        ' varXMLMigr.
        vConectorWs.ConteudoBody = "<EnviaDocXMLPNACBr xmlns='http://tempuri.org/'><varXMLMigr>" & Doc_PNxml.ToString() & "</varXMLMigr></EnviaDocXMLPNACBr>"
        If varDestinoWS = "" Or _vURLWSDL = "" Then Set_Destino2WSDL()
        vConectorWs.URLWSDL = _vURLWSDL
        If Not IsNumeric(varTimeOutWS) Then varTimeOutWS = "10000"
        If vConectorWs.ExecutaWSe(CInt(varTimeOutWS)) = True Then
            Me.Retorno_WS = cXML.XmlDocument2XDocument(vConectorWs.SoapRetXML)
            ' The transport succeeded but the answer could not be read. This counts as failure 01
            ' and rotates the endpoint.
            If IsNothing(Me.Retorno_WS) Then
                Me.Retorno_WS_Mensagem &= varDestinoWS & " - Falha na comunicação ws interno."
                Me.Retorno_WS_Codigo = "01"
                Me.SetProximoWS()
                Return False
            Else
                Dim retWS As String = Me.Retorno_WS.ToString()
                Me.Retorno_WS_Codigo = "00"
                ' Any answer containing Codigo 104 ends in True, whether or not SitCodigo is 100.
                ' Callers must therefore check Retorno_Situacao_Codigo, where 100 leads to
                ' archiving.
                If InStr(retWS, "<Codigo>104</Codigo>") Then
                    If InStr(retWS, "CDATA") Then
                        ' The Documento content has its CDATA opener stripped and a closing tag
                        ' appended, and then replaces Retorno_WS. The situation fields are still
                        ' read from the original text in retWS.
                        Dim docIN As String = cXML.Get_InnerText(retWS, "Documento").Replace("<![CDATA['", "") & "</Documento>"
                        Me.Retorno_WS = cXML.Str2XDocument(docIN)
                        Me.Retorno_Situacao_Codigo = cHTML.Get_InnerText(retWS, "<SitCodigo>")
                        Me.Retorno_Situacao_Mensagem = cHTML.Get_InnerText(retWS, "<SitDescricao>")
                        If Me.Retorno_Situacao_Codigo = "100" Then
                            Dim docBase64 As String = cHTML.Get_InnerText(retWS, "<DocXMLBase64>")
                            ' The same decoded bytes are written twice. First they go to a
                            ' temporary file named by cFuncoes.GeraBigKey, which is read through
                            ' cXML and deleted. Then they go to the archive path.
                            Dim vTempFileBIN As Byte() = Convert.FromBase64String(docBase64)
                            Me.Path_DocumentoXML = Me.Path_Conector & "\" & cFuncoes.GeraBigKey() & ".xml"
                            cFile.MKDirSub(Me.Path_DocumentoXML, False)
                            System.IO.File.WriteAllBytes(Me.Path_DocumentoXML, vTempFileBIN)

                            Dim vXML As New cXML
                            vXML.LeXMLfromFile(Me.Path_DocumentoXML)
                            Kill(Me.Path_DocumentoXML)
                            Me.Retorno_DocumentoXML = cXML.XmlDocument2XDocument(vXML.vDocXML)

                            ' CNPJ, mod, nNF and serie from the returned document build the
                            ' archive path. For example, mod 55 gives
                            ' ...\<CNPJ>\<yyyy-MM>\XML\NFe\NFe-<Digito6 of nNF>-<Digito3 of
                            ' serie>.xml, with the month taken from the current date.
                            Dim vCNPJEmitente As String = cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<CNPJ>")
                            Dim vModelo As String = cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<mod>")
                            Dim vNumNota As String = cFormat.Digito6(cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<nNF>"))
                            Dim vSerieNota As String = cFormat.Digito3(cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<serie>"))

                            If vModelo = "55" Then vModelo = "NFe"
                            If vModelo = "65" Then vModelo = "NFCe"

                            ' ValidaCaminhoArquivos throws IOException if these values would place
                            ' the file outside the Arquivos folder. Nothing here catches it, so it
                            ' propagates out of EnviaXML and Envia_DFe.
                            Me.Path_DocumentoXML = ValidaCaminhoArquivos(Me.Path_Conector & "\Conector\Arquivos\" & vCNPJEmitente & "\" & Format(Date.Now, "yyyy-MM") & "\XML\" & vModelo & "\" & vModelo & "-" & vNumNota & "-" & vSerieNota & ".xml")
                            cFile.MKDirSub(Me.Path_DocumentoXML, False)
                            System.IO.File.WriteAllBytes(Me.Path_DocumentoXML, vTempFileBIN)

                            If Me.vEnviaEmail = "1" Then
                                Dim vDFe As New NFe_VeltaTia()
                                Call vDFe.LeiaXML(Me.Path_DocumentoXML)
                                ' A draft is made only when the parsed recipient has an email
                                ' address.
                                If vDFe.NFeDestinatario.E_mail <> "" Then
                                    Me.GeraLogWS("-----> Enviando email : " & vDFe.NFeDestinatario.E_mail & vbCrLf)
                                    cConectorEnviaEmail(vDFe, vDFe.NFeDestinatario.E_mail)
                                End If
                            End If
                        Else
                            ' Any rejection except 204 moves to the next endpoint, so a retry from
                            ' Envia_DFe goes elsewhere. A 204 rejection keeps the current
                            ' endpoint.
                            If Me.Retorno_Situacao_Codigo <> "204" Then
                                Call SetProximoWS()
                                Me.GeraLogWS("Rejeição " + Me.Retorno_Situacao_Codigo + " trocou WS para : " + varDestinoWS)
                            Else
                                Me.GeraLogWS("Rejeição Duplicidade, mantém WS : " + varDestinoWS)
                            End If
                            Me.GeraLogWS("Mensagem WS : " & Me.Retorno_WS_Codigo & " - " & Me.Retorno_WS_Mensagem)
                            Me.GeraLogWS("Mensagem Sit : " & Me.Retorno_Situacao_Codigo & " - " & Me.Retorno_Situacao_Mensagem)
                        End If
                    Else
                        ' A 104 answer without CDATA carries no situation. The fields are cleared
                        ' and the endpoint rotates, but the method still returns True with code
                        ' 00.
                        Me.Retorno_Situacao_Codigo = ""
                        Me.Retorno_Situacao_Mensagem = ""
                        Me.SetProximoWS()
                    End If
                Else
                    ' Text-format status. The three characters after CStat= become the code, so
                    ' CStat=225 gives 225. The message runs from after XMotivo= up to the next =
                    ' sign.
                    If InStr(retWS, "CStat=") Then
                        Me.Retorno_Situacao_Codigo = Mid(retWS, InStr(retWS, "CStat=") + 6, 3)
                        Me.Retorno_Situacao_Mensagem = Mid(retWS, InStr(retWS, "XMotivo=") + 8, 999)
                        Me.Retorno_Situacao_Mensagem = Mid(Me.Retorno_Situacao_Mensagem, 1, InStr(Me.Retorno_Situacao_Mensagem, "=") - 1)
                    End If
                    If InStr(retWS, "Erro HTTP: 403") Then
                        Me.Retorno_WS_Codigo = CStr(403)
                        Me.Retorno_WS_Mensagem &= varDestinoWS & " - Falha na comunicação ws fazenda."
                    End If
                    If retWS.Contains("<retorno>") Then
                        Me.Retorno_WS_Codigo = CStr(999)
                        Me.Retorno_WS_Mensagem &= varDestinoWS & " - " & cHTML.Get_InnerText(retWS, "<retorno>")
                    End If
                    ' Whatever code the checks above set, this path ends with 01 and a rotation.
                    ' The detail survives only in Retorno_WS_Mensagem.
                    Me.Retorno_WS_Codigo = "01"
                    SetProximoWS()
                    Return False
                End If
                Return True
            End If
        Else
            ' Transport failure, so the code stays 99.
            Me.SetProximoWS()
            Return False
        End If
    End Function

    ''' <summary>
    ''' GetFullPath resolves ".." segments before the prefix test, both paths written with the
    ''' system's separator. The base ends in a separator, so a sibling folder such as "Arquivos2"
    ''' does not pass. The path is returned as given, not normalized.
    ''' </summary>
    Private Function ValidaCaminhoArquivos(varCaminho As String) As String
        Dim vBase As String = Path.GetFullPath((Me.Path_Conector & "\Conector\Arquivos\").Replace("\"c, Path.DirectorySeparatorChar))
        Dim vCompleto As String = Path.GetFullPath(varCaminho.Replace("\"c, Path.DirectorySeparatorChar))
        If Not vCompleto.StartsWith(vBase, StringComparison.OrdinalIgnoreCase) Then
            Throw New IOException("Caminho de arquivo fora da pasta de arquivos: " & varCaminho)
        End If
        Return varCaminho
    End Function

    ''' <summary>
    ''' Builds an email file from the template Email/mailSend.eml and does nothing if that template
    ''' is absent. It replaces the placeholders for recipient, emitter, issue date, value, number
    ''' and view link. The result is saved as a new .eml named from the digits of the current date
    ''' and time, then passed to Process.Start.
    ''' </summary>
    Sub cConectorEnviaEmail(ByVal vNFe As NFe_VeltaTia, varEmail As String)
        Dim vEmitenteNOME As String = vNFe.NFeEmitente.Nome
        Dim vNFeChave As String = vNFe.NFeIDE.ChaveDocumento

        Dim vNFeOBJ As New NFe_Chave(vNFeChave)
        ' The value from NFe_Chave.Calcula_Senha is paired with the access key in the
        ' [LinkDFeView] query string.
        Dim vNFeSenha As String = vNFeOBJ.Calcula_Senha()

        Dim vDestinatarioNOME As String = vNFe.NFeDestinatario.Nome
        Dim vDataHoraEmissao As String = vNFe.NFeIDE.DataHoraEmissao
        Dim vNumero As String = vNFe.NFeIDE.NumeroNFe
        Dim vValor As String = vNFe.NFeTotalizador.ValorTotalNota

        Dim vMsgConectorNota As String = ""

        If vMsgConectorNota <> "" Then vMsgConectorNota = " - " & vMsgConectorNota

        Dim mEmail As New cEmail
        If Not cFile.Exists(Funcoes.App_Path() & "/Email/mailSend.eml") Then Exit Sub
        Dim vMail As String = cFile.ReadAll(Funcoes.App_Path() & "/Email/mailSend.eml", System.Text.Encoding.UTF8)
        vMail = vMail.Replace("[email-destinatario]", varEmail)
        vMail = vMail.Replace("[Emitente]", vEmitenteNOME).Replace("[DataEmissao]", cFormat.Data(vDataHoraEmissao))
        vMail = vMail.Replace("[Valor]", cFormat.Moeda(vValor, "", -1)).Replace("[Numero]", vNumero)

        vMail = vMail.Replace("[LinkDFeView]", String.Format("https://dfe.example/dfeview?Chave={0}&Senha={1}", vNFeChave, vNFeSenha))

        Dim vMailPath As String = Funcoes.App_Path() & "/Email/mailSend-" & cFormat.Somente_Numero(CStr(DateTime.Now), "") & ".eml"
        cFile.SaveText(vMailPath, vMail, False)
        System.Diagnostics.Process.Start(vMailPath)

    End Sub

    ''' <summary>
    ''' Cancellation request by access key. Returns True whenever an answer was parsed. Only an
    ''' answer with Codigo 135 fills the situation fields. Any other answer sets code 01 and rotates
    ''' the endpoint but still returns True, leaving earlier situation values in place.
    ''' </summary>
    Public Function Cancela_DFe(varChave As String) As Boolean
        Me.Retorno_WS_Codigo = "99"
        Dim vConectorWs As New cConsomeWSAPI
        vConectorWs.ConteudoBody = "<CancelaNFe_Chave xmlns='http://tempuri.org/'><varChave>" & varChave & "</varChave></CancelaNFe_Chave>"
        If Me.varDestinoWS = "" Then Set_Destino2WSDL()
        vConectorWs.URLWSDL = _vURLWSDL
        If vConectorWs.ExecutaWSe(10000) = True Then
            Me.Retorno_WS = cXML.XmlDocument2XDocument(vConectorWs.SoapRetXML)
            If IsNothing(Me.Retorno_WS) Then
                Call Me.SetProximoWS()
                Return False
            End If
            Dim retWS As String = Me.Retorno_WS.ToString()
            Me.Retorno_WS_Codigo = "00"
            ' As in EnviaXML, a CDATA payload replaces Retorno_WS, while the status is read from
            ' the raw text.
            If InStr(retWS, "CDATA") Then
                Dim docIN As String = cXML.Get_InnerText(retWS, "Documento").Replace("<![CDATA['", "") & "</Documento>"
                Me.Retorno_WS = cXML.Str2XDocument(docIN)
            End If
            If InStr(retWS, "<Codigo>135</Codigo>") Then
                Me.Retorno_Situacao_Codigo = cHTML.Get_InnerText(retWS, "<SitCodigo>")
                Me.Retorno_Situacao_Mensagem = cHTML.Get_InnerText(retWS, "<SitDescricao>")
            Else
                Me.Retorno_WS_Codigo = "01"
                Me.SetProximoWS()
            End If
            Return True
        Else
            Me.SetProximoWS()
            Return False
        End If
    End Function


    ''' <summary>
    ''' Status query by access key. Returns True for any parsed answer and reports the status only
    ''' through the situation fields.
    ''' </summary>
    Function Consulta_DFe(varChave As String) As Boolean
        Me.Retorno_WS_Codigo = "99"
        Dim vConectorWs As New cConsomeWSAPI
        vConectorWs.ConteudoBody = "<ConsultaNFe_Chave xmlns='http://tempuri.org/'><varChave>" & varChave & "</varChave></ConsultaNFe_Chave>"
        If Me.varDestinoWS = "" Then Set_Destino2WSDL()
        vConectorWs.URLWSDL = _vURLWSDL
        If vConectorWs.ExecutaWSe(10000) Then
            Me.Retorno_WS = cXML.XmlDocument2XDocument(vConectorWs.SoapRetXML)
            If IsNothing(Me.Retorno_WS) Then
                Call Me.SetProximoWS()
                Return False
            End If

            Dim gMsg As String = Me.Retorno_WS.ToString()

            Me.Retorno_WS_Codigo = "00"
            ' Checked in the order 217, 101, 100, then free text, and the first match wins. For
            ' example, an answer holding both cStat 101 and 100 reports 101.
            If InStr(gMsg, "<cStat>217</cStat>") Then
                Me.Retorno_Situacao_Codigo = "217"
                Me.Retorno_Situacao_Mensagem = "NF-e nao consta na base de dados da SEFAZ"
                Return True
            End If

            If InStr(gMsg, "<cStat>101</cStat>") Then
                Me.Retorno_Situacao_Codigo = "101"
                Me.Retorno_Situacao_Mensagem = "Cancelamento de NF-e homologado"
                Return True
            End If

            If InStr(gMsg, "<cStat>100</cStat>") Then
                Me.Retorno_Situacao_Codigo = "100"
                Me.Retorno_Situacao_Mensagem = "Autorizado o uso da NF-e"
                Return True
            End If

            ' Unlisted status: the code becomes 999 and the message is the first xMotivo text, cut
            ' at its closing tag.
            If InStr(gMsg, "<xMotivo>") Then
                Me.Retorno_Situacao_Codigo = "999"
                Dim toTXT As String = Mid(gMsg, InStr(gMsg, "<xMotivo>") + 9, 999)
                toTXT = Mid(toTXT, 1, InStr(toTXT, "</xMotivo>") - 1)
                Me.Retorno_Situacao_Mensagem = toTXT
                Return True
            End If

            ' No listed status and no xMotivo: returns True with the situation fields unchanged
            ' from before.
            Return True

        Else
            Call Me.SetProximoWS()
            Return False
        End If
    End Function


    ''' <summary>
    ''' Downloads a document's XML by access key and archives it. The answer counts as the document
    ''' only if its text contains the key. Otherwise the endpoint rotates, but True is still
    ''' returned with code 00.
    ''' </summary>
    Public Function Solicita_DFe(varChave As String) As Boolean
        Me.Retorno_WS_Codigo = "99"
        Dim vConectorWs As New cConsomeWSAPI
        vConectorWs.ConteudoBody = "<DFe_XML xmlns='http://tempuri.org/'><varChave>" & varChave & "</varChave></DFe_XML>"
        If Me.varDestinoWS = "" Then Set_Destino2WSDL()
        vConectorWs.URLWSDL = _vURLWSDL
        If vConectorWs.ExecutaWSe(10000) Then
            Me.Retorno_WS_Codigo = "00"
            Me.Retorno_WS = cXML.XmlDocument2XDocument(vConectorWs.SoapRetXML)
            If IsNothing(Me.Retorno_WS) Then
                Me.Retorno_WS_Codigo = "99"
                Call Me.SetProximoWS()
                Return False
            End If
            Dim sDocXML As String = Me.Retorno_WS.ToString()
            If sDocXML.Contains(varChave) Then

                Me.Retorno_WS_Codigo = "01"

                ' Keeps the text from the first <NF through the end of the first </NFe>. If </NFe>
                ' starts at position 200, InStr gives 200 and +5 keeps 205 characters, ending on
                ' its >.
                sDocXML = sDocXML.Replace("<DFe_XMLResult>", "").Replace("</DFe_XMLResult>", "")
                sDocXML = Mid(sDocXML, InStr(sDocXML, "<NF"), 99999)
                sDocXML = Mid(sDocXML, 1, InStr(sDocXML, "</NFe>") + 5)

                ' The temporary file is parsed through cXML and deleted, only to fill
                ' Retorno_DocumentoXML. The trimmed text itself is what gets archived.
                Me.Path_DocumentoXML = Me.Path_Conector & "\" & cFuncoes.GeraBigKey() & ".xml"
                cFile.MKDirSub(Path_DocumentoXML, False)
                cFile.GravaTXT(Me.Path_DocumentoXML, sDocXML, False, False)

                Dim vXML As New cXML
                vXML.LeXMLfromFile(Me.Path_DocumentoXML)
                Kill(Me.Path_DocumentoXML)
                Me.Retorno_DocumentoXML = cXML.XmlDocument2XDocument(vXML.vDocXML)

                Dim vCNPJEmitente As String = cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<CNPJ>")
                Dim vModelo As String = cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<mod>")
                Dim vNumNota As String = cFormat.Digito6(cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<nNF>"))
                Dim vSerieNota As String = cFormat.Digito3(cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<serie>"))
                Dim vDateEmissao As String = CStr(Date.Now)
                Try
                    ' dhEmi begins with the date, so its first 10 characters give yyyy-MM-dd,
                    ' which sets the archive month. Unlike EnviaXML, the month here follows the
                    ' issue date.
                    vDateEmissao = Mid(cHTML.Get_InnerText(Me.Retorno_DocumentoXML.ToString, "<dhEmi>"), 1, 10)
                Catch ex As Exception
                    vDateEmissao = CStr(Date.Now)
                End Try

                If vModelo = "55" Then vModelo = "NFe"
                If vModelo = "65" Then vModelo = "NFCe"

                ' Same folder layout and ValidaCaminhoArquivos check as in EnviaXML.
                Me.Path_DocumentoXML = ValidaCaminhoArquivos(Me.Path_Conector & "\Conector\Arquivos\" & vCNPJEmitente & "\" & Format(CDate(vDateEmissao), "yyyy-MM") & "\XML\" & vModelo & "\" & vModelo & "-" & vNumNota & "-" & vSerieNota & ".xml")
                cFile.MKDirSub(Me.Path_DocumentoXML, False)
                cFile.GravaTXT(Me.Path_DocumentoXML, sDocXML, False, False)

            Else
                Call Me.SetProximoWS()
            End If
            Return True
        Else
            Me.Retorno_WS_Codigo = "99"
            Call Me.SetProximoWS()
            Return False
        End If
    End Function

    ''' <summary>
    ''' Looks up a communication key for the emitter CNPJ in varChave, then asks wsMigrate for that
    ''' document. An invalid key, a Nothing or "null" answer, or an empty ChaveAcesso returns False
    ''' before any request is built. After that, the method returns True regardless of what
    ''' EnviaConectorMigrate does.
    ''' </summary>
    Function BaixaXMlMigrate(varChave As String) As Boolean
        Dim vChave As New NFe_Chave(varChave)
        If Not vChave.ChaveValida Then Return False

        Dim vConectorWs As New cConsomeWSAPI
        vConectorWs.URLWSDL = "http://wsi.example/cliente/" & vChave.CNPJNum
        Dim result As String = vConectorWs.SendRequestGET(10000)

        If IsNothing(result) Then Return False

        If result.ToLower = "null" Then Return False

        Dim resultJson As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(result)
        Dim vChaveAcesso As String = CStr(resultJson("ChaveAcesso"))

        If IsNothing(vChaveAcesso) Then Return False
        If vChaveAcesso = "" Then Return False

        Dim modelo As String = "NFe"
        ' Model 65 in the key selects NFCe, and every other model is queried as NFe.
        If vChave.DFeModelo = "65" Then modelo = "NFCe"

        Dim vConsultaReg As String = ""
        vConsultaReg &= "<Consulta>"
        vConsultaReg &= "<ModeloDocumento>" & modelo & "</ModeloDocumento>"
        vConsultaReg &= "<Versao>4.0</Versao>"
        vConsultaReg &= "<tpAmb>1</tpAmb>"
        vConsultaReg &= "<CnpjEmpresa>" & vChave.CNPJNum & "</CnpjEmpresa>"
        ' Both company and emitter are the CNPJ taken from the key itself.
        vConsultaReg &= "<CnpjEmissor>" & vChave.CNPJNum & "</CnpjEmissor>"
        vConsultaReg &= "<ChaveAcesso>" & vChave.ChaveNum & "</ChaveAcesso>"
        vConsultaReg &= "<EmitidoRecebido>E</EmitidoRecebido>"
        vConsultaReg &= "</Consulta>"

        ' Doc_PNxml, Doc_PNParametros and this key are instance state, so all are set before the
        ' instance is passed on. The previous Doc_PNxml is lost, and a later Envia_DFe on this
        ' instance would send this query instead.
        ChaveMigrateComunicacao = vChaveAcesso

        Me.Doc_PNxml = cXML.Str2XDocument(vConsultaReg)

        ' Requests situation, full XML and events, with no PDF or links.
        Dim vConsultaRegPar As String = "<ParametrosConsulta><Situacao>S</Situacao><XMLCompleto>S</XMLCompleto><XMLLink>N</XMLLink><PDFBase64>N</PDFBase64><PDFLink>N</PDFLink><Eventos>S</Eventos></ParametrosConsulta>"
        Me.Doc_PNParametros = cXML.Str2XDocument(vConsultaRegPar)

        wsMigrate.EnviaConectorMigrate(Me)

        Return True

    End Function

    ''' <summary>
    ''' Builds a distribution request with fixed emitter, key and environment values, and stores it
    ''' in Doc_PNxml alongside a fixed communication key. It then passes the instance to
    ''' wsMigrate.EnviaConectorMigrate and returns no result to the caller.
    ''' </summary>
    Sub Solicita_DFeFornecedor()

        Dim vConsultaReg As String = ""
        vConsultaReg &= "<DistribuicaoDFe>"
        vConsultaReg &= "<ModeloDocumento>NFe</ModeloDocumento>"
        vConsultaReg &= "<Versao>1.01</Versao>"
        vConsultaReg &= "<CNPJEmissor>11222333000181</CNPJEmissor>"
        vConsultaReg &= "<tpAmb>1</tpAmb>"
        vConsultaReg &= "<UsarUltimoNSU>N</UsarUltimoNSU>"
        vConsultaReg &= "<chaAcesso>35220111222333000181550010000000011000000010</chaAcesso>"
        vConsultaReg &= "</DistribuicaoDFe>"
        Me.Doc_PNxml = cXML.Str2XDocument(vConsultaReg)
        ChaveMigrateComunicacao = "YOUR_MIGRATE_KEY"
        wsMigrate.EnviaConectorMigrate(Me)

    End Sub

End Class
