Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' Objeto JSON simples sobre Newtonsoft.Json: monta pares chave/valor (AddJSon, GetJSonStr) e lê
''' valores de um texto JSON (GetJSonValue). Um texto que é uma lista ("[...]") fica em vJArray.
''' Valores simples voltam como texto; objetos e listas voltam como texto JSON; chave ausente
''' volta Nothing.
''' </summary>
Public Class cJSon

    Public vJObject As New JObject
    Public vJArray As New JArray

    Public Sub New()
    End Sub

    Public Sub New(ByVal varJSon As Object)
        If IsNothing(varJSon) OrElse IsDBNull(varJSon) Then Exit Sub
        If TypeOf varJSon Is JToken Then
            Carrega(CType(varJSon, JToken))
        ElseIf TypeOf varJSon Is cJSon Then
            vJObject = CType(varJSon, cJSon).vJObject
            vJArray = CType(varJSon, cJSon).vJArray
        Else
            Carrega(Ler(CStr(varJSon)))
        End If
    End Sub

    Private Sub Carrega(ByVal varToken As JToken)
        If TypeOf varToken Is JObject Then vJObject = CType(varToken, JObject)
        If TypeOf varToken Is JArray Then vJArray = CType(varToken, JArray)
    End Sub

    ''' <summary>
    ''' Lê o texto sem converter datas, para que "2024-01-15" volte como foi enviado.
    ''' </summary>
    Private Shared Function Ler(ByVal varJSon As String) As JToken
        If IsNothing(varJSon) OrElse varJSon.Trim = "" Then Return Nothing
        Try
            Using vLeitor As New JsonTextReader(New IO.StringReader(varJSon))
                vLeitor.DateParseHandling = DateParseHandling.None
                Return JToken.ReadFrom(vLeitor)
            End Using
        Catch ex As JsonException
            Return Nothing
        End Try
    End Function

    Private Shared Function Valor(ByVal varToken As JToken) As String
        If IsNothing(varToken) Then Return Nothing
        Select Case varToken.Type
            Case JTokenType.Null, JTokenType.Undefined
                Return Nothing
            Case JTokenType.Object, JTokenType.Array
                Return varToken.ToString(Formatting.None)
            Case Else
                Return Convert.ToString(CType(varToken, JValue).Value, Globalization.CultureInfo.CurrentCulture)
        End Select
    End Function

    Private Shared Function Procura(ByVal varObj As JObject, ByVal varChave As String) As JToken
        If IsNothing(varObj) OrElse IsNothing(varChave) Then Return Nothing
        Return varObj.GetValue(varChave, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Valor da chave no texto JSON (ou no cJSon) dado.
    ''' </summary>
    Public Shared Function GetJSonValue(ByVal varJSon As String, ByVal varChave As String) As String
        Return Valor(Procura(TryCast(Ler(varJSon), JObject), varChave))
    End Function

    Public Shared Function GetJSonValue(ByVal varJSon As cJSon, ByVal varChave As String) As String
        If IsNothing(varJSon) Then Return Nothing
        Return varJSon.GetJSonValue(varChave)
    End Function

    Public Function GetJSonValue(ByVal varChave As String) As String
        Return Valor(Procura(vJObject, varChave))
    End Function

    ''' <summary>
    ''' Grava a chave com o valor (substitui a que já existir). Só com o texto de um objeto JSON,
    ''' junta todas as chaves dele a este objeto.
    ''' </summary>
    Public Sub AddJSon(ByVal varChave As String, Optional ByVal varValor As Object = Nothing)
        If IsNothing(varValor) AndAlso Not IsNothing(varChave) AndAlso varChave.TrimStart.StartsWith("{") Then
            Dim vObj As JObject = TryCast(Ler(varChave), JObject)
            If Not IsNothing(vObj) Then
                vJObject.Merge(vObj, New JsonMergeSettings With {.MergeArrayHandling = MergeArrayHandling.Replace})
                Exit Sub
            End If
        End If
        If IsNothing(varChave) Then Exit Sub
        Dim vToken As JToken
        If IsNothing(varValor) OrElse IsDBNull(varValor) Then
            vToken = JValue.CreateNull()
        ElseIf TypeOf varValor Is JToken Then
            vToken = CType(varValor, JToken)
        ElseIf TypeOf varValor Is cJSon Then
            vToken = CType(varValor, cJSon).vJObject
        Else
            vToken = JToken.FromObject(varValor)
        End If
        vJObject(varChave) = vToken
    End Sub

    ''' <summary>
    ''' Texto JSON do objeto (ou da lista, quando este cJSon foi criado de uma lista).
    ''' </summary>
    Public Function GetJSonStr() As String
        If Not vJObject.HasValues AndAlso vJArray.HasValues Then Return vJArray.ToString(Formatting.None)
        Return vJObject.ToString(Formatting.None)
    End Function

End Class
