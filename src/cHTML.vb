' Fetches page text over HTTP and pulls pieces out of HTML, either by HtmlAgilityPack parsing or
' by plain string search. CreateDocument is the parsing entry point for the id and class lookups.
' Get_HtmlNodebyTag scans raw text for a tag, and Get_InnerText strips the outer tags from its
' result. The style helpers read one property from an inline style attribute. Lookups that find
' nothing return Nothing, or a caller-supplied default for attribute and style values.
Imports System.Net

Public Class cHTML

    ''' <summary>
    ''' Synchronous GET that returns the whole body, or Nothing on any failure. For an HTTP error
    ''' the error response is closed so its connection is released.
    ''' </summary>
    Public Shared Function GetHTMLFromURL(ByVal URLWSDL As String) As String
        Dim urlAddress = URLWSDL
        Dim request = WebRequest.Create(New Uri(urlAddress))

        Dim jsonString As String

        Try

            Using response = request.GetResponse()
                Using responseStream = response.GetResponseStream()
                    Using reader = New IO.StreamReader(responseStream)
                        jsonString = reader.ReadToEnd()
                    End Using
                End Using
            End Using

        Catch ex As WebException
            If ex.Response IsNot Nothing Then ex.Response.Close()
            Return Nothing
        Catch ex As Exception
            Return Nothing
        End Try

        Return jsonString

    End Function

    Public Shared Function CreateDocument(ByVal varTextoHTML As String) As HtmlAgilityPack.HtmlDocument
        Dim varHtmlDoc As New HtmlAgilityPack.HtmlDocument
        varHtmlDoc.LoadHtml(varTextoHTML)

        Return varHtmlDoc

    End Function

    ''' <summary>
    ''' Returns the first top-level node of the parsed fragment, so leading whitespace gives a text
    ''' node rather than the element; returns Nothing if parsing throws.
    ''' </summary>
    Public Shared Function CreateNode(ByVal varTextoDiv As String) As HtmlAgilityPack.HtmlNode
        Try
            Dim vHtmlDoc As New HtmlAgilityPack.HtmlDocument
            vHtmlDoc.LoadHtml(varTextoDiv)
            Return vHtmlDoc.DocumentNode.FirstChild
        Catch ex As Exception
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Delegates to the string overload; an element with no style attribute yields the default.
    ''' </summary>
    Public Shared Function GetStyleValue(ByVal varNode As HtmlAgilityPack.HtmlNode, ByVal propName As String, Optional ByVal varValorDefault As String = "") As String
        If IsNothing(varNode.Attributes("style")) Then Return varValorDefault
        Return GetStyleValue(varNode.Attributes("style").Value, propName, varValorDefault)
    End Function

    ''' <summary>
    ''' Example: style "font-size: 12px; color:red" with "color" gives "red". The added ";" ends the
    ''' last declaration, the slice from the name to the next ";" is "color:red", and the text after
    ''' ":" is trimmed. An absent property or an empty value gives the default.
    ''' </summary>
    Public Shared Function GetStyleValue(ByVal tagStyle As String, ByVal propName As String, Optional ByVal varValorDefault As String = "") As String
        Dim vRetorno As String = varValorDefault
        tagStyle &= ";"
        Dim vIdx As Integer = IndexOfStyleName(tagStyle, propName)
        If vIdx >= 0 Then
            Dim vNode As String = tagStyle.Substring(vIdx, tagStyle.Length - vIdx)
            vRetorno = Left(vNode, InStr(vNode, ";") - 1)
            vRetorno = Trim(Mid(vRetorno, InStr(vNode, ":") + 1, 999))
        End If
        If vRetorno = "" Then vRetorno = varValorDefault
        Return vRetorno
    End Function

    ''' <summary>
    ''' Returns the first occurrence of propName at the start of the text or after ";" or
    ''' whitespace, so "color" is not found inside "background-color"; returns -1 when there is
    ''' none.
    ''' </summary>
    Private Shared Function IndexOfStyleName(ByVal tagStyle As String, ByVal propName As String) As Integer
        Dim vIdx As Integer = tagStyle.IndexOf(propName)
        Do While vIdx > 0 AndAlso Not (tagStyle(vIdx - 1) = ";"c OrElse Char.IsWhiteSpace(tagStyle(vIdx - 1)))
            vIdx = tagStyle.IndexOf(propName, vIdx + 1)
        Loop
        Return vIdx
    End Function

    Public Shared Function Get_HtmlNodebyId(ByVal vHtmlDoc As String, ByVal vNodeID As String) As String
        Dim var_HtmlDoc = CreateDocument(vHtmlDoc)
        Return Get_HtmlNodebyId(var_HtmlDoc, vNodeID)
    End Function

    ''' <summary>
    ''' Uses the parsed id index first. If that finds nothing, it searches a lowercased copy of the
    ''' text for id=" or name=" followed by the value, so the fallback result is lowercase and a
    ''' longer value beginning with vNodeID also matches.
    ''' </summary>
    Public Shared Function Get_HtmlNodebyId(ByVal vHtmlDoc As HtmlAgilityPack.HtmlDocument, ByVal vNodeID As String) As String
        Dim vRetorno As String = ""
        Dim vNode As HtmlAgilityPack.HtmlNode = vHtmlDoc.GetElementbyId(vNodeID)

        If IsNothing(vNode) Then
            'tenta encontrar de qualquer maneira...
            Dim varStringBusca As String = vHtmlDoc.DocumentNode.InnerHtml.ToLower

            vNodeID = vNodeID.ToLower

            Dim varPos As Int32 = 0
            If InStr(varStringBusca, "id=""" & vNodeID) Then
                varPos = InStr(varStringBusca, "id=""" & vNodeID)
            Else
                If InStr(varStringBusca, "name=""" & vNodeID) Then
                    varPos = InStr(varStringBusca, "name=""" & vNodeID)
                End If
            End If

            If varPos = 0 Then Return Nothing

            Dim varString As String = ""
            Dim varStringFechamento As String = ""
            Dim varChar As String

            ' Walks back from the attribute to the "<" that opens its element.
            Do
                varChar = Mid(varStringBusca, varPos, 1)
                If varChar = "<" Then Exit Do
                varPos -= 1
            Loop

            vRetorno = Mid(varStringBusca, varPos, varStringBusca.Length)

            ' Reads the opening tag up to ">"; at the first space the tag name read so far becomes
            ' the closing tag, so "<div" gives "</div>".
            Do
                varChar = Mid(varStringBusca, varPos, 1)
                If varChar = " " AndAlso varStringFechamento = "" Then
                    varStringFechamento = varString.Replace("<", "</") & ">"
                End If
                If varChar = ">" Then
                    varString &= varChar
                    Exit Do
                End If
                varString &= varChar
                varPos += 1
            Loop

            If varStringFechamento = "" Then
                varStringFechamento = varString.Replace("<", "</")
            End If

            ' Cuts at the first closing tag of that name after the element's start.
            vRetorno = Mid(vRetorno, 1, InStr(vRetorno, varStringFechamento) + varStringFechamento.Length - 1)
        Else
            vRetorno = vNode.OuterHtml
        End If

        Return vRetorno
    End Function

    ''' <summary>
    ''' Text search that skips vPosicao closing tags, then takes the earlier of "&lt;tag&gt;" and
    ''' "&lt;tag " and returns through the next closing tag. Example: vTag "td" with vPosicao 1 on
    ''' "&lt;td&gt;a&lt;/td&gt;&lt;td x&gt;b&lt;/td&gt;" returns "&lt;td x&gt;b&lt;/td&gt;".
    ''' </summary>
    Public Shared Function Get_HtmlNodebyTag(ByVal vHtmlNode As String, ByVal vTag As String, Optional ByVal vPosicao As Integer = 0) As String
        Dim varPos As Int32
        Dim varPos2 As Int32
        Dim varStringTagClose As String

        vTag = "<" & vTag.Replace("<", "").Replace(">", "") & ">"
        varStringTagClose = vTag.Replace("<", "</")

        Dim varString As String = vHtmlNode.ToString
        Dim vNode As String
        vNode = varString


        For vCont As Integer = 1 To vPosicao 'Pular as ocorrências, conforme posição inserida
            varPos = InStr(vNode, varStringTagClose) 'Aqui verifica se existe fechamento da tag buscada, caso contrário, já retorna "Nothing"
            If varPos = 0 Then Return Nothing

            vNode = Mid(vNode, varPos + varStringTagClose.Length, vNode.Length) 'Caso exista a tag fechada, busca recursivamente até chegar na posição inserida
            varString = vNode
            vNode = varString
        Next

        varPos = InStr(varString, vTag) 'Aqui já começa a busca na tag findada, e pega a primeira ocorrência do final da string
        varPos2 = InStr(varString, vTag.Replace(">", " ")) 'Aqui já começa a busca na tag findada, e pega a primeira ocorrência do final da string

        If varPos = 0 And varPos2 = 0 Then Return Nothing

        ' Keeps the earlier of the two forms, or whichever one was found.
        If (varPos2 > 0 And varPos2 < varPos) Or varPos = 0 Then varPos = varPos2

        vNode = Mid(varString, varPos, varString.Length)

        varPos = InStr(vNode, varStringTagClose) 'Aqui já começa a busca na tag findada, e pega a primeira ocorrência do final da string
        If varPos = 0 Then Return Nothing

        vNode = Mid(vNode, 1, varPos + varStringTagClose.Length - 1)

        varString = vNode

        Return varString

    End Function

    Public Shared Function Get_HtmlNodebyTagClass(ByVal vHtmlString As String, ByVal vTag As String, ByVal vClass As String, Optional ByVal vPosicao As Integer = 0) As String
        Dim var_HtmlDoc = CreateDocument(vHtmlString)

        ' Matches the class attribute as a whole string, so an element with several classes needs
        ' them in the same order and spacing. vPosicao picks the match in document order, 0 being
        ' the first.
        Dim varNode As HtmlAgilityPack.HtmlNode = var_HtmlDoc.DocumentNode.SelectSingleNode("(//" & vTag & "[@class='" & vClass & "'])[" & vPosicao + 1 & "]")

        ' Nothing when no element matches; otherwise the inner HTML, without the element's own
        ' tags.
        If IsNothing(varNode) Then Return Nothing

        Return varNode.InnerHtml.ToString
    End Function

    ''' <summary>
    ''' Takes the first vTag element through Get_HtmlNodebyTag and strips its opening and closing
    ''' tags. Example: "&lt;b&gt;hi&lt;/b&gt;" gives "hi", and "&lt;b&gt;&lt;/b&gt;" gives "".
    ''' </summary>
    Public Shared Function Get_InnerText(ByVal vHtmlNode As String, ByVal vTag As String) As String
        Dim varStringTagClose As String
        Dim varNodeString As String

        Dim varRetorno As String
        varRetorno = Get_HtmlNodebyTag(vHtmlNode, vTag, 0)

        If IsNothing(varRetorno) Then Return Nothing

        vHtmlNode = varRetorno
        vTag = "<" & vTag.Replace("<", "").Replace(">", "") & ">"
        varStringTagClose = vTag.Replace("<", "</")

        varNodeString = Mid(vHtmlNode, InStr(vHtmlNode, ">") + 1, vHtmlNode.Length)

        If varNodeString.Length - varStringTagClose.Length > 0 Then
            varNodeString = Mid(varNodeString, 1, varNodeString.Length - varStringTagClose.Length)
        Else
            varNodeString = ""
        End If

        Return varNodeString
    End Function

    ''' <summary>
    ''' An absent attribute yields the default, but an attribute that is present and empty returns
    ''' "", unlike GetStyleValue.
    ''' </summary>
    Public Shared Function GetAttribute(ByVal varNode As HtmlAgilityPack.HtmlNode, ByVal varAtributo As String, Optional ByVal varValorDefault As String = "") As String
        If IsNothing(varNode.Attributes(varAtributo)) Then Return varValorDefault
        Return varNode.Attributes(varAtributo).Value
    End Function

End Class
