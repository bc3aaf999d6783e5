' Reads an electronic invoice XML file and a correction-letter event XML file into the class's
' in-memory structures, and posts the invoice data as JSON to send it by e-mail. LeiaXML loads the
' invoice and works out whether it is wrapped in nfeProc or starts at the NFe root. It then fills
' the sections in a fixed order: identification, total, emitter, recipient, key and protocol,
' transporter, taxes, duplicates, additional information, products and payments, handing several
' sections to helper methods. Enviar_Email reads the key, recipient e-mail, emitter name, issue
' date, total and number that LeiaXML stores, so it only has data to send after a successful read.
' Both readers use Conector.Path_DocumentoXML as the file path and call CrieNovaEstruturaClasses
' first when Conector is Nothing.
Imports System.Xml
Imports System.IO
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Partial Public Class NFe_VeltaTia
    Implements IDisposable

    'Modulo IDE
    ''' <summary>
    ''' Fills the in-memory structures from one invoice file. It returns False only when the file
    ''' cannot be loaded or has no ide node; after that, fields are filled in as they are read.
    ''' </summary>
    Public Function LeiaXML(Optional varPathClienteXML As String = "") As Boolean
        ' Conector is needed on the next lines, so the structure builder runs first whenever it
        ' has not been created yet.
        If IsNothing(Me.Conector) Then CrieNovaEstruturaClasses()
        ' An empty argument keeps the path already stored in Conector, so a caller can set
        ' Path_DocumentoXML beforehand and call with no argument.
        If (Not varPathClienteXML = "") Then
            Me.Conector.Path_DocumentoXML = varPathClienteXML
        End If
        Dim xmlETNFe As XmlDocument = New XmlDocument()
        ' With no resolver, external DTDs or entities referenced by the file are not fetched while
        ' it loads.
        xmlETNFe.XmlResolver = Nothing
        Dim nameSpaceManager As XmlNamespaceManager = New XmlNamespaceManager(xmlETNFe.NameTable)
        ' Every XPath below uses the nfe prefix bound to the invoice namespace; unprefixed names
        ' would not match the namespaced elements.
        nameSpaceManager.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")
        Try
            ' Any load failure, such as a missing file or malformed XML, ends the read with False
            ' before any field is touched.
            xmlETNFe.Load(Me.Conector.Path_DocumentoXML)
        Catch ex As Exception
            Return False
        End Try
        ' caminho prefixes every later query. It starts as the nfeProc wrapper; if ide is not
        ' found under it, caminho becomes empty. For example, ide is first sought at
        ' nfe:nfeProc/nfe:NFe/nfe:infNFe/nfe:ide and then at nfe:NFe/nfe:infNFe/nfe:ide.
        Dim caminho As String = "nfe:nfeProc/"
        Dim xmlNoNFE As XmlNode
        'Pegue as informações do I.D.E 
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:ide", nameSpaceManager)
        If xmlNoNFE Is Nothing Then
            caminho = ""
            xmlNoNFE = xmlETNFe.SelectSingleNode("nfe:NFe/nfe:infNFe/nfe:ide", nameSpaceManager)
        End If

        If xmlNoNFE Is Nothing Then Return False
        ' When verProc cannot be selected, the exception is swallowed and the following check
        ' stores an empty string if the field is still Nothing.
        Try
            Me.NFeIDE.verProc = cXML.XML_SelectNode(xmlNoNFE, "verProc", 1).InnerText
        Catch ex As Exception

        End Try
        If IsNothing(Me.NFeIDE.verProc) Then
            Me.NFeIDE.verProc = ""
        End If
        ' These reads go by child position inside ide, not by element name, so they depend on
        ' element order: 2 nature of operation, 3 document type, 4 series, 5 number, 6 issue date.
        Me.NFeIDE.NaturezaOp = xmlNoNFE.ChildNodes(2).InnerText
        Me.NFeIDE.TipoDoc = xmlNoNFE.ChildNodes(3).InnerText
        Me.NFeIDE.SerieNFe = xmlNoNFE.ChildNodes(4).InnerText
        Me.NFeIDE.NumeroNFe = cFormat.Digito6(xmlNoNFE.ChildNodes(5).InnerText)
        Me.NFeIDE.CodigoNF = cXML.Get_InnerText(xmlNoNFE.InnerXml, "cNF")
        Me.NFeIDE.DataHoraEmissao = xmlNoNFE.ChildNodes(6).InnerText
        ' The T between date and time is replaced by a space so CDate can parse the value, which
        ' is then rewritten as dd/MM/yyyy HH:mm:ss.
        Me.NFeIDE.DataHoraEmissao = Format(CDate(Me.NFeIDE.DataHoraEmissao.Replace("T", " ")), "dd/MM/yyyy HH:mm:ss")
        ' dhSaiEnt is optional. When it sits at position 7, the entry/exit type moves to position
        ' 8; otherwise the type is read from position 7.
        If xmlNoNFE.ChildNodes(7).Name = "dhSaiEnt" Then
            Me.NFeIDE.DataHoraSaida = xmlNoNFE.ChildNodes(7).InnerText
            Me.NFeIDE.DataHoraSaida = Format(CDate(Me.NFeIDE.DataHoraSaida.Replace("T", " ")), "dd/MM/yyyy HH:mm:ss")
            Me.NFeIDE.TipoES = xmlNoNFE.ChildNodes(8).InnerText
        Else
            Me.NFeIDE.TipoES = xmlNoNFE.ChildNodes(7).InnerText
        End If
        'Pegue o QRCode - valido para o Caso do Maranhao
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFeSupl/nfe:qrCode", nameSpaceManager)
        If Not IsNothing(xmlNoNFE) Then Me.NFeIDE.QRCode = xmlNoNFE.InnerText
        'Pegue o valor total da nota
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:total", nameSpaceManager).FirstChild
        ' The note total is taken from child index 8 of the first element under total, again by
        ' position.
        Me.NFeTotalizador.ValorTotalNota = xmlNoNFE.ChildNodes(8).InnerText
        'Emitente
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:emit", nameSpaceManager)
        ' The emitter and recipient nodes are passed to the helpers as selected, even when the
        ' section is absent.
        PegueDadosEmitente(xmlNoNFE, Me.NFeEmitente)
        'Pegue as informações do destinatário
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:dest", nameSpaceManager)
        PegueDadosDestinatario(xmlNoNFE, Me.NFeDestinatario)
        'Pegue o Path da Imagem de Barras
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFeSupl/nfe:qrCode", nameSpaceManager)
        If Not xmlNoNFE Is Nothing Then PathImagemBarras = xmlNoNFE.ChildNodes(0).InnerText
        'Pegue o NUMERO DA CHAVE/PROTOCOLO
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:protNFe/nfe:infProt", nameSpaceManager)
        'Caso seja a NFe Original (protNFe/infProt/chNFe)
        If (Not IsNothing(xmlNoNFE)) Then

            Me.NFeIDE.ChaveDocumento = xmlNoNFE.ChildNodes(2).InnerText
            Me.NFeIDE.NumeroProtocolo = xmlNoNFE.ChildNodes(4).InnerText

        Else
            'Caso seja a NFe Complementar (../infNFe/Id)
            xmlNoNFE = cXML.XML_SelectNode(xmlETNFe, "infNFe", 1)
            Me.NFeIDE.ChaveDocumento = cFormat.Somente_Numero(xmlNoNFE.Attributes("Id").InnerText, "")

        End If


        ' NFe_Chave is built only after either branch has set ChaveDocumento.
        Me.NFeChave = New NFe_Chave(Me.NFeIDE.ChaveDocumento)


        'Pegue os dados do transportador
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:transp", nameSpaceManager)
        ' The transporter helper also receives the document, the prefix and the namespace manager,
        ' so it can run queries of its own beyond the transp node.
        PegueDadosTransportador(xmlNoNFE, Me.NFeTransportador, xmlETNFe, caminho, nameSpaceManager)
        'Pegue os totais
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:total", nameSpaceManager).FirstChild
        'Pegue os dados de impostos
        PegueDadosImpostos(xmlNoNFE)
        'Pegue as duplicatas
        Me.NFeDuplicatas = New List(Of NFeDuplicata)
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:cobr", nameSpaceManager)
        ' The cobr node is passed even when the file has no billing section.
        PegueDadosDuplicatas(xmlNoNFE, Me.NFeDuplicatas)

        'Pegue informacoes complementares
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:infAdic", nameSpaceManager)
        ' Only the first child of infAdic is kept. Its whole text is stored with every '>' turned
        ' into a line break, so "A>B" becomes "A", a CRLF, then "B". This overwrites the value set
        ' just before it.
        If Not xmlNoNFE Is Nothing Then
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:infAdic", nameSpaceManager).FirstChild
            If Not xmlNoNFE Is Nothing Then
                Me.NFeIDE.InformacoesComplementares = xmlNoNFE.ChildNodes(0).InnerText
                Dim auxFormataInformacoes As String = xmlNoNFE.InnerText.Replace(">", vbCrLf)
                Me.NFeIDE.InformacoesComplementares = auxFormataInformacoes
            End If
        End If

        ' Runs after the duplicates are loaded because it receives that list.
        Call ConfigureNumeroProdutosPagina01_NFe(Me.NFeDuplicatas)

        'Pegue os produtos
        Me.NFeProdutos = New List(Of NFeProduto)
        Dim indice As Integer = 1
        ' det items are addressed by 1-based XPath position, and the loop stops at the first
        ' position with no xProd. Item is the position zero-padded to three digits, so item 7
        ' becomes "007".
        Do
            'Verifica se a nota ja acabou
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:xProd", nameSpaceManager)
            If xmlNoNFE Is Nothing Then Exit Do

            Dim d1 As New NFeProduto
            'Item
            d1.Item = Format(indice, "000")
            'Codigo do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:cProd", nameSpaceManager)
            d1.CodigoProduto = xmlNoNFE.InnerText
            'CFOP do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:CFOP", nameSpaceManager)
            d1.CFOP = xmlNoNFE.InnerText
            'Codigo de barras do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:cEAN", nameSpaceManager)
            d1.CodigoBarras = xmlNoNFE.InnerText
            'Descricao do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:xProd", nameSpaceManager)
            d1.Descricao = xmlNoNFE.InnerText
            'NCM do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:NCM", nameSpaceManager)
            d1.NCM = xmlNoNFE.InnerText
            'Unidade do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:uCom", nameSpaceManager)
            d1.Unidade = xmlNoNFE.InnerText
            'Quantidade
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:qCom", nameSpaceManager)
            ' The decimal point is turned into a comma before CDbl, which matches a culture with a
            ' comma decimal separator. A whole quantity like "2.0000" is stored as 2, while "1.5"
            ' becomes "1,500".
            d1.Quantidade = xmlNoNFE.InnerText.Replace(".", ",")
            If CDbl(d1.Quantidade) * 1 = Int(CDbl(d1.Quantidade) * 1) Then
                d1.Quantidade = Int(CDbl(d1.Quantidade) * 1)
            Else
                d1.Quantidade = Format((CDbl(d1.Quantidade) * 1), "0.000")
            End If
            'Valor Unitario
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:vUnCom", nameSpaceManager)
            ' Monetary fields use the same point-to-comma change before cFormat.Moeda. The
            ' optional vOutro, vDesc and vFrete are set only when present; other fields keep their
            ' defaults.
            d1.ValorUnitario = cFormat.Moeda(xmlNoNFE.InnerText.Replace(".", ","), "", -1)
            'Outras Despesas
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:vOutro", nameSpaceManager)
            If Not xmlNoNFE Is Nothing Then d1.OutrasDespesas = cFormat.Moeda(xmlNoNFE.InnerText.Replace(".", ","), "", -1)
            'Desconto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:vDesc", nameSpaceManager)
            If Not xmlNoNFE Is Nothing Then d1.Desconto = cFormat.Moeda(xmlNoNFE.InnerText.Replace(".", ","), "", -1)
            'Frete
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:vFrete", nameSpaceManager)
            If Not xmlNoNFE Is Nothing Then d1.Frete = cFormat.Moeda(xmlNoNFE.InnerText.Replace(".", ","), "", -1)
            'Pega o valor total do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:prod/nfe:vProd", nameSpaceManager)
            d1.ValorTotal = cFormat.Moeda(xmlNoNFE.InnerText.Replace(".", ","), "", -1)
            'Complemento do produto
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:infAdProd", nameSpaceManager)
            If Not xmlNoNFE Is Nothing Then d1.ComplementoProduto = xmlNoNFE.InnerText
            'Pegue as informacoes de impostos 
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:imposto/nfe:ICMS", nameSpaceManager)
            ' The first child of ICMS is the group actually used, and its children are scanned by
            ' name. CST is built by concatenation, with orig assigning and CST or CSOSN appending.
            ' For example, orig "0" with CST "00" gives "000", and orig "0" with CSOSN "102" gives
            ' "0102", provided orig comes first in the group.
            If Not IsNothing(xmlNoNFE) Then

                Dim node As XmlNode = xmlNoNFE.FirstChild
                For Each el As Object In node
                    If el.Name.ToString.ToLower = "orig" Then d1.CST = el.InnerText
                    If el.Name.ToString.ToUpper = "CST" Then d1.CST += el.InnerText
                    If el.Name.ToString.ToUpper = "CSOSN" Then d1.CST += el.InnerText

                    If el.Name = "vBC" Then d1.ICMS_Normal_BaseValor = cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)
                    If el.Name = "vICMSDeson" Then d1.ICMS_Desonerado = cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)
                    ' pICMS alone is converted to Double after formatting; the other ICMS values
                    ' keep cFormat.Moeda's result.
                    If el.Name = "pICMS" Then d1.ICMS_Normal_Perc = CDbl(cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)) * 1
                    If el.Name = "vICMS" Then d1.ICMS_Normal_ValorICMS = cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)
                    If el.Name = "vBCST" Then d1.ICMS_ST_BaseValor = cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)
                    If el.Name = "pICMSST" Then d1.ICMS_ST_Perc = cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)
                    If el.Name = "vICMSST" Then d1.ICMS_ST_ValorICMS = cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)
                    If el.Name = "vFCPST" Then d1.ICMS_FCPST = cFormat.Moeda(el.InnerText.ToString.Replace(".", ","), "", -1)
                Next
            End If
            'Pegue as informacoes de impostos
            xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:det[" & indice & "]/nfe:imposto", nameSpaceManager)

            'Pegue os campos de valores adicionais
            Dim impostosIPI As XmlNode
            impostosIPI = cXML.XML_SelectNode(xmlNoNFE, "IPI", 1)
            If Not IsNothing(impostosIPI) Then
                ' Each IPI field has its own Try, so a missing vIPI still lets pIPI be read, and
                ' the reverse.
                Try
                    d1.ValorIPI = cXML.XML_SelectNode(impostosIPI, "vIPI", 1).InnerText.Replace(".", ",")
                Catch ex As Exception

                End Try
                Try
                    d1.AliqIPI = cXML.XML_SelectNode(impostosIPI, "pIPI", 1).InnerText.Replace(".", ",")
                Catch ex As Exception

                End Try
            End If
            Dim impostosPIS As XmlNode
            impostosPIS = cXML.XML_SelectNode(xmlNoNFE, "PIS", 1)
            If Not IsNothing(impostosPIS) Then
                ' The PIS fields share one Try. If one lookup fails, fields already assigned stay
                ' set and the later ones are skipped; the Cofins block follows the same rule.
                Try
                    d1.CSTPIS = cXML.XML_SelectNode(impostosPIS, "CST", 1).InnerText
                    d1.BasePIS = cXML.XML_SelectNode(impostosPIS, "vBC", 1).InnerText.Replace(".", ",")
                    d1.AliquotaPIS = cXML.XML_SelectNode(impostosPIS, "pPIS", 1).InnerText.Replace(".", ",")
                    d1.ValorPIS = cXML.XML_SelectNode(impostosPIS, "vPIS", 1).InnerText.Replace(".", ",")
                Catch ex As Exception

                End Try
            End If


            Dim impostosCOFINS As XmlNode
            impostosCOFINS = cXML.XML_SelectNode(xmlNoNFE, "Cofins", 1)
            If Not IsNothing(impostosCOFINS) Then
                Try
                    d1.CSTCofins = cXML.XML_SelectNode(impostosCOFINS, "CST", 1).InnerText
                    d1.BaseCofins = cXML.XML_SelectNode(impostosCOFINS, "vBC", 1).InnerText.Replace(".", ",")
                    d1.AliquotaCofins = cXML.XML_SelectNode(impostosCOFINS, "pCOFINS", 1).InnerText.Replace(".", ",")
                    d1.ValorCofins = cXML.XML_SelectNode(impostosCOFINS, "vCOFINS", 1).InnerText.Replace(".", ",")
                Catch ex As Exception

                End Try
            End If
            Me.NFeProdutos.Add(d1)

            indice += 1
        Loop
        'Pegue a forma de Pagametno
        xmlNoNFE = xmlETNFe.SelectSingleNode(caminho & "nfe:NFe/nfe:infNFe/nfe:pag", nameSpaceManager)
        Me.NFePagamentos = New List(Of NFePagamento)
        For Each pagamento As XmlElement In xmlNoNFE
            Dim pg As New NFePagamento
            If pagamento.Name.ToLower = "vtroco" Then
                Me.NFeTotalizador.ValorTroco = cFormat.Moeda(pagamento.InnerText.Replace(".", ","), "", -1)
            Else
                Me.NFeIDE.IndPagamento = cXML.Get_InnerText(pagamento.InnerXml, "indPag")
                pg.IndPagamento = cXML.Get_InnerText(pagamento.InnerXml, "indPag")
                pg.Codigo = cXML.Get_InnerText(pagamento.InnerXml, "tPag")
                ' vPag goes through the same point-to-comma and cFormat.Moeda step and is then
                ' converted to Double.
                pg.Valor = CDbl(cFormat.Moeda(cXML.Get_InnerText(pagamento.InnerXml, "vPag").Replace(".", ","), "", -1))
                ' The tPag code is mapped to a fixed description. Any code not listed here leaves
                ' DescricaoPagamento unset, but the payment is still added.
                If pg.Codigo = "01" Then

                    pg.DescricaoPagamento = "Dinheiro"

                ElseIf pg.Codigo = "02" Then

                    pg.DescricaoPagamento = "Cheque"

                ElseIf pg.Codigo = "03" Then

                    pg.DescricaoPagamento = "Cartão de Crédito"

                ElseIf pg.Codigo = "04" Then

                    pg.DescricaoPagamento = "Cartão de Débito"

                ElseIf pg.Codigo = "05" Then

                    pg.DescricaoPagamento = "Crédito Loja"

                ElseIf pg.Codigo = "10" Then

                    pg.DescricaoPagamento = "Vale Alimentação"

                ElseIf pg.Codigo = "11" Then

                    pg.DescricaoPagamento = "Vale Refeição"

                ElseIf pg.Codigo = "12" Then

                    pg.DescricaoPagamento = "Vale Presente"

                ElseIf pg.Codigo = "13" Then

                    pg.DescricaoPagamento = "Vale Combustível"

                ElseIf pg.Codigo = "15" Then

                    pg.DescricaoPagamento = "Boleto bancário"

                ElseIf pg.Codigo = "16" Then

                    pg.DescricaoPagamento = "Depósito Bancário"


                ElseIf pg.Codigo = "17" Then

                    pg.DescricaoPagamento = "PIX"

                ElseIf pg.Codigo = "18" Then

                    pg.DescricaoPagamento = "Transferência Bancária"

                ElseIf pg.Codigo = "90" Then

                    pg.DescricaoPagamento = "Sem pagamento"

                ElseIf pg.Codigo = "99" Then

                    pg.DescricaoPagamento = "Outros"

                End If
                Me.NFePagamentos.Add(pg)
            End If
        Next



        Return True
    End Function
    ''' <summary>
    ''' An empty argument falls back to the recipient e-mail read by LeiaXML. If that is also empty,
    ''' the method returns False without sending any request.
    ''' </summary>
    Public Function Enviar_Email(Optional ByVal varEmail As String = "", Optional ByVal varOrigem As String = "") As Boolean
        If varEmail = "" Then
            varEmail = Me.NFeDestinatario.E_mail
        End If

        If varEmail = "" Then Return False

        ' The password sent with the request is computed by NFe_Chave from the stored key, so it
        ' follows whatever key the last read produced.
        Dim nFe_Senha As New NFe_Chave(Me.NFeIDE.ChaveDocumento)
        Dim Senha As String = nFe_Senha.Calcula_Senha

        Dim JSonResult As String

        Dim ConsWSAPI As New cConsomeWSAPI
        ConsWSAPI.AddJSon("Chave", Me.NFeIDE.ChaveDocumento)
        ConsWSAPI.AddJSon("Senha", Senha)
        ConsWSAPI.AddJSon("Destinatario", varEmail)
        ConsWSAPI.AddJSon("Origem", varOrigem)
        ' The emitter's trade name is preferred, and the legal name is used only when the trade
        ' name is empty.
        If Not Me.NFeEmitente.NomeFantasia = "" Then
            ConsWSAPI.AddJSon("Emitente", Me.NFeEmitente.NomeFantasia)
        Else
            ConsWSAPI.AddJSon("Emitente", Me.NFeEmitente.Nome)
        End If
        ConsWSAPI.AddJSon("DataEmissao", Me.NFeIDE.DataHoraEmissao)
        ConsWSAPI.AddJSon("Valor", Me.NFeTotalizador.ValorTotalNota)
        ConsWSAPI.AddJSon("Numero", Me.NFeIDE.NumeroNFe)
        ConsWSAPI.URLWSDL = "https://nfe-mail.example/EnviaEmail"
        ' The body is the JSON built from the fields added above, posted as application/json with
        ' 10000 passed as the timeout argument.
        ConsWSAPI.ConteudoBody = ConsWSAPI.GetJSonStr
        JSonResult = ConsWSAPI.SendRequestPOST("application/json", 10000)
        ' No answer, or a response containing "400", counts as a failure. Any other reply returns True.
        If IsNothing(JSonResult) OrElse JSonResult.Contains("400") Then Return False
        Return True
    End Function
    Public Function LeiaCartaC(Optional varPathClienteXML As String = "") As Boolean
        If IsNothing(Me.Conector) Then CrieNovaEstruturaClasses()
        If Not varPathClienteXML = "" Then
            Me.Conector.Path_DocumentoXML = varPathClienteXML
        End If
        Dim xmlETNFe As XmlDocument = New XmlDocument()
        xmlETNFe.XmlResolver = Nothing
        Dim xmlNoNFE As XmlNode = Nothing
        Dim xmlNo As XmlNode = Nothing

        Try
            xmlETNFe.Load(Me.Conector.Path_DocumentoXML)
        Catch ex As Exception
            Return False
        End Try
        ' Only the first evento element is used. A file without one returns False, while a missing
        ' required child such as cOrgao or chNFe throws out of the method.
        xmlNoNFE = cXML.XML_SelectNode(xmlETNFe, "evento", 1)
        If IsNothing(xmlNoNFE) Then Return False
        Dim ev As New NFeEventos
        With ev
            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "cOrgao", 1)
            .Orgao = xmlNo.InnerText
            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "CNPJ", 1)
            .CNPJEmitente = xmlNo.InnerText
            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "chNFe", 1)
            .Chave = xmlNo.InnerText
            ' Series and number are cut from the key by offset: 3 characters from index 22 and 9
            ' from index 25. A key shorter than 34 characters throws here.
            .Serie = xmlNo.InnerText.Substring(22, 3)
            .NumeroNFe = xmlNo.InnerText.Substring(25, 9)
            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "dhEvento", 1)
            .DataEvento = xmlNo.InnerText
            .DataEvento = Format(CDate(.DataEvento.ToString.Replace("T", " ")), "dd/MM/yyyy HH:mm:ss")
            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "descEvento", 1)
            .DescricaoEvento = xmlNo.InnerText
            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "xCorrecao", 1)
            .DescricaoCorrecao = xmlNo.InnerText
            ' The protocol comes from the retEvento section. CNPJDest is optional there and is set
            ' only when present.
            xmlNoNFE = cXML.XML_SelectNode(xmlETNFe, "retEvento", 1)

            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "nProt", 1)
            .Protocolo = xmlNo.InnerText

            xmlNo = cXML.XML_SelectNode(xmlNoNFE, "CNPJDest", 1)
            If Not IsNothing(xmlNo) Then .CNPJDestinatario = xmlNo.InnerText

        End With
        ' The event is appended rather than replacing earlier ones, so repeated calls accumulate
        ' entries in NFeEventos.
        Me.NFeEventos.Add(ev)
        Return True
    End Function

End Class
