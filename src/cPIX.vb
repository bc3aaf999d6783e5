''' <summary>
''' Wraps two PIX providers behind one interface. The constructor fixes an uppercased provider name
''' and the receiving key, and GerarPix, VerificarSituacao and ObterLista each dispatch on that name
''' to a SICREDI or OPENPIX private routine. Those routines fill or build the shared Pix record,
''' translating between provider status strings and PIXStatus through small dictionaries. GerarPix
''' and VerificarSituacao also store their result in vcPIX, which therefore holds the last charge
''' created or queried. An unmatched provider name yields a Pix left at Erro, or an empty list.
''' </summary>
Public Class cPIX
    Enum PIXStatus
        Aberto = 0
        Pago = 1
        Vencida = 2
        ''' <summary>
        ''' Erro is the starting state before any provider reply, and in listings it means no status
        ''' filter: both list routines map it to Nothing.
        ''' </summary>
        [Erro] = -1
    End Enum
    Public Class Pix
        Public MeuID As String
        Public IDBanco As String
        Public IDTransacao As String
        ''' <summary>
        ''' Only the SICREDI path forwards this value to the provider.
        ''' </summary>
        Public Expiracao As Integer = 300
        Public Vencimento As Date
        Public QRCode As Bitmap
        Public QRCopiaCola As String
        Public PIXSituacao As PIXStatus
        Public Valor As Double
    End Class


    Public BancoDestino As String = ""
    Public vcChavePIX As String
    Public vcPIX As Pix
    Public Sub New(vBanco As String, vChavePIX As String)
        ' Uppercasing lets "sicredi" or "OpenPix" still match the Case labels below.
        BancoDestino = vBanco.ToUpper
        vcChavePIX = vChavePIX
    End Sub
    Public Function GerarPix(vMeuID As String, vValor As Double, Optional vExpiracao As Integer = 300) As Pix
        Dim varPixIUGU As New Pix
        varPixIUGU.MeuID = vMeuID
        varPixIUGU.Valor = vValor
        varPixIUGU.Expiracao = vExpiracao
        ' Only a non-null provider reply moves the status to Aberto, so callers can test success
        ' by checking for anything other than Erro.
        varPixIUGU.PIXSituacao = PIXStatus.Erro

        Select Case BancoDestino
            Case "SICREDI"
                Call GerarPix_SICREDI(varPixIUGU)
            Case "OPENPIX"
                Call GerarPix_OPENPIX(varPixIUGU)
        End Select

        ' Each call overwrites vcPIX, including with failed results.
        vcPIX = varPixIUGU
        Return varPixIUGU
    End Function
    Public Function GerarQRCode(vPath As String) As Bitmap
        Return Nothing
    End Function
    Public Function VerificarSituacao(vIDBanco As String) As Pix
        Dim varPixIUGU As New Pix
        ' If the provider gives no reply, every field except the status stays at its default.
        varPixIUGU.PIXSituacao = PIXStatus.Erro

        Select Case BancoDestino
            Case "SICREDI"
                Call VerificarSituacao_SICREDI(varPixIUGU, vIDBanco)
            Case "OPENPIX"
                Call VerificarSituacao_OPENPIX(varPixIUGU, vIDBanco)
        End Select

        vcPIX = varPixIUGU
        Return varPixIUGU
    End Function
    ''' <summary>
    ''' The default Erro requests every status. Provider routines return Nothing, not an empty list,
    ''' when initialization fails or no charges are found, so callers must handle both.
    ''' </summary>
    Public Function ObterLista(vDataInicial As Date, vDataFinal As Date, Optional vSituacao As PIXStatus = PIXStatus.Erro) As List(Of Pix)
        Dim varListaPix As New List(Of Pix)
        Select Case BancoDestino
            Case "SICREDI"
                varListaPix = ObterLista_SICREDI(vDataInicial, vDataFinal, vSituacao)
            Case "OPENPIX"
                varListaPix = ObterLista_OPENPIX(vDataInicial, vDataFinal, vSituacao)
        End Select
        Return varListaPix
    End Function
    Public Function EnviarPix(vChavePix As String, vValor As Double)

    End Function



    Private Sub GerarPix_SICREDI(ByRef varPIX As Pix)
        ' A Nothing from Inicializar skips everything, leaving the status at Erro.
        Dim varSicredi = cPIXSicredi.Inicializar
        If IsNothing(varSicredi) = False Then
            Dim varPixSc = New cPIXSicredi.PIX
            varPixSc.Valor = varPIX.Valor
            varPixSc.Chave = vcChavePIX
            varPixSc.MeuID = varPIX.MeuID
            varPixSc.Expiracao = varPIX.Expiracao
            Dim varRetorno = varSicredi.Gerar_PIX(varPixSc)

            If IsNothing(varRetorno) = False Then
                varPIX.PIXSituacao = PIXStatus.Aberto
                varPIX.QRCode = varRetorno.QRCode
                varPIX.IDBanco = varRetorno.Txid
                varPIX.QRCopiaCola = varRetorno.PixCopiaECola
            End If
        End If
    End Sub
    Private Sub VerificarSituacao_SICREDI(ByRef varPIX As Pix, vIDBanco As String)
        Dim varSicredi = cPIXSicredi.Inicializar
        If IsNothing(varSicredi) = False Then
            Dim varRetorno = varSicredi.Consultar_PIX(vIDBanco)

            If IsNothing(varRetorno) = False Then
                ' The dictionary indexer below throws KeyNotFoundException for any status other
                ' than these three strings.
                Dim varConversorSituacao As New Dictionary(Of String, PIXStatus)
                varConversorSituacao.Add("ATIVA", PIXStatus.Aberto)
                varConversorSituacao.Add("CONCLUIDA", PIXStatus.Pago)
                varConversorSituacao.Add("VENCIDA", PIXStatus.Vencida)

                varPIX.MeuID = varRetorno.MeuID
                varPIX.IDBanco = varRetorno.Txid
                varPIX.IDTransacao = varRetorno.TransactionID
                varPIX.Vencimento = varRetorno.Vencimento
                varPIX.PIXSituacao = varConversorSituacao(varRetorno.Status)
                varPIX.QRCode = varRetorno.QRCode
                varPIX.QRCopiaCola = varRetorno.PixCopiaECola
                ' Only the Original part of the provider's amount is kept.
                varPIX.Valor = varRetorno.Valor.Original
            End If
        End If
    End Sub
    Private Function ObterLista_SICREDI(vInicial As Date, vFinal As Date, vSituacao As PIXStatus) As List(Of Pix)
        Dim varRetorno As New List(Of Pix)
        Dim varSicredi = cPIXSicredi.Inicializar
        If IsNothing(varSicredi) Then Return Nothing

        Dim varConversorSituacao As New Dictionary(Of PIXStatus, String)
        varConversorSituacao.Add(PIXStatus.Aberto, "ATIVA")
        varConversorSituacao.Add(PIXStatus.Pago, "CONCLUIDA")
        varConversorSituacao.Add(PIXStatus.Vencida, "VENCIDA")
        ' Mapping Erro to Nothing sends no status filter to Consultar_PIXs.
        varConversorSituacao.Add(PIXStatus.Erro, Nothing)

        Dim varCobrancas = varSicredi.Consultar_PIXs(vInicial, vFinal, varConversorSituacao(vSituacao))
        ' Returns Nothing rather than an empty list when there are no charges.
        If IsNothing(varCobrancas) OrElse varCobrancas.Count <= 0 Then Return Nothing

        For Each itCobranca In varCobrancas
            ' This is a reverse lookup by value. A status matching no entry gives the default
            ' pair, whose Key is 0 (Aberto); for example, "REMOVIDA" lists as Aberto. A Nothing or
            ' empty status equals the Erro entry under VB string comparison, so it becomes Erro.
            Dim varSit = varConversorSituacao.FirstOrDefault(Function(vSit) vSit.Value = itCobranca.Status).Key
            varRetorno.Add(New Pix With {
                        .IDBanco = itCobranca.Txid,
                        .IDTransacao = itCobranca.TransactionID,
                        .MeuID = itCobranca.MeuID,
                        .PIXSituacao = varSit,
                        .QRCode = itCobranca.QRCode,
                        .QRCopiaCola = itCobranca.PixCopiaECola,
                        .Valor = itCobranca.Valor.Original
            })
        Next

        Return varRetorno
    End Function

    Private Sub GerarPix_OPENPIX(ByRef varPIX As Pix)
        ' A new cPIXOpenPix is created on every call; no provider object is kept between calls.
        Dim varOpenPix As New cPIXOpenPix

        ' Only the correlation ID and amount are sent; the expiration and vcChavePIX are not.
        Dim varRetornoPix = varOpenPix.GerarPix(New cPIXOpenPix.Pix With {
                                                .CorrelationID = varPIX.MeuID,
                                                .Value = varPIX.Valor
        })
        If IsNothing(varRetornoPix) Then Exit Sub

        varPIX.IDBanco = varRetornoPix.Identifier
        varPIX.PIXSituacao = PIXStatus.Aberto
        varPIX.QRCopiaCola = varRetornoPix.BrCode
        varPIX.QRCode = varRetornoPix.QrCodeBitmap
    End Sub

    Private Sub VerificarSituacao_OPENPIX(ByRef varPIX As Pix, vIDBanco As String)
        Dim varOpenPix As New cPIXOpenPix

        Dim varRetornoPix = varOpenPix.VerificarSituacao(vIDBanco)
        If IsNothing(varRetornoPix) Then Exit Sub

        Dim varConversorSituacao As New Dictionary(Of String, PIXStatus)
        varConversorSituacao.Add("ACTIVE", PIXStatus.Aberto)
        varConversorSituacao.Add("COMPLETED", PIXStatus.Pago)
        varConversorSituacao.Add("EXPIRED", PIXStatus.Vencida)

        ' Any status other than ACTIVE, COMPLETED or EXPIRED makes this indexer throw
        ' KeyNotFoundException.
        varPIX.PIXSituacao = varConversorSituacao(varRetornoPix.Status)
        varPIX.MeuID = varRetornoPix.CorrelationID
        varPIX.IDBanco = varRetornoPix.Identifier
        varPIX.QRCopiaCola = varRetornoPix.BrCode
        varPIX.QRCode = varRetornoPix.QrCodeBitmap
        ' The provider's Value is read in hundredths; for example, 1050 becomes 10.5.
        varPIX.Valor = varRetornoPix.Value / 100
    End Sub

    ''' <summary>
    ''' This default is never used from ObterLista, which always passes its own argument.
    ''' </summary>
    Private Function ObterLista_OPENPIX(vInicial As Date, vFinal As Date, Optional vSituacao As PIXStatus = PIXStatus.Aberto)
        Dim varRetorno As New List(Of Pix)

        Dim varOpenPix As New cPIXOpenPix
        Dim varConversorSituacao As New Dictionary(Of PIXStatus, String)
        varConversorSituacao.Add(PIXStatus.Aberto, "ACTIVE")
        varConversorSituacao.Add(PIXStatus.Pago, "COMPLETED")
        varConversorSituacao.Add(PIXStatus.Vencida, "EXPIRED")
        varConversorSituacao.Add(PIXStatus.Erro, Nothing)

        Dim varFiltro As New cPIXOpenPix.Filtro
        varFiltro.DataInicial = vInicial
        varFiltro.DataFinal = vFinal
        ' Erro maps to Nothing, so the filter carries no status.
        varFiltro.Status = varConversorSituacao(vSituacao)

        Dim varCobrancas = varOpenPix.ObterCobrancas(varFiltro)
        ' Returns Nothing rather than an empty list when the provider returns none.
        If IsNothing(varCobrancas) OrElse varCobrancas.Count <= 0 Then Return Nothing

        For Each itCobranca In varCobrancas
            ' Uses the same reverse lookup as the SICREDI list: an unknown status string becomes
            ' Aberto, and an empty one becomes Erro.
            Dim varSit = varConversorSituacao.FirstOrDefault(Function(vSit) vSit.Value = itCobranca.Status).Key
            varRetorno.Add(New Pix With {
                        .IDBanco = itCobranca.Identifier,
                        .MeuID = itCobranca.CorrelationID,
                        .PIXSituacao = varSit,
                        .QRCode = itCobranca.QrCodeBitmap,
                        .QRCopiaCola = itCobranca.BrCode,
                        .Valor = itCobranca.Value / 100
            })
        Next

        Return varRetorno
    End Function
End Class
