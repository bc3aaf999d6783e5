' Wraps a PIX charge API. Inicializar loads the client certificate, trades the stored
' Authorization value for an OAuth access token kept in a shared field, and only then returns an
' instance. Gerar_PIX, Consultar_PIXs and Consultar_PIX build requests, send them through
' GET_Sicredi or POST_Sicredi, and map the JSON answers onto Cobranca objects, adding a QR code
' image made from the copy-and-paste text. A response carrying a "detail" property counts as an
' error and yields Nothing. Each request rebuilds the HttpClient with the certificate and bearer
' token, so Inicializar must succeed first.
Imports System.Net.Http
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports Newtonsoft.Json.Serialization

Public Class cPIXSicredi

    Private vClient As New HttpClient

    Private Shared ReadOnly _ApiURL As String = "https://api-pix.sicredi.com.br"

    ''' <summary>
    ''' Read once, when the class is first used; its content is sent as-is as the Authorization
    ''' header of the token request.
    ''' </summary>
    Private Shared ReadOnly _ClientAuth As String = cFile.ReadAll(Funcoes.App_Path & "/Auth/Basic.dll", Nothing)

    Private Shared ReadOnly _PFXPath As String = Funcoes.App_Path & "/Auth/Certificate.pfx"

    ''' <summary>
    ''' Shared by all instances: Inicializar sets it, and every request sends it as the bearer
    ''' token, so a later Inicializar replaces the token for every instance.
    ''' </summary>
    Private Shared _ApiToken As String = Nothing

    ''' <summary>
    ''' Used both to serialize request bodies and to deserialize responses into Cobranca;
    ''' null-valued members are left out of the output.
    ''' </summary>
    Private ReadOnly _DefaultOptions As New JsonSerializerSettings With {
            .ContractResolver = New CamelCasePropertyNamesContractResolver(),
            .NullValueHandling = NullValueHandling.Ignore
        }
    ''' <summary>
    ''' Instances come only from Inicializar, and only after it has obtained a token.
    ''' </summary>
    Private Sub New() : End Sub

    ''' <summary>
    ''' Input for Gerar_PIX. Expiracao is in seconds, so the default 3600 gives one hour; MeuID is
    ''' sent only when it is set.
    ''' </summary>
    Public Class PIX
        Public Expiracao As Integer = 3600
        Public Valor As Decimal
        Public Chave As String
        Public MeuID As String = Nothing
    End Class

    ''' <summary>
    ''' Built by deserializing API responses; QRCode, Vencimento, TransactionID and MeuID are filled
    ''' in afterwards by the methods below.
    ''' </summary>
    Public Class Cobranca
        Private Sub New() : End Sub

        Public Txid As String
        Public TransactionID As String
        Public MeuID As String
        Public Chave As String
        Public PixCopiaECola As String
        Public QRCode As Drawing.Bitmap
        Public Vencimento As Date
        Public Status As String
        Public Calendario As CobDatas
        Public Valor As CobValor

        Public Class CobDatas
            Public Criacao As Date
            Public Expiracao As Integer
        End Class

        Public Class CobValor
            Public Original As Decimal
        End Class
    End Class

    ''' <summary>
    ''' Returns Nothing when the token answer has no access_token; the token is requested with the
    ''' scopes cob.write and cob.read.
    ''' </summary>
    Public Shared Function Inicializar() As cPIXSicredi

        'ENVIA PARA A API O CERTIFICADO SALVO LOCALMENTE
        Dim vHandler As New HttpClientHandler
        With vHandler
            .ClientCertificates.Add(New Security.Cryptography.X509Certificates.X509Certificate2(_PFXPath))
        End With

        'INICIALIZA A REQUISIÇÃO PARA PEGAR O TOKEN
        Using vRequest As New HttpClient(vHandler)
            vRequest.DefaultRequestHeaders.Add("Authorization", _ClientAuth)
            Dim vURLToken = $"{_ApiURL}/oauth/token?grant_type=client_credentials&"
            vURLToken += "scope=cob.write+cob.read"
            ' The POST has no body; the grant type and scope travel in the query string.
            Dim vRequestRespToken = cASync.RunSync(Function() vRequest.PostAsync(vURLToken, Nothing))
            Dim vRequestContent As String = cASync.RunSync(Function() vRequestRespToken.Content.ReadAsStringAsync())
            Dim JSResp As JObject = JsonConvert.DeserializeObject(vRequestContent)

            'PEGA O TOKEN DE AUTENTICAÇÃO
            _ApiToken = JSResp.GetValue("access_token")
        End Using

        'RETORNA SOMENTE SE CONSEGUIU OBTER O TOKEN
        If String.IsNullOrEmpty(_ApiToken) Then
            Return Nothing
        End If

        Return New cPIXSicredi

    End Function

    ''' <summary>
    ''' Posts a new charge to /api/v2/cob with expiry, amount and key, and no id in the path. It
    ''' returns Nothing on an error answer, otherwise the charge with its QR code.
    ''' </summary>
    Public Function Gerar_PIX(vPIX As PIX) As Cobranca

        '
        '-> BUILDA O CORPO DA REQUISIÇÃO COM OS DADOS DA COBRANÇA
        '
        Dim vBody As New JObject From {
            {"calendario", New JObject From {
                {"expiracao", vPIX.Expiracao}
            }},
            {"valor", New JObject From {
                {"original", vPIX.Valor}
            }},
            {"chave", vPIX.Chave}
        }
        ' Example: MeuID "ABC" adds infoAdicionais [{nome: "MeuID", valor: "ABC"}]; both query
        ' methods later read back the valor of the first entry.
        If Not IsNothing(vPIX.MeuID) Then
            vBody.Add("infoAdicionais", New JArray From {
                New JObject From {
                    {"nome", "MeuID"},
                    {"valor", vPIX.MeuID}
                }
            })
        End If
        Dim vRequestData As String = JsonConvert.SerializeObject(vBody, _DefaultOptions)

        'PASSA O CORPO DA REQUISIÇÃO EM json 
        Dim vContent As HttpContent = New StringContent(vRequestData, Text.Encoding.UTF8, "application/json")

        '
        '-> REALIZA REQUISIÇÃO E OBTEM O RETORNO
        '
        Dim JSResp As JObject = cASync.RunSync(Function() POST_Sicredi("/api/v2/cob", vContent))
        ' Error answers carry a detail property, so any answer that has one returns Nothing
        ' instead of a Cobranca.
        If Not IsNothing(JSResp("detail")) Then
            Return Nothing
        End If

        Dim vResponse As Cobranca = JsonConvert.DeserializeObject(Of Cobranca)(CType(JSResp, JToken).ToString(), _DefaultOptions)
        vResponse = Gerar_QRCode(vResponse)

        Return vResponse

    End Function

    ''' <summary>
    ''' Lists charges created between vInicio and vFim, optionally filtered by status. Dates are
    ''' formatted yyyy-MM-ddTHH:mm:ss with no time-zone part.
    ''' </summary>
    Public Function Consultar_PIXs(vInicio As Date, vFim As Date, Optional vStatus As String = Nothing) As List(Of Cobranca)

        '
        '-> MONTA OS PARÂMETROS DA REQUISIÇÃO
        '
        Dim vParams = "/api/v2/cob?"
        vParams += $"inicio={vInicio:yyyy-MM-ddTHH:mm:ss}&"
        vParams += $"fim={vFim:yyyy-MM-ddTHH:mm:ss}"
        If Not IsNothing(vStatus) Then
            vParams += $"&status={vStatus}" '{"ATIVA", "CONCLUIDA", "REMOVIDA_PELO_USUARIO_RECEBEDOR", "REMOVIDA_PELO_PSP"}
        End If

        '
        '-> REALIZA REQUISIÇÃO DE CONSULTA
        '
        Dim JSResp As JObject = cASync.RunSync(Function() GET_Sicredi(vParams))
        If Not IsNothing(JSResp("detail")) Then
            Return Nothing
        End If

        '
        '-> RETORNA PARA O CHAMADOR OS PIXs EMITIDOS
        '
        Dim vResponse As List(Of Cobranca) = JsonConvert.DeserializeObject(Of List(Of Cobranca))(JSResp("cobs").ToString, _DefaultOptions)
        ' The deserialized list and the raw cobs array come from the same array in the same order,
        ' so index i matches them; only the first infoAdicionais entry becomes MeuID.
        For i As Integer = 0 To vResponse.Count - 1
            If Not IsNothing(JSResp("cobs")(i)("infoAdicionais")) Then
                Dim vMeuID As String = JSResp("cobs")(i)("infoAdicionais")(0)("valor")
                vResponse(i).MeuID = vMeuID  'Busca a informação adicional no json.
            End If
        Next

        Return vResponse

    End Function

    ''' <summary>
    ''' Fetches one charge by id, adds its QR code and MeuID, works out its due time and adjusts
    ''' Status.
    ''' </summary>
    Public Function Consultar_PIX(vId As String) As Cobranca

        Dim JSResp As JObject = cASync.RunSync(Function() GET_Sicredi(String.Format("/api/v2/cob/{0}", vId)))
        If Not IsNothing(JSResp("detail")) Then
            Return Nothing
        End If

        Dim vResponse As Cobranca = JsonConvert.DeserializeObject(Of Cobranca)(JSResp.ToString, _DefaultOptions)

        vResponse = Gerar_QRCode(vResponse)
        If Not IsNothing(JSResp("infoAdicionais")) Then
            vResponse.MeuID = JSResp("infoAdicionais")(0)("valor")   'Busca a informação adicional no json.
        End If

        'Monta a data de vencimento.
        Dim DataVencimento As Date = vResponse.Calendario.Criacao.AddSeconds(vResponse.Calendario.Expiracao)
        vResponse.Vencimento = DataVencimento

        Select Case vResponse.Status
            Case "ATIVA"
                ' VENCIDA is set only here: an ATIVA charge past its due time is reported as
                ' expired, with no call to the API.
                If DataVencimento < Date.Now Then
                    vResponse.Status = "VENCIDA"
                End If
            Case "CONCLUIDA"
                ' For a paid charge, the endToEndId of the first entry in the pix array becomes
                ' TransactionID.
                vResponse.TransactionID = JSResp("pix")(0)("endToEndId").ToString
        End Select

        Return vResponse

    End Function

    ''' <summary>
    ''' Leaves QRCode as Nothing when there is no copy-and-paste text; otherwise it encodes that
    ''' text into a bitmap.
    ''' </summary>
    Private Function Gerar_QRCode(vCobranca As Cobranca)
        If Not String.IsNullOrEmpty(vCobranca.PixCopiaECola) Then
            Dim vGerador As New MessagingToolkit.QRCode.Codec.QRCodeEncoder()
            vCobranca.QRCode = vGerador.Encode(vCobranca.PixCopiaECola)
        End If
        Return vCobranca
    End Function

    Private Async Function GET_Sicredi(vURL As String) As Task(Of JObject)

        Dim vHandler As New HttpClientHandler
        With vHandler
            .ClientCertificates.Add(New Security.Cryptography.X509Certificates.X509Certificate2(_PFXPath))
        End With

        ' The instance's client is disposed and replaced on every call, so each request uses a
        ' fresh handler with the certificate and the current token.
        vClient?.Dispose()
        vClient = New HttpClient(vHandler)
        vClient.DefaultRequestHeaders.Add("Authorization", $"Bearer {_ApiToken}")

        Dim vResource As String = $"{_ApiURL}{vURL}"
        Dim JqResponse As HttpResponseMessage = Await vClient.GetAsync(vResource)
        Dim vReponseString As String = Await JqResponse.Content.ReadAsStringAsync

        Return JsonConvert.DeserializeObject(vReponseString)

    End Function

    Private Async Function POST_Sicredi(vURL As String, vContent As HttpContent) As Task(Of JObject)

        Dim vHandler As New HttpClientHandler
        With vHandler
            .ClientCertificates.Add(New Security.Cryptography.X509Certificates.X509Certificate2(_PFXPath))
        End With

        vClient?.Dispose()
        vClient = New HttpClient(vHandler)
        ' Unlike GET_Sicredi, this also asks for a JSON response.
        vClient.DefaultRequestHeaders.Accept.Add(New Net.Http.Headers.MediaTypeWithQualityHeaderValue("application/json"))
        vClient.DefaultRequestHeaders.Add("Authorization", $"Bearer {_ApiToken}")

        Dim vResource As String = $"{_ApiURL}{vURL}"
        Dim vResponse As HttpResponseMessage = Await vClient.PostAsync(vResource, vContent)
        Dim vReponseString As String = Await vResponse.Content.ReadAsStringAsync

        ' Returns the parsed body whatever the HTTP status; callers detect errors by the detail
        ' property.
        Return JsonConvert.DeserializeObject(vReponseString)

    End Function

End Class
