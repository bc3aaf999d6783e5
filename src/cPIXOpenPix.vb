' Wraps a remote PIX charge API in blocking calls to create charges, with or without splits, query
' charges and manage sub-accounts. Each public method builds a JSON body or relative path and
' hands it through cASync.RunSync to GET_OpenPix or POST_OpenPix, which share one HttpClient and
' return the parsed response object. Callers detect success by looking for a "charge", "charges"
' or "subAccount" key, returning Nothing when it is absent. Amounts go out in cents, and returned
' charges get a QR code bitmap downloaded by GerarQrCodeBitmap.
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Text
Imports Newtonsoft
Imports Newtonsoft.Json.Linq

Public Class cPIXOpenPix

  ''' <summary>
  ''' Relative paths such as "charge" or "subaccount/{key}" are appended directly, so this base must
  ''' keep its trailing slash.
  ''' </summary>
  Private ReadOnly _ApiURL As String = "https://api.openpix.com.br/api/v1/"
  Private ReadOnly _AppID As String = "<OPENPIX_APP_ID>"
  ''' <summary>
  ''' Camel-case names match the API's JSON keys, and ignoring nulls lets a method drop a member,
  ''' such as Splits, from the request by setting it to Nothing.
  ''' </summary>
  Private ReadOnly _DefaultOptions As New Newtonsoft.Json.JsonSerializerSettings With {
      .ContractResolver = New Json.Serialization.CamelCasePropertyNamesContractResolver,
      .NullValueHandling = Json.NullValueHandling.Ignore
  }
  ''' <summary>
  ''' One client serves every request in this class, so headers added to it persist across calls.
  ''' </summary>
  Private vClient As New HttpClient

#Region "Properties"

  ''' <summary>
  ''' Value is given in currency units by the caller; GerarPix and GerarPixSplit send it as whole
  ''' cents.
  ''' </summary>
  Public Class Pix
    Public CorrelationID As String
    Public Value As Decimal
    Public Splits As List(Of Split)
    Public Class Split
      Public PixKey As String
      Public Value As Decimal
    End Class
  End Class

  ''' <summary>
  ''' You can check if Subaccount exists or create one through accountPixKey. This will create a brand new isolated environments with his own wallet; you can sponsor PIX charges to them paying the transaction fee. After the sub-account creation, you can extract your profit withdrawing the money from your main account balance.
  ''' </summary>
  ''' <remarks></remarks>
  Public Class Subconta
    Public PixKey As String
    Public Name As String
  End Class

  Public Class Filtro
    Public DataInicial As Date?
    Public DataFinal As Date?
    Public Status As String
  End Class

  Public Class Cobranca
    Public CorrelationID As String
    Public Identifier As String
    Public Status As String
    Public Value As Decimal
    Public CreatedAt As Date
    Public ExpiresDate As Date
    Public BrCode As String
    Public PaymentLinkUrl As String
    Public QrCodeImage As String
    ''' <summary>
    ''' Not filled from the JSON; GerarQrCodeBitmap downloads QrCodeImage and stores the result
    ''' here, or Nothing on any failure.
    ''' </summary>
    Public QrCodeBitmap As Bitmap
    Public Splits As List(Of Pix.Split)
  End Class

  Public Class SubContaDetalhes
    Public PixKey As String
    Public Name As String
    ''' <summary>
    ''' Converted from cents by VerificarSubConta: 12345 becomes 123.45.
    ''' </summary>
    Public Balance As Decimal
  End Class

#End Region

  Public Function GerarPix(vPix As Pix) As Cobranca
    ' Converts the amount to cents in a copy, so the caller's object stays as it was and can be
    ' sent again. CInt rounds half to even: 12.345 becomes 1234.5, which rounds to 1234.
    vPix = New Pix With {.CorrelationID = vPix.CorrelationID, .Value = CInt(vPix.Value * 100)}
    ' Clearing Splits drops them from the JSON, because null members are ignored. This makes the
    ' charge unsplit; the caller's list is kept.
    vPix.Splits = Nothing
    Dim sJson = Json.JsonConvert.SerializeObject(vPix, _DefaultOptions)
    Dim vContent As HttpContent = New StringContent(sJson, Encoding.UTF8, "application/json")
    Dim vRetorno = cASync.RunSync(Function() Me.POST_OpenPix("charge", vContent))

    ' The JObject indexer gives Nothing for a missing key, so any response without a charge
    ' object, such as an error body, yields Nothing.
    If IsNothing(vRetorno("charge")) Then
      Return Nothing
    End If
    Dim vCobranca = Json.JsonConvert.DeserializeObject(Of Cobranca)(vRetorno("charge").ToString, _DefaultOptions)
    Return GerarQrCodeBitmap(vCobranca)
  End Function

  Public Function GerarPixSplit(vPix As Pix) As Cobranca
    ' A split charge needs at least one split; otherwise nothing is sent.
    If IsNothing(vPix.Splits) OrElse vPix.Splits.Count < 1 Then
      Return Nothing
    End If

    ' Splits are copied into new objects so the cents conversion below never alters the caller's
    ' list; 10.50 becomes 1050.
    vPix = New Pix With {.CorrelationID = vPix.CorrelationID, .Value = CInt(vPix.Value * 100), .Splits = vPix.Splits.ConvertAll(Function(vSplit) New Pix.Split With {.PixKey = vSplit.PixKey, .Value = vSplit.Value})}
    ' Split values also become cents in the copies, rounded to whole numbers the same way as the total.
    vPix.Splits.ForEach(Sub(vSplit) vSplit.Value = CInt(vSplit.Value * 100))
    Dim sJson = Json.JsonConvert.SerializeObject(vPix, _DefaultOptions)
    Dim vContent As HttpContent = New StringContent(sJson, Encoding.UTF8, "application/json")
    Dim vRetorno = cASync.RunSync(Function() Me.POST_OpenPix("charge", vContent))

    If IsNothing(vRetorno("charge")) Then
      Return Nothing
    End If
    Dim vCobranca = Json.JsonConvert.DeserializeObject(Of Cobranca)(vRetorno("charge").ToString, _DefaultOptions)
    Return GerarQrCodeBitmap(vCobranca)
  End Function

  Public Function QrCodeToBase64(vQrCodeUrl As String) As String
    If String.IsNullOrEmpty(vQrCodeUrl) Then Return Nothing
    ' Downloads through the shared client, so any headers already set on it go with this request.
    Dim vImageBytes = cASync.RunSync(Function() vClient.GetByteArrayAsync(vQrCodeUrl))
    Return Convert.ToBase64String(vImageBytes)
  End Function

  Public Function VerificarSituacao(vId As String) As Cobranca
    ' The id is placed into the path as given.
    Dim vRetorno = cASync.RunSync(Function() Me.GET_OpenPix($"charge/{vId}"))
    If IsNothing(vRetorno("charge")) Then
      Return Nothing
    End If
    Dim vCobranca = Json.JsonConvert.DeserializeObject(Of Cobranca)(vRetorno("charge").ToString, _DefaultOptions)
    Return GerarQrCodeBitmap(vCobranca)
  End Function

  Public Function VerificarSubConta(vPixKey As String) As SubContaDetalhes
    If String.IsNullOrEmpty(vPixKey) Then
      Return Nothing
    End If
    Dim vRetorno = cASync.RunSync(Function() Me.GET_OpenPix($"subaccount/{vPixKey}"))
    ' GetValue, like the indexer, gives Nothing when the key is missing, which is read as "no such
    ' sub-account".
    If IsNothing(vRetorno.GetValue("subAccount")) Then
      Return Nothing
    End If
    Dim vSubConta As SubContaDetalhes = Json.JsonConvert.DeserializeObject(Of SubContaDetalhes)(vRetorno("subAccount").ToString, _DefaultOptions)
    vSubConta.Balance /= 100
    Return vSubConta
  End Function

  Public Function CriarSubConta(vSubconta As Subconta) As Boolean
    ' An existing sub-account counts as success and no request is sent, so repeated calls are
    ' harmless.
    If Not IsNothing(VerificarSubConta(vSubconta.PixKey)) Then Return True
    Dim sJson = Json.JsonConvert.SerializeObject(vSubconta, _DefaultOptions)
    Dim vContent As HttpContent = New StringContent(sJson, Encoding.UTF8, "application/json")
    Dim vRetorno = cASync.RunSync(Function() Me.POST_OpenPix("subaccount", vContent))
    Dim vJsonRetorno = vRetorno.GetValue("subAccount")
    ' True only when the response carries a subAccount object.
    Return Not IsNothing(vJsonRetorno)
  End Function

  Private Function ConfigurarQuery(vFiltro As Filtro) As String
    ' Each filter appends "name=value&" and the last character is then cut: only Status "ACTIVE"
    ' gives "?status=ACTIVE", and no filters leaves "?", which becomes an empty string.
    Dim sQuery = "?"
    If Not IsNothing(vFiltro.DataInicial) Then sQuery &= $"start={cFormat.DataHoraMySQL(vFiltro.DataInicial.Value)}&"
    If Not IsNothing(vFiltro.DataFinal) Then sQuery &= $"end={cFormat.DataHoraMySQL(vFiltro.DataFinal.Value)}&"
    If Not String.IsNullOrEmpty(vFiltro.Status) Then sQuery &= $"status={vFiltro.Status}&"
    Return sQuery.Remove(sQuery.Length - 1, 1)
  End Function

  Public Function ObterCobrancas(Optional vFiltro As Filtro = Nothing) As List(Of Cobranca)
    Dim sURL = "charge"
    If Not IsNothing(vFiltro) Then sURL &= ConfigurarQuery(vFiltro)
    Dim vRetorno = cASync.RunSync(Function() Me.GET_OpenPix(sURL))
    If IsNothing(vRetorno("charges")) Then
      Return Nothing
    End If
    Dim sJson = vRetorno("charges").ToString
    ' Charges here get no QR bitmap, and Value is kept as returned; unlike Balance, no division by
    ' 100 is applied.
    Dim vCobrancas = Json.JsonConvert.DeserializeObject(Of List(Of Cobranca))(sJson, _DefaultOptions)
    Return vCobrancas
  End Function

  ''' <summary>
  ''' Mutates and returns the same charge; a null URL, network error or unreadable image all end in
  ''' the Catch, so the charge is still returned.
  ''' </summary>
  Private Function GerarQrCodeBitmap(vCobranca As Cobranca) As Cobranca
    Try
      Dim vWC As New WebClient
      Dim vPicBinary As Byte() = vWC.DownloadData(vCobranca.QrCodeImage)
      Dim vQRCodeBmp As New Bitmap(New MemoryStream(vPicBinary))
      vCobranca.QrCodeBitmap = vQRCodeBmp
    Catch ex As Exception
      vCobranca.QrCodeBitmap = Nothing
    End Try
    Return vCobranca
  End Function

  ''' <summary>
  ''' Reads and parses the body whatever the HTTP status, so errors surface only as a missing key in
  ''' the returned object.
  ''' </summary>
  <DebuggerStepThrough>
  Private Async Function GET_OpenPix(vURL As String) As Task(Of JObject)
    ' The shared client, also used by QrCodeToBase64, is reused; the Authorization header is
    ' added only once.
    If Not vClient.DefaultRequestHeaders.Contains("Authorization") Then vClient.DefaultRequestHeaders.Add("Authorization", _AppID)
    Dim sURL = $"{_ApiURL}{vURL}"
    Dim vResponse As HttpResponseMessage = Await vClient.GetAsync(sURL)
    Dim vResult As String = Await vResponse.Content.ReadAsStringAsync()
    Dim vJson = Json.JsonConvert.DeserializeObject(vResult)
    Return vJson
  End Function

  ''' <summary>
  ''' Same flow as GET_OpenPix but posts the given content; the status code is not checked here
  ''' either.
  ''' </summary>
  <DebuggerStepThrough>
  Private Async Function POST_OpenPix(vURL As String, vContent As HttpContent) As Task(Of JObject)
    If Not vClient.DefaultRequestHeaders.Contains("Authorization") Then vClient.DefaultRequestHeaders.Add("Authorization", _AppID)
    Dim sURL = $"{_ApiURL}{vURL}"
    Dim vResponse As HttpResponseMessage = Await vClient.PostAsync(sURL, vContent)
    Dim vResult As String = Await vResponse.Content.ReadAsStringAsync()
    Dim vJson = Json.JsonConvert.DeserializeObject(vResult)
    Return vJson
  End Function

End Class
