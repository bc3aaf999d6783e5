' Keeps one client's licensing and billing state against a remote API: AddCliente or GetCliente
' load KeyID and Situacao for a client and system, and later calls send that KeyID. GetCobrancas
' fetches the client's charges once and turns each JSON item into a Cobranca. It sorts them by due
' date and, from the oldest unpaid one, derives DiasPendente, which SetaAviso maps to a warning
' code and message. AddCobranca and AddAssinatura post a new charge and write back its id,
' GetPayPIX fetches a PIX code for one charge, and winform_MostraFaturas opens the invoice page in
' the default browser. Switching client clears the cached charge list so the next GetCobrancas
' reloads it.
Imports MySql.Data.MySqlClient
Imports MessagingToolkit.QRCode.Codec
Imports BarcodeLib.Barcode
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports BarcodeLib

Public Class cPNAuth

    '-> RODA AQUI. POIS A SERVER FICA DENTRO DO CÓDIGO...  !!!!!!!!!!!!! //////////////////////

#Region "DECLARACOES"
    ''' <summary>
    ''' Set from the API answer by AddCliente and GetCliente. It is the default customer for new
    ''' charges and the key sent by GetCobrancas and GetPayPIX, so those calls need one of the
    ''' loaders to have run first.
    ''' </summary>
    Public KeyID As String = ""
    Private _ClienteID As String = ""

    Public ReadOnly Property ClienteID() As String
        Get
            Return _ClienteID
        End Get
    End Property

    Private _ClienteSistema As String = ""

    Public ReadOnly Property ClienteSistema() As String
        Get
            Return _ClienteSistema
        End Get
    End Property

    Public Plano As String
    Public Situacao As String = ""

    ''' <summary>
    ''' Whole days since the earliest due date among overdue or awaiting charges, never negative;
    ''' filled by GetCobrancas.
    ''' </summary>
    Public DiasPendente As Integer = 0

    ''' <summary>
    ''' Warning code A1, A2, B1, B2 or B3, with its text in MensagemAviso, chosen by SetaAviso from
    ''' DiasPendente; it stays empty until DiasPendente passes 10.
    ''' </summary>
    Public TipoAviso As String = ""
    Public MensagemAviso As String = ""

    ''' <summary>
    ''' One charge, built either by the caller for AddCobranca and AddAssinatura or from the API
    ''' JSON by CobJSon2Cob.
    ''' </summary>
    Public Class Cobranca

        Public Enum eTipo
            BOLETO
            CREDIT_CARD
            PIX
            UNDEFINED
        End Enum

        Public Enum eSituacaoPgto
            Aguardando
            Recebida
            Confirmada
            Vencida
            Baixada
            Desconhecida
            Todas
        End Enum

        Public customer As String
        Public Objeto As String
        Public IdAsaas As String
        Public IdExterna As String = ""
        Public DataCriacao As Date?
        Public Descricao As String
        Public Tipo As eTipo
        Public SituacaoPgto As eSituacaoPgto
        Public ValorOriginal As Double
        Public ValorAtual As Double
        Public DataVencimento As Date?
        Public DataPagamento As Date?
        Public URL As String
        Public PIX64 As String

        ''' <summary>
        ''' Fills the charge from one JSON item and always returns True. The due date is read
        ''' through DataVencimento.Value, so the item needs a dueDate.
        ''' </summary>
        Public Function CobJSon2Cob(ByVal varCobJsonIn As String) As Boolean
            Dim xJSon As New cJSon(varCobJsonIn)

            IdAsaas = xJSon.GetJSonValue("id")
            Descricao = xJSon.GetJSonValue("description")
            ValorOriginal = xJSon.GetJSonValue("value")
            DataCriacao = xJSon.GetJSonValue("dateCreated")
            DataVencimento = xJSon.GetJSonValue("dueDate")

            ' Days past due; this is negative while the due date is still ahead, which the next
            ' lines turn into no interest. Example: ValorOriginal 300 and 15 days late gives 300 *
            ' 4 / 100 / 30 * 15 = 6, so ValorAtual is 306.
            Dim xdias As Long = DateDiff(DateInterval.Day, DataVencimento.Value, DateTime.Now)
            Dim xJurosDia As Double = ValorOriginal * 4 / 100 / 30 * xdias               '-> Fixo em 4% ao mês depois da data vencimento
            If xdias <= 0 Then xJurosDia = 0
            ValorAtual = ValorOriginal + xJurosDia

            ' Any status not listed, including a missing one, becomes Desconhecida.
            Select Case xJSon.GetJSonValue("status")
                Case "PENDING" : SituacaoPgto = eSituacaoPgto.Aguardando
                Case "RECEIVED" : SituacaoPgto = eSituacaoPgto.Recebida
                Case "CONFIRMED" : SituacaoPgto = eSituacaoPgto.Confirmada
                Case "OVERDUE" : SituacaoPgto = eSituacaoPgto.Vencida
                Case "RECEIVED_IN_CASH" : SituacaoPgto = eSituacaoPgto.Baixada
                Case Else : SituacaoPgto = eSituacaoPgto.Desconhecida
            End Select

            Return True
        End Function

    End Class

#End Region

#Region "DECLARACOES 2"

    Private vgServerAPI As String = "https://empresamodelo.example/"
    Private varVGAviso1 As String = "Existe uma situação pendente com a Empresa Modelo." & vbNewLine &
                                    "Ligue informando o código : FA-1" & vbNewLine &
                                    "Telefone : (00) 0000-0000"
    Private varVGAviso2 As String = "Seu sistema está funcionando em modo parcial," & vbNewLine &
                                    "e poderá ter algumas funções desabilitadas." & vbNewLine &
                                    "Ligue informando o código : FA-2" & vbNewLine &
                                    "Telefone : (00) 0000-0000"
    Private varVGAvisoB As String = "Não foi possível executar esta função." & vbNewLine &
                                    "Ligue informando o código : FB-1" & vbNewLine &
                                    "Telefone : (00) 0000-0000"

    ''' <summary>
    ''' Registers the client and system with the API and loads KeyID and Situacao from the answer.
    ''' Calling again with the same client and system returns True at once without a request; a
    ''' different pair clears the charge cache first. It returns False when the answer lacks 200
    ''' and, through the function's default value, when no answer comes back.
    ''' </summary>
    Public Function AddCliente(ByVal varClienteID As String,
                               ByVal varClienteNome As String,
                               ByVal varSistema As String,
                               ByVal varPlano As String,
                               ByVal varAddASAAS As Boolean) As Boolean
        If _ClienteID = varClienteID And _ClienteSistema = varSistema Then Return True
        vListCob = Nothing

        Dim xWS As New cConsomeWSAPI
        xWS.URLWSDL = vgServerAPI & "/Auth/AddCliente"
        ' varAddASAAS picks the endpoint: AddCliente when True, AddClienteSA when False. The body
        ' is the same either way.
        If varAddASAAS = False Then
            xWS.URLWSDL = vgServerAPI & "/Auth/AddClienteSA"
        End If
        xWS.AddJSon("ClienteID", varClienteID)
        xWS.AddJSon("ClienteNome", varClienteNome)
        xWS.AddJSon("Sistema", varSistema)
        xWS.AddJSon("Plano", varPlano)
        xWS.ConteudoBody = xWS.GetJSonStr

        Dim xRetWSNFSe As String = xWS.SendRequestPOST("application/json", 10000)

        If Not IsNothing(xRetWSNFSe) Then
            ' Success is judged only by the raw answer text containing 200 anywhere; the values
            ' sit under its fields object.
            If xRetWSNFSe.ToString.Contains("200") Then

                Dim xJsonV As String = cJSon.GetJSonValue(xRetWSNFSe, "fields")
                Dim xKeyID As String = cJSon.GetJSonValue(xJsonV, "KeyID")
                Dim xSit As String = cJSon.GetJSonValue(xJsonV, "Situacao")

                KeyID = xKeyID
                Me.Situacao = xSit

                ' The client and system are stored only after success, so a failed call leaves the
                ' short-circuit test above unmatched and the next call retries.
                _ClienteID = varClienteID
                _ClienteSistema = varSistema
                Return True
            Else
                Return False
            End If
        End If

    End Function

    ''' <summary>
    ''' Works like AddCliente but only looks up an existing client and gives no result value. On
    ''' failure KeyID, Situacao and the stored client stay as before, although the charge cache has
    ''' already been cleared.
    ''' </summary>
    Public Sub GetCliente(ByVal varCliente As String, ByVal varSistema As String)
        If _ClienteID = varCliente And _ClienteSistema = varSistema Then Return
        vListCob = Nothing

        Dim xWS As New cConsomeWSAPI
        xWS.URLWSDL = vgServerAPI & "/Auth/GetCliente"
        xWS.AddJSon("ClienteID", varCliente)
        xWS.AddJSon("Sistema", varSistema)
        xWS.ConteudoBody = xWS.GetJSonStr

        Dim xRetWSNFSe As String = xWS.SendRequestPOST("application/json", 30000)

        If Not IsNothing(xRetWSNFSe) Then
            If xRetWSNFSe.ToString.Contains("200") Then

                Dim xJsonV As String = cJSon.GetJSonValue(xRetWSNFSe, "fields")
                Dim xKeyID As String = cJSon.GetJSonValue(xJsonV, "KeyID")
                Dim xSit As String = cJSon.GetJSonValue(xJsonV, "Situacao")

                KeyID = xKeyID
                Me.Situacao = xSit

                _ClienteID = varCliente
                _ClienteSistema = varSistema
            End If
        End If

    End Sub

    ''' <summary>
    ''' Posts a new charge and, on success, writes the server's CobrancaID into varCob.IdAsaas. An
    ''' empty customer is filled with KeyID; if that is empty too, it returns False without a
    ''' request. DataVencimento must be set because its Value is read, and Tipo is sent by its enum
    ''' name, e.g. PIX. No answer returns False by default.
    ''' </summary>
    Public Function AddCobranca(ByRef varCob As Cobranca) As Boolean
        If varCob.customer = "" Then varCob.customer = KeyID
        If varCob.customer = "" Then Return False

        Dim xWS As New cConsomeWSAPI
        xWS.URLWSDL = vgServerAPI & "/Auth/AddCobranca"
        xWS.AddJSon("ClienteID", varCob.customer)
        xWS.AddJSon("TipoCob", System.Enum.GetName(GetType(Cobranca.eTipo), varCob.Tipo))
        xWS.AddJSon("Vencimento", varCob.DataVencimento.Value)
        xWS.AddJSon("Valor", varCob.ValorOriginal)
        xWS.AddJSon("Descricao", varCob.Descricao)
        xWS.ConteudoBody = xWS.GetJSonStr

        Dim xRetWSNFSe As String = xWS.SendRequestPOST("application/json", 30000)
        If Not IsNothing(xRetWSNFSe) Then
            If xRetWSNFSe.ToString.Contains("200") Then
                Dim xJsonV As String = cJSon.GetJSonValue(xRetWSNFSe, "fields")
                Dim xIdAsaas As String = cJSon.GetJSonValue(xJsonV, "CobrancaID")

                varCob.IdAsaas = xIdAsaas

                Return True
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Same request shape and result handling as AddCobranca, posted to the AddAssinatura endpoint.
    ''' </summary>
    Public Function AddAssinatura(ByRef varCob As Cobranca) As Boolean
        If varCob.customer = "" Then varCob.customer = KeyID
        If varCob.customer = "" Then Return False

        Dim xWS As New cConsomeWSAPI
        xWS.URLWSDL = vgServerAPI & "/Auth/AddAssinatura"
        xWS.AddJSon("ClienteID", varCob.customer)
        xWS.AddJSon("TipoCob", System.Enum.GetName(GetType(Cobranca.eTipo), varCob.Tipo))
        xWS.AddJSon("Vencimento", varCob.DataVencimento.Value)
        xWS.AddJSon("Valor", varCob.ValorOriginal)
        xWS.AddJSon("Descricao", varCob.Descricao)
        xWS.ConteudoBody = xWS.GetJSonStr

        Dim xRetWSNFSe As String = xWS.SendRequestPOST("application/json", 30000)
        If Not IsNothing(xRetWSNFSe) Then
            If xRetWSNFSe.ToString.Contains("200") Then
                Dim xJsonV As String = cJSon.GetJSonValue(xRetWSNFSe, "fields")
                Dim xIdAsaas As String = cJSon.GetJSonValue(xJsonV, "CobrancaID")

                varCob.IdAsaas = xIdAsaas

                Return True
            Else
                Return False
            End If
        End If
    End Function

    ''' <summary>
    ''' Charge cache, where Nothing means not loaded yet. AddCliente and GetCliente reset it when
    ''' the client changes.
    ''' </summary>
    Public vListCob As List(Of Cobranca)
    ''' <summary>
    ''' Loads the charges once per client. The list is created before the request, so an empty or
    ''' failed answer leaves an empty cached list and later calls return at once without retrying.
    ''' </summary>
    Public Sub GetCobrancas()
        If Not IsNothing(vListCob) Then Return

        vListCob = New List(Of Cobranca)

        Dim xWS As New cConsomeWSAPI
        xWS.URLWSDL = vgServerAPI & "/Auth/GetCobrancas"
        xWS.AddJSon("KeyID", KeyID)
        xWS.ConteudoBody = xWS.GetJSonStr
        Dim xRetWS As String = xWS.SendRequestPOST("application/json", 10000)
        Dim xJsonV As String = cJSon.GetJSonValue(xRetWS, "fields")
        Dim xVetor As String = cJSon.GetJSonValue(xJsonV, "Contas")
        ' Without a Contas array it returns here, so DiasPendente and the warning keep their
        ' earlier values.
        If IsNothing(xVetor) Then Return

        Dim xJsC As New cJSon(xVetor)

        ' Starts five years ahead so that, when no charge is overdue or awaiting, the day count
        ' below comes out negative and is clamped to 0.
        Dim vMaxData As Date = Date.Now.AddYears(5)

        For x As Integer = 0 To xJsC.vJArray.Count - 1
            Dim xJsV As New cJSon(xJsC.vJArray.Item(x))

            Dim xCobV As New Cobranca
            xCobV.CobJSon2Cob(xJsV.GetJSonStr)

            ' Keeps the earliest due date among unpaid charges only; received, confirmed or
            ' settled charges never move it.
            If xCobV.DataVencimento < vMaxData And (xCobV.SituacaoPgto = Cobranca.eSituacaoPgto.Vencida Or xCobV.SituacaoPgto = Cobranca.eSituacaoPgto.Aguardando) Then vMaxData = xCobV.DataVencimento

            vListCob.Add(xCobV)
        Next
        OrdenaCobrancas()

        ' Example: if the oldest overdue charge was due 25 days ago, DiasPendente is 25 and
        ' SetaAviso picks A2.
        DiasPendente = DateDiff(DateInterval.Day, vMaxData, Date.Now)
        If DiasPendente < 0 Then DiasPendente = 0      '-> Se teve reset ou ajuste, zera!

        SetaAviso()
    End Sub

    ''' <summary>
    ''' Tests the thresholds in rising order so the highest one passed wins. Over 10 days gives A1
    ''' and over 20 gives A2, both with the first message; over 30 gives B1, over 45 B2 and over 60
    ''' B3, all with the second. At 10 days or less nothing is assigned, and the previous code and
    ''' message remain.
    ''' </summary>
    Private Sub SetaAviso()
        If DiasPendente > 10 Then
            TipoAviso = "A1"
            MensagemAviso = varVGAviso1
        End If
        If DiasPendente > 20 Then
            TipoAviso = "A2"
            MensagemAviso = varVGAviso1
        End If

        If DiasPendente > 30 Then
            TipoAviso = "B1"
            MensagemAviso = varVGAviso2
        End If
        If DiasPendente > 45 Then
            TipoAviso = "B2"
            MensagemAviso = varVGAviso2
        End If
        If DiasPendente > 60 Then
            TipoAviso = "B3"
            MensagemAviso = varVGAviso2
        End If
    End Sub

    ''' <summary>
    ''' Sorts vListCob by DataVencimento, earliest first, by repeatedly moving the earliest
    ''' remaining item out of a copy. Ties keep their original order because only a strictly earlier
    ''' date replaces the pick. Example: charges due in 10, 5 and 20 days come out as 5, 10, 20.
    ''' vListCob must already exist.
    ''' </summary>
    Public Sub OrdenaCobrancas()
        If vListCob.Count = 0 Then Return

        Dim vListTemp As New List(Of Cobranca)
        For y = 0 To vListCob.Count - 1
            vListTemp.Add(vListCob.Item(y))
        Next
        vListCob.Clear()

        Do Until vListTemp.Count = 0
            Dim yMax As Integer = 0
            Dim vMaxData As Date = Date.Now
            vMaxData = Date.MaxValue

            For y = 0 To vListTemp.Count - 1
                If vMaxData > vListTemp.Item(y).DataVencimento Then
                    vMaxData = vListTemp.Item(y).DataVencimento
                    yMax = y
                End If
            Next

            vListCob.Add(vListTemp.Item(yMax))

            vListTemp.Remove(vListTemp.Item(yMax))
        Loop
    End Sub

    ''' <summary>
    ''' Asks the API for the PIX payment code of one charge, sending KeyID under the name KeyString.
    ''' It returns an empty string when there is no answer or the answer lacks 200.
    ''' </summary>
    Public Function GetPayPIX(ByVal varCobId As String) As String
        Dim xWS As New cConsomeWSAPI

        xWS.URLWSDL = vgServerAPI & "/Auth/GetPIX"
        xWS.AddJSon("KeyString", KeyID)
        xWS.AddJSon("CobrancaID", varCobId)
        xWS.ConteudoBody = xWS.GetJSonStr

        Dim xRetWSNFSe As String = xWS.SendRequestPOST("application/json", 10000)
        If Not IsNothing(xRetWSNFSe) AndAlso xRetWSNFSe.Contains("200") Then
            Dim xJsonV As String = cJSon.GetJSonValue(xRetWSNFSe, "fields")
            Dim xPIX As String = cJSon.GetJSonValue(xJsonV, "PIX")
            Return xPIX
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Does nothing unless varCNPJ passes the CPF/CNPJ check. Otherwise it opens the invoice page
    ''' with the default handler for the URL, passing the number reduced to digits, the system and
    ''' the day password from cEmpresas.
    ''' </summary>
    Public Sub winform_MostraFaturas(ByVal varCNPJ As String, ByVal varSistema As String)
        If cFormat.Confere_CPF_CNPJ(varCNPJ) = False Then Return
        Dim xSenhaDia As String = cEmpresas.Get_SenhaDia(varCNPJ)
        Diagnostics.Process.Start("https://www.empresamodelo.example/Boletos.aspx" &
                                  "?CNPJ=" & cFormat.Somente_Numero(varCNPJ, "") &
                                  "&Sistema=" & varSistema &
                                  "&Senha=" & xSenhaDia)
    End Sub

#End Region

End Class
