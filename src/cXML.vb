' Parses, searches and builds XML with System.Xml and LINQ to XML, mainly for electronic fiscal
' documents in the portalfiscal "nfe" namespace. Static readers turn text, Base64 or files into an
' XmlDocument, returning Nothing on failure wherever a Try wraps the parse. The checks copy the
' input document and then use XML_SelectNode, a depth-first search by name, to find the access
' key. An instance works as a builder: New prepares a writer, the node calls write to it, and
' XML_Finalize parses the result into vDocXML. The remaining helpers convert between the
' XmlDocument and XDocument models.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Xml.Linq

Public Class cXML

    Public vDocXML As XmlDocument

    ''' <summary>
    ''' Held per instance. Every New creates them, so builder calls on an instance go to that
    ''' instance's own writer.
    ''' </summary>
    Private vXMLStringBuilder As StringBuilder
    Private vXMLWriter As XmlWriter

    Public Sub New()
        XML_New()
    End Sub

#Region "XML"
    ''' <summary>
    ''' LoadXml throws on malformed text; unlike the Base64 reader, this one does not catch.
    ''' </summary>
    Public Shared Function LeXMLfromTXT(ByVal vXMLTXT As String) As XmlDocument

        Dim vXMLDoc As New XmlDocument()

        vXMLDoc.LoadXml(vXMLTXT)

        Return vXMLDoc

    End Function
    Public Sub LeXMLfromFile(ByVal vFile As String)
        vDocXML = New XmlDocument()
        vDocXML.Load(vFile)
    End Sub

    ''' <summary>
    ''' The Base64 text is decoded as UTF-8. If an NFe or nfeProc tag starts exactly at character
    ''' 42, Mid keeps the text from that character, dropping the first 41 characters before parsing.
    ''' </summary>
    Public Shared Function LeXMLfromBase64(ByVal vXMLTXTBase64 As String) As XmlDocument

        Dim data As Byte() = Convert.FromBase64String(vXMLTXTBase64)
        Dim vXMLTXT As String = Encoding.UTF8.GetString(data)
        If InStr(vXMLTXT, "<NFe xmlns=") = 42 Then
            vXMLTXT = Mid(vXMLTXT, 42)
        End If
        If InStr(vXMLTXT, "<nfeProc versao") = 42 Then
            vXMLTXT = Mid(vXMLTXT, 42)
        End If

        Dim vXMLDoc As New XmlDocument()
        Try
            vXMLDoc.LoadXml(vXMLTXT)
        Catch ex As Exception
            Return Nothing
        End Try


        Return vXMLDoc

    End Function
    ''' <summary>
    ''' Depth-first and case-insensitive. varPosicao counts matches only among the direct children
    ''' of varNode. A child whose name matches is never searched inside. A non-matching child's
    ''' subtree is searched with position 1 before later siblings, so a deep match in an earlier
    ''' sibling wins over a direct child that comes later.
    ''' </summary>
    Public Shared Function XML_SelectNode(ByVal varNode As XmlNode, ByVal varNome As String, Optional ByVal varPosicao As Integer = 1) As XmlNode
        Dim varPos As Integer = 0

        If IsNothing(varNode) Then Return Nothing

        For i = 0 To varNode.ChildNodes.Count - 1
            If varNode.ChildNodes(i).Name.ToLower = varNome.ToLower Then
                varPos = varPos + 1
                If varPos = varPosicao Then
                    Return varNode.ChildNodes(i)
                End If
            Else
                If varNode.ChildNodes(i).HasChildNodes Then
                    Dim retNode = XML_SelectNode(varNode.ChildNodes(i), varNome)
                    If Not IsNothing(retNode) Then
                        Return retNode
                    End If
                End If
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Works on raw text, not parsed XML. It skips vPosicao closing tags, then returns the text
    ''' from the first "&lt;tag&gt;" or "&lt;tag " to the next closing tag. Example:
    ''' "&lt;a&gt;&lt;b&gt;1&lt;/b&gt;&lt;b x='2'&gt;2&lt;/b&gt;&lt;/a&gt;" with tag "b" and
    ''' position 1 skips past the first "&lt;/b&gt;". Only "&lt;b " matches, so the result is "&lt;b
    ''' x='2'&gt;2&lt;/b&gt;".
    ''' </summary>
    Public Shared Function Get_XMLNodebyTag(ByVal vHtmlNode As String, ByVal vTag As String, Optional ByVal vPosicao As Integer = 0) As String
        Dim vPos As Integer
        Dim vPosMSG As Integer
        vTag = "<" & vTag.Replace("<", "").Replace(">", "") & ">"
        Dim vTagClose = vTag.Replace("<", "</")
        Dim varRet As String = vHtmlNode.ToString
        Dim varViewNext As String = varRet

        For i = 1 To vPosicao
            vPos = InStr(varViewNext, vTagClose)
            If vPos = 0 Then Return Nothing
            varViewNext = Mid(varViewNext, vPos + vTagClose.Length, varViewNext.Length)
            varRet = varViewNext
            varViewNext = varRet
        Next

        vPos = InStr(varRet, vTag)
        vPosMSG = InStr(varRet, vTag.Replace(">", " "))
        If vPos = 0 And vPosMSG = 0 Then Return Nothing
        ' And binds tighter than Or here, so the attribute form is taken when it comes first or
        ' when plain "<tag>" was not found.
        If vPosMSG > 0 And vPosMSG < vPos Or vPos = 0 Then vPos = vPosMSG

        varViewNext = Mid(varRet, vPos, varRet.Length)
        vPos = InStr(varViewNext, vTagClose)
        If vPos = 0 Then Return Nothing
        varViewNext = Mid(varViewNext, 1, vPos + vTagClose.Length - 1)
        varRet = varViewNext
        Return varRet

    End Function
    ''' <summary>
    ''' Example: selected "&lt;b&gt;12&lt;/b&gt;" loses everything up to the first "&gt;", giving
    ''' "12&lt;/b&gt;". Then the 4-character "&lt;/b&gt;" is cut off, leaving "12".
    ''' "&lt;b&gt;&lt;/b&gt;" leaves exactly the close tag, so the result is "".
    ''' </summary>
    Public Shared Function Get_InnerText(ByVal vHtmlNode As String, ByVal vTag As String) As String

        Dim varSelected As String
        varSelected = Get_XMLNodebyTag(vHtmlNode, vTag)
        If IsNothing(varSelected) Then Return Nothing

        vHtmlNode = varSelected

        Dim varPos As Integer
        Dim varRet As String
        vTag = "<" & vTag.Replace("<", "").Replace(">", "") & ">"
        Dim vTagClose = vTag.Replace("<", "</")

        varRet = Mid(vHtmlNode, InStr(vHtmlNode, ">") + 1, vHtmlNode.Length)
        If varRet.Length - vTagClose.Length > 0 Then
            varRet = Mid(varRet, 1, varRet.Length - vTagClose.Length)
        Else
            varRet = ""
        End If
        Return varRet

    End Function


    ''' <summary>
    ''' Returns False when LeiaDFe cannot load the file; otherwise the document overload decides.
    ''' </summary>
    Public Shared Function Confere_DFe(ByVal vPath As String, Optional ByRef varChave As String = "") As Boolean
        'Path é um caminho físico
        Dim vXMLDFe As XmlDocument = LeiaDFe(vPath)
        If IsNothing(vXMLDFe) Then Return False

        Return Confere_DFe(vXMLDFe, varChave)

    End Function

    ''' <summary>
    ''' True when an ide element exists under nfeProc/NFe/infNFe or NFe/infNFe in the nfe namespace.
    ''' varChave is then taken from the first chNFe element, or else from infNFe's Id attribute
    ''' passed through cFormat.Somente_Numero. If neither is found, the result is still True and
    ''' varChave is unchanged.
    ''' </summary>
    Public Shared Function Confere_DFe(ByVal vXMLDFe As XmlDocument, Optional ByRef varChave As String = "") As Boolean


        Dim v_Doc As New XmlDocument
        Dim v_gNsMgr As XmlNamespaceManager = New XmlNamespaceManager(v_Doc.NameTable)
        v_gNsMgr.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")

        Dim varNodeDFe As XmlNode
        Dim varPathNodes As String

        Try
            ' Reloading into v_Doc puts the nodes in the name table that v_gNsMgr was built on, so
            ' the namespace-qualified XPath queries resolve.
            v_Doc.LoadXml(vXMLDFe.InnerXml)
        Catch ex As Exception
            Return False
        End Try

        varPathNodes = "nfe:nfeProc/"

        varNodeDFe = v_Doc.SelectSingleNode(varPathNodes & "nfe:NFe/nfe:infNFe/nfe:ide", v_gNsMgr)
        If varNodeDFe Is Nothing Then
            varPathNodes = ""
            varNodeDFe = v_Doc.SelectSingleNode("nfe:NFe/nfe:infNFe/nfe:ide", v_gNsMgr)
        End If

        If varNodeDFe Is Nothing Then Return False

        varNodeDFe = XML_SelectNode(v_Doc, "chNFe")
        If Not IsNothing(varNodeDFe) Then
            varChave = varNodeDFe.InnerText
        Else
            varNodeDFe = XML_SelectNode(v_Doc, "infNFe")
            If Not IsNothing(varNodeDFe) Then
                varChave = cFormat.Somente_Numero(varNodeDFe.Attributes("Id").InnerText, "")
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Needs a procEventoNFe element anywhere in the document, matched by name without namespace.
    ''' The key is then read the same way as in Confere_DFe.
    ''' </summary>
    Public Shared Function Confere_CCe(ByVal vXMLDFe As XmlDocument, Optional ByRef varChave As String = "") As Boolean


        Dim v_Doc As New XmlDocument

        Dim varNodeDFe As XmlNode

        Try
            v_Doc.LoadXml(vXMLDFe.InnerXml)
        Catch ex As Exception
            Return False
        End Try

        varNodeDFe = XML_SelectNode(v_Doc, "procEventoNFe")
        If varNodeDFe Is Nothing Then Return False

        varNodeDFe = XML_SelectNode(v_Doc, "chNFe")
        If Not IsNothing(varNodeDFe) Then
            varChave = varNodeDFe.InnerText
        Else
            varNodeDFe = XML_SelectNode(v_Doc, "infNFe")
            If Not IsNothing(varNodeDFe) Then
                varChave = cFormat.Somente_Numero(varNodeDFe.Attributes("Id").InnerText, "")
            End If
        End If

        Return True

    End Function


#Region "Biblioteca de criação de XML"

    ''' <summary>
    ''' CloseOutput and Indent shape the writer that XML_Finalize later closes. Each New gets a
    ''' fresh document, builder and writer.
    ''' </summary>
    Private Sub XML_New()
        vDocXML = New XmlDocument()

        vXMLStringBuilder = New StringBuilder()

        Dim xmlWSets As New XmlWriterSettings()
        xmlWSets.Indent = True
        xmlWSets.CloseOutput = True

        vXMLWriter = XmlWriter.Create(vXMLStringBuilder, xmlWSets)

    End Sub

    ''' <summary>
    ''' Start and end calls must pair up before XML_Finalize; each XML_EndNode closes the innermost
    ''' open element.
    ''' </summary>
    Public Sub XML_AddNode(ByVal vNode As String)
        vXMLWriter.WriteStartElement(vNode)
    End Sub

    Public Sub XML_ElementStr(ByVal vNode As String, ByVal vValor As String)
        vXMLWriter.WriteElementString(vNode, vValor)
    End Sub

    Public Sub XML_EndNode()
        vXMLWriter.WriteEndElement()
    End Sub

    ''' <summary>
    ''' Closing the writer flushes it into the StringBuilder, and the text is then parsed into
    ''' vDocXML. After this call the writer is closed and cannot take more node calls, so an
    ''' instance builds one document.
    ''' </summary>
    Public Function XML_Finalize() As XmlDocument

        vXMLWriter.Close()
        vDocXML.LoadXml(vXMLStringBuilder.ToString())
        Return vDocXML

    End Function


    ''' <summary>
    ''' Shows the call order for the builder; the result has a Root element holding TagTeste with
    ''' text 454.
    ''' </summary>
    Private Sub TESTE_Modelo()
        Dim xtst As New cXML

        xtst.XML_AddNode("Root")
        xtst.XML_ElementStr("TagTeste", "454")
        xtst.XML_EndNode()

        Dim vXml As XmlDocument = xtst.XML_Finalize()

    End Sub

    ''' <summary>
    ''' Returns the root element; the node still belongs to the temporary document that parsed it.
    ''' </summary>
    Public Shared Function XMLStr2XmlNode(ByVal varString As String) As XmlNode
        Dim varXMLDoc As New XmlDocument()
        varXMLDoc.LoadXml(varString)
        Dim varNode As XmlNode
        varNode = varXMLDoc.DocumentElement
        Return varNode
    End Function

    Public Shared Function XmlDocument2XDocument(ByVal varXmlDocument As XmlDocument) As XDocument

        Dim varNR As New XmlNodeReader(varXmlDocument)
        ' Moves the reader onto the root element, past prolog nodes such as the declaration, so
        ' the XDocument is loaded from the element content.
        varNR.MoveToContent()
        Dim varXDoc As XDocument
        Try
            varXDoc = XDocument.Load(varNR)
        Catch ex As Exception
            Return Nothing
        End Try
        Return varXDoc
    End Function
    ''' <summary>
    ''' Load exceptions are not caught here and reach the caller.
    ''' </summary>
    Public Shared Function XDocument2XmlDocument(ByVal varXDocument As XDocument) As XmlDocument

        Dim varXmlDocument As New XmlDocument()
        Dim varNR As XmlReader = varXDocument.CreateReader
        varXmlDocument.Load(varNR)
        Return varXmlDocument

    End Function

    ''' <summary>
    ''' Requires a document with a root element; the element is round-tripped through its OuterXml
    ''' text.
    ''' </summary>
    Public Shared Function XmlDocument2XElement(ByVal varXml As XmlDocument) As XElement

        Dim varNodeDFe As XmlNode = varXml.DocumentElement

        Dim varElem As XElement
        varElem = XElement.Parse(varNodeDFe.OuterXml)

        Return varElem

    End Function
    Public Shared Function XmlNode2XElement(ByVal varNodeIDE As XmlNode) As XElement

        Dim varElem As XElement
        varElem = XElement.Parse(varNodeIDE.OuterXml)
        Return varElem

    End Function

    ''' <summary>
    ''' Returns Nothing on a parse failure, or when XmlDocument2XDocument returns Nothing.
    ''' </summary>
    Public Shared Function Str2XDocument(ByVal vXMLTXT As String) As XDocument

        Dim varXmlDocument As New XmlDocument
        Dim varXDocument As XDocument

        Try
            varXmlDocument.LoadXml(vXMLTXT)
        Catch ex As Exception
            Return Nothing
        End Try

        varXDocument = XmlDocument2XDocument(varXmlDocument)
        Return varXDocument

    End Function

    ''' <summary>
    ''' Load accepts a path or URI. A missing file or malformed XML makes this return Nothing
    ''' instead of throwing.
    ''' </summary>
    Public Shared Function LeiaDFe(ByVal varPathXML As String) As XmlDocument

        Dim v_Doc As New XmlDocument
        Dim v_gNsMgr As XmlNamespaceManager = New XmlNamespaceManager(v_Doc.NameTable)
        v_gNsMgr.AddNamespace("nfe", "http://www.portalfiscal.inf.br/nfe")

        Try
            v_Doc.Load(varPathXML)
            Return v_Doc
        Catch ex As Exception
            Return Nothing
        End Try

    End Function


#End Region


#End Region

End Class
