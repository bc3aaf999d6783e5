' Builds the JSON envelope for API answers: responseCode and responseText, followed by either a
' fields object or a table array. Fields come from AddJson as plain values, or from AddJsonFields,
' which wraps each value with isValid and Message so SetJsonField can mark it afterwards. Response
' then assembles the envelope.
Imports System.Web
Imports System.Security.Cryptography
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class cRespCtl

#Region "declarações"

    Public vresponseCode As Integer = 0
    Public vresponseText As String = ""
    Public vJObject As New JObject
    Public vJArray As New JArray

#End Region

    ''' <summary>
    ''' A non-numeric or empty code leaves responseCode at 0.
    ''' </summary>
    Public Sub New(Optional ByVal vCode As String = "", Optional ByVal vText As String = "")
        If IsNumeric(vCode) Then vresponseCode = CInt(vCode)
        vresponseText = vText
    End Sub

    ''' <summary>
    ''' Each argument overrides only when given: a non-numeric code or empty text keeps the current
    ''' value, and passing fields replaces everything in vJObject.
    ''' </summary>
    Public Function Response(Optional ByVal vCode As String = "",
                             Optional ByVal vText As String = "",
                             Optional ByVal vJSonFields As JObject = Nothing) As JObject
        If IsNumeric(vCode) Then vresponseCode = CInt(vCode)
        If vText <> "" Then vresponseText = vText
        If Not IsNothing(vJSonFields) Then Me.AddJsonFields(vJSonFields)

        Return Me.GetResponse
    End Function

    ''' <summary>
    ''' A key already present in vJObject makes Add throw.
    ''' </summary>
    Public Sub AddJson(ByVal vCampo As String, ByVal vValor As String)
        vJObject.Add(New JProperty(vCampo, vValor))
    End Sub

    ''' <summary>
    ''' Replaces vJObject, discarding any values added earlier with AddJson.
    ''' </summary>
    Public Sub AddJsonFields(ByVal vJSonFields As JObject)
        vJObject = Gera_JsonFields(vJSonFields)
    End Sub

    ''' <summary>
    ''' Marks one wrapped field. A key that is missing, or that holds a plain value from AddJson,
    ''' makes the assignment throw; the error is swallowed, so nothing changes. An empty
    ''' vValueReturn keeps the stored value.
    ''' </summary>
    Public Sub SetJsonField(ByVal vKey As String, ByVal vIsValid As Boolean, ByVal vMessage As String, Optional ByVal vValueReturn As String = "")
        Try
            vJObject(vKey)!isValid = vIsValid
            vJObject(vKey)!Message = vMessage
            If vValueReturn <> "" Then vJObject(vKey)!value = vValueReturn
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fields win: the table is included only when vJObject is empty, and with neither only the
    ''' code and text are sent.
    ''' </summary>
    Private Function GetResponse() As JObject

        If vJObject.HasValues Then
            Dim xJObjRet As New JObject
            xJObjRet.Add("responseCode", vresponseCode)
            xJObjRet.Add("responseText", vresponseText)
            xJObjRet.Add("fields", vJObject)
            Return xJObjRet
        Else
            If vJArray.HasValues Then
                Dim xJObjRet As New JObject
                xJObjRet.Add("responseCode", vresponseCode)
                xJObjRet.Add("responseText", vresponseText)
                xJObjRet.Add("table", vJArray)
                Return xJObjRet
            Else
                Dim xJObjRet As New JObject
                xJObjRet.Add("responseCode", vresponseCode)
                xJObjRet.Add("responseText", vresponseText)
                Return xJObjRet
            End If

        End If

    End Function

    ''' <summary>
    ''' Example: {"Total": 5} becomes {"Total": {"value": 5, "isValid": true, "Message": ""}}.
    ''' </summary>
    Private Function Gera_JsonFields(ByVal vJSON As JObject) As JObject
        Dim xJSon As New JObject

        For Each xItem As KeyValuePair(Of String, JToken) In vJSON
            Dim xV As New JObject
            xV.Add("value", xItem.Value)
            xV.Add("isValid", True)
            xV.Add("Message", "")
            xJSon.Add(xItem.Key, xV)
        Next

        Return xJSon
    End Function

End Class
