' Drives an external TEF payment application by exchanging text files in its Comunica folders, and
' exposes the parsed result. Each command (status, version or a payment flow) is written to
' Comunica/Entrada under a time-stamped name. The caller then spins on Application.DoEvents while
' a 500 ms timer polls Comunica/Saida for a P-prefixed progress file or an S-prefixed result file
' with that same name. The result file is parsed into Retorno and moved to Processados, or a
' countdown declares a timeout; either path clears Processando, which ends the wait. Other methods
' start, stop or restart the external process and render the returned receipt as a PDF.
Imports System.Runtime.InteropServices

Public Class cTEF

    ''' <summary>
    ''' Its Tick runs on the UI thread only while a waiting loop pumps messages. Each command
    ''' enables it, and the tick disables it once _Processando is False.
    ''' </summary>
    Private vcTimer As Timer
    ''' <summary>
    ''' Each tick writes the latest status and countdown here, so commands assign it from their
    ''' argument before enabling the timer.
    ''' </summary>
    Public vcLabel As Label


    ''' <summary>
    ''' Set True when a command is sent and cleared by LeRetorno or by the timeout in Timer_Tick;
    ''' the command methods loop until it is False.
    ''' </summary>
    Private _Processando As Boolean

    Private _CodigoRetorno As String
    Private _DescricaoRetorno As String

    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(hWnd As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' A process without a main window reports IntPtr.Zero and is left where it is.
    ''' </summary>
    Private Sub BringProcessToFront(ByVal process As Process)
        If process.MainWindowHandle <> IntPtr.Zero Then
            SetForegroundWindow(process.MainWindowHandle)
        End If
    End Sub

    Public ReadOnly Property Processando As Boolean
        Get
            Return _Processando
        End Get
    End Property
    Public ReadOnly Property CodigoRetorno As String
        Get
            Return _CodigoRetorno
        End Get
    End Property
    Public ReadOnly Property DescricaoRetorno As String
        Get
            Return _DescricaoRetorno
        End Get
    End Property

    Public Enum TEFComando
        Administrativo
        Venda
        Receber
    End Enum
    Public Enum TEFPagamento
        NENHUM
        CARTAO
        CARTEIRA_VIRTUAL
        CHEQUE
        DINHEIRO
    End Enum
    Public Enum TEFCartao
        NENHUM
        DEBITO
        CREDITO
        OUTROS
        VOUCHER_PAT
    End Enum
    Public Enum TEFFinanciamento
        NENHUM
        A_VISTA
        PARCELADO_ESTABELECIMENTO
        PARCELADO_EMISSOR
        PRE_DATADO
    End Enum

    ''' <summary>
    ''' Holds the parsed result of one command. The defaults "009" and "(sem dados)" remain when the
    ''' result file carries no RESULTADO line.
    ''' </summary>
    Public Class TefRetorno
        Public Property CodigoRet As String = "009"
        Public Property DescricaoRet As String = "(sem dados)"

        Public Property MensagemDLL As String = Nothing
        Public Property ValorLiquido As Double = 0
        Public Property Autorizador As String = Nothing
        Public Property Pagamento As String = Nothing
        Public Property Cartao As String = Nothing
        Public Property Financiamento As String = Nothing
        Public Property Bandeira As String = Nothing
        Public Property Parcelas As String = Nothing
        Public Property Comprovante As String = Nothing
        Public Property Numero As String = Nothing

    End Class

    ''' <summary>
    ''' The request that EnviaFluxo turns into a command file; enum fields left at their zero member
    ''' are sent empty.
    ''' </summary>
    Public Class TefFluxo
        Public Comando As TEFComando
        Public Valor As Double
        Public Autorizador As String
        Public Pagamento As TEFPagamento
        Public Cartao As TEFCartao
        Public Financiamento As TEFFinanciamento
        Public Parcelas As Integer

    End Class


    ''' <summary>
    ''' The name is trimmed and upper-cased first, so input that differs only in case or surrounding
    ''' spaces picks the same entry. Any name outside the list returns an empty string.
    ''' </summary>
    Public Shared Function Get_CNPJAutorizador(varNome As String) As String
        varNome = Trim(varNome.ToUpper)
        Select Case varNome

            Case "BIN"
                Return "04962772000165"

            Case "VERO"
                Return "92702067000196"

            Case "STONE"
                Return "16501555000157"

            Case "REDE"
                Return "01425787000104"

            Case "GETNET"
                Return "10440482000154"

            Case "PAGSEGURO"
                Return "08561701000101"

            Case Else
                Return ""

        End Select
    End Function
    ''' <summary>
    ''' Uses Contains rather than equality, so "VISA ELECTRON" gives "01". VISA is tested first, so
    ''' a name containing both words also gives "01"; anything else gives "99".
    ''' </summary>
    Public Shared Function Get_Bandeira(varNome As String) As String
        varNome = Trim(varNome.ToUpper)
        If varNome.Contains("VISA") Then
            Return "01"
        ElseIf varNome.Contains("MASTERCARD") Then
            Return "02"
        Else
            Return "99"
        End If

    End Function

    Public vcProcessoNome As String = "Veltatia-TEF"
    ''' <summary>
    ''' Read from TEF.ini, section TEF, key Path-EXE, defaulting to App_Path\TEF-App. It is declared
    ''' before varArquivoLog, and field initialisers run in declaration order, so that log path can
    ''' use it.
    ''' </summary>
    Public vcPathTEFexe As String = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")


    Public vcComprovanteVias As Integer = CInt(cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Comprovante-vias", "1"))
    Public vcFilename As String
    Public ComprovantePDF As String
    ''' <summary>
    ''' Counts timer ticks rather than seconds; the constructor sets it to 20 and Timer_Tick resets
    ''' it on every status change.
    ''' </summary>
    Public vcTimeOutEspera As Long = 99999
    Public Fluxo As TefFluxo
    Public Retorno As New TefRetorno
    ''' <summary>
    ''' Lines of the most recent progress or result file. It is Nothing until one arrives, which
    ''' makes LePastaSaidas report "Aguardando informações".
    ''' </summary>
    Public vcUltInfo As List(Of String) = Nothing
    ''' <summary>
    ''' First line seen on the previous tick, compared to detect a status change.
    ''' </summary>
    Private vcUltInfo1 As String = ""
    ''' <summary>
    ''' The date is fixed at construction, so an instance that lives past midnight keeps logging to
    ''' the earlier day's file.
    ''' </summary>
    Private varArquivoLog As String = vcPathTEFexe + "\Logs\Log-c" + Format(DateTime.Now, "yyyyMMdd") + ".TXT"


    Public Sub New()
        _Processando = False

        Fluxo = New TefFluxo
        Retorno = New TefRetorno

        ' At 500 ms, a countdown of 20 lasts about 10 s and one of 90 lasts about 45 s.
        vcTimer = New Timer
        vcTimer.Interval = 500
        vcTimeOutEspera = 20
        AddHandler vcTimer.Tick, AddressOf Timer_Tick

        ' Started and then disabled immediately, so the timer stays idle until a command sets
        ' Enabled.
        vcTimer.Start()
        vcTimer.Enabled = False

    End Sub


    ''' <summary>
    ''' The countdown falls only while the first status line stays the same. Trace: the first tick
    ''' reads "Aguardando informações", which differs from "", so the count is set to 20. Twenty
    ''' unchanged ticks later it reaches 0 and the command times out. A new progress line instead
    ''' resets it to 90.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim varInfo As List(Of String) = LePastaSaidas()

        If vcUltInfo1 = varInfo(0) Then
            vcTimeOutEspera -= 1
        Else
            vcUltInfo1 = varInfo(0)

            If vcUltInfo1 <> "Aguardando informações" Then
                vcTimeOutEspera = 90
            Else
                vcTimeOutEspera = 20
            End If
        End If

        vcLabel.Text = varInfo(0) + " -  (" & vcTimeOutEspera & ")"


        ' On timeout a fresh Retorno replaces any partial data, and clearing _Processando releases
        ' the caller's wait loop.
        If vcTimeOutEspera <= 0 Then
            _CodigoRetorno = "009"
            _DescricaoRetorno = ""
            _Processando = False

            Retorno = New TefRetorno
            Retorno.CodigoRet = "009"
            Retorno.DescricaoRet = "Sem comunicação com TEF-App"

            cFile.AddLogArqTXT("Não processou : " & Retorno.CodigoRet & " - " & Retorno.DescricaoRet & " (" & vcFilename & ")", varArquivoLog)

        End If

        ' Reached after either LeRetorno or the timeout has cleared the flag, so polling stops.
        If Not _Processando Then
            vcTimer.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Makes up to three kill attempts and looks the process up again after each. Kill exceptions
    ''' are ignored because the lookup decides the outcome; a negative ID means the process is gone
    ''' and True is returned.
    ''' </summary>
    Public Function Desliga_TEFApp(Optional varTentativa As Integer = 0) As Boolean
        Dim varID, i As Integer
        varID = cProcessos.ProcuraID("Veltatia-TEF")
        If varID < 0 Then
            Return True
        End If

        For i = 1 To 3
            Try
                cProcessos.DesligaKill(varID)
            Catch ex As Exception
            End Try

            varID = cProcessos.ProcuraID("Veltatia-TEF")
            If varID < 0 Then Exit For
        Next

        If varID > 0 Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns True without starting anything when the process is already found. Otherwise it
    ''' launches the exe with its own folder as the second argument and waits 1000 ms before
    ''' checking again.
    ''' </summary>
    Public Function Liga_TEFApp(Optional varTentativa As Integer = 0) As Boolean
        Dim varID As Integer
        varID = cProcessos.ProcuraID("Veltatia-TEF")
        If varID > 0 Then
            Return True
        End If

        If vcPathTEFexe = "" Then
            vcPathTEFexe = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")
        End If

        Dim varIniciado As Boolean = False
        Try
            varIniciado = cProcessos.Executa(vcPathTEFexe + "\Veltatia-TEF.exe", vcPathTEFexe)
        Catch ex As Exception
        End Try

        cFuncoes.TempoMilisec(1000, True)

        ' A second look checks whether the process is now running, without starting it again. Under
        ' Mono a started .exe is listed under the runtime's name, so a good start also counts.
        Return cProcessos.ProcuraID("Veltatia-TEF") > 0 Or varIniciado

    End Function
    ''' <summary>
    ''' Runs the blocking restart on a thread-pool thread so an awaiting UI stays responsive; the
    ''' result is always True.
    ''' </summary>
    Public Async Function Reiniciar() As Task(Of Boolean)
        Await Task.Run(AddressOf cReiniciar)
        Return True
    End Function
    Private Function cReiniciar() As Integer
        If vcPathTEFexe = "" Then
            vcPathTEFexe = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")
        End If

        ' The Splash setting is saved and forced to "0" so the restarted application comes up
        ' without it. The saved value is written back only after Liga_TEFApp returns.
        Dim varSplash As String = cConfig_Ini.ConfigGet(vcPathTEFexe + "\TEFApp.ini", "TEF", "Splash", "0")
        cConfig_Ini.ConfigSet(vcPathTEFexe + "\TEFApp.ini", "TEF", "Splash", "0")

        Desliga_TEFApp()
        ' A 2000 ms pause separates the stop from the start.
        cFuncoes.TempoMilisec(2000, False)
        Liga_TEFApp()

        cConfig_Ini.ConfigSet(vcPathTEFexe + "\TEFApp.ini", "TEF", "Splash", varSplash)

        Return 0

    End Function



    ''' <summary>
    ''' Each line is read as "KEY: value". The key is the text before the first ": ", and the value
    ''' is the rest rejoined with ": ", so "MENSAGEM: a: b" keeps "a: b". Lines without ": " yield
    ''' an empty value and are skipped, and unknown keys are ignored. Starting from a fresh
    ''' TefRetorno means absent keys keep their defaults.
    ''' </summary>
    Private Sub Preenche_Retorno(vLinhasSaida As List(Of String))
        Retorno = New TefRetorno

        Dim vContadorLinha As Integer
        For vContadorLinha = 0 To vLinhasSaida.Count - 1 Step 1
            Dim vChave As String = vLinhasSaida(vContadorLinha).Split(New String() {": "}, StringSplitOptions.None)(0)
            Dim varValor As String = String.Join(": ", vLinhasSaida(vContadorLinha).Split({": "}, StringSplitOptions.None).Skip(1))
            If String.IsNullOrEmpty(varValor) Then
                Continue For
            End If


            Select Case vChave.ToUpper
                Case "RESULTADO"
                    ' For example, "000 - ATIVO" gives CodigoRet "000" and DescricaoRet "ATIVO".
                    Retorno.CodigoRet = varValor.Split(New String() {" - "}, StringSplitOptions.None)(0)
                    Retorno.DescricaoRet = varValor.Split(New String() {" - "}, StringSplitOptions.None)(1)

                Case "MENSAGEM"
                    Retorno.MensagemDLL = varValor

                Case "VALORLIQUIDO"
                    Retorno.ValorLiquido = CDbl(varValor)

                Case "AUTORIZADOR"
                    Retorno.Autorizador = varValor

                Case "PAGAMENTO"
                    Retorno.Pagamento = varValor

                Case "CARTAO"
                    Retorno.Cartao = varValor

                Case "FINANCIAMENTO"
                    Retorno.Financiamento = varValor

                Case "BANDEIRA"
                    Retorno.Bandeira = varValor

                Case "PARCELAS"
                    Retorno.Parcelas = varValor

                Case "COMPROVANTE"
                    ' The receipt arrives on one line with literal "vbCrLf" markers. These are
                    ' replaced before "vbCr", which would otherwise match their start and leave a
                    ' stray "Lf".
                    Retorno.Comprovante = varValor.Replace("vbCrLf", vbCrLf).Replace("vbCr", vbCr)

                Case "NUMERO"
                    Retorno.Numero = varValor

            End Select

        Next

    End Sub

    ''' <summary>
    ''' Checks the S result file first and the P progress file second. Failing both, it repeats the
    ''' last lines, so an unchanged status keeps the countdown running.
    ''' </summary>
    Private Function LePastaSaidas() As List(Of String)

        If String.IsNullOrEmpty(vcFilename) Then Return Nothing

        Dim varFullpath As String = String.Format("{0}/Comunica/Saida/S{1}", vcPathTEFexe, vcFilename)
        If cFile.Exists(varFullpath) Then
            vcUltInfo = LeRetorno(varFullpath)
            Return vcUltInfo
        End If

        varFullpath = String.Format("{0}/Comunica/Saida/P{1}", vcPathTEFexe, vcFilename)
        If cFile.Exists(varFullpath) Then
            Dim vLista As List(Of String) = cFile.ReadLines(varFullpath, Nothing)
            ' Each progress file is deleted after reading so it is shown once. vcUltInfo keeps its
            ' lines for the following ticks.
            cFile.Apaga_Arquivo(varFullpath)
            vcUltInfo = vLista
            Return vLista
        End If

        Dim vLinhasSaida As List(Of String)
        If IsNothing(vcUltInfo) Then
            vLinhasSaida = New List(Of String)
            vLinhasSaida.Add("Aguardando informações")
            Return vLinhasSaida
        Else
            Return vcUltInfo
        End If

    End Function
    ''' <summary>
    ''' Moving the file to Processados stops it from being read twice. The parsed code and
    ''' description are then copied into the read-only properties, and clearing _Processando ends
    ''' the caller's wait.
    ''' </summary>
    Public Function LeRetorno(vFullpath As String) As List(Of String)

        ' A value without a drive colon or a leading "/" is taken as a bare file name inside
        ' Comunica/Saida, written with "/" so the move to Processados below finds that part.
        If Not vFullpath.Contains(":") And Not vFullpath.StartsWith("/") Then
            vFullpath = vcPathTEFexe & "/Comunica/Saida/" & vFullpath
        End If

        If cFile.Exists(vFullpath) Then
            Dim WDLinhasSaida As List(Of String)
            WDLinhasSaida = cFile.ReadLines(vFullpath, Nothing)

            cFile.MKDirSub(vcPathTEFexe & "/Comunica/Processados", False)
            ' The Replace only matches paths built with "/", which is how LePastaSaidas and the
            ' bare-name branch above form them.
            cFile.RenameFile(vFullpath, vFullpath.Replace("Comunica/Saida", "Comunica/Processados"))

            Preenche_Retorno(WDLinhasSaida)

            _CodigoRetorno = Retorno.CodigoRet
            _DescricaoRetorno = Retorno.DescricaoRet
            _Processando = False

            cFile.AddLogArqTXT("Saída Processada : " & Retorno.CodigoRet & " - " & Retorno.DescricaoRet & " (" & vcFilename & ")", varArquivoLog)

            Return WDLinhasSaida

        End If

        ' When no file is found, Retorno is left untouched and only the codes change.
        _CodigoRetorno = "999"
        _DescricaoRetorno = "Erro genérico"
        _Processando = False
        Return Nothing

    End Function

    ''' <summary>
    ''' The zero member (NENHUM in each enum here) gives Nothing, which concatenates as empty text.
    ''' Other members return their name with underscores as spaces, so PARCELADO_EMISSOR becomes
    ''' "PARCELADO EMISSOR".
    ''' </summary>
    Private Function Get_EnumValue(vEnum As Object) As String
        If CInt(vEnum) = 0 Then
            Return Nothing
        End If

        Return vEnum.ToString.Replace("_"c, " "c)
    End Function

    Public Function VerificaAtivo(ByRef varLabel As Label) As Boolean

        ' Cleared so that, if the wait ends through LeRetorno's missing-file branch without
        ' replacing Retorno, an earlier "ATIVO" cannot count.
        Retorno.DescricaoRet = ""

        Dim vcConteudo As String = "COMANDO:STATUS"
        ' The name follows the pattern yyyyMMddHHmm-key.tmp. It is written as .tmp and renamed so
        ' that only the finished file carries the .txt name. vcFilename keeps that .txt name,
        ' which LePastaSaidas prefixes with S or P.
        Dim vcFilenameTemp As String = String.Format("{0}-{1}.tmp", Format(DateTime.Now, "yyyyMMddHHmm"), cFuncoes.GeraBigKeyString(4, True))
        vcFilename = vcFilenameTemp.Replace(".tmp", ".txt")

        If vcPathTEFexe = "" Then
            vcPathTEFexe = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")
        End If

        Dim varFullpathTemp As String = vcPathTEFexe + String.Format("/Comunica/Entrada/{0}", vcFilenameTemp)

        cFile.GravaTXT(varFullpathTemp, vcConteudo, True, True)

        cFile.RenameFile(varFullpathTemp, varFullpathTemp.Replace(".tmp", ".txt"))

        '===========================================================
        ' Lê o arquivo de retorno, e processa
        '===========================================================

        vcUltInfo = Nothing
        ' Reset so the first tick sees a change and starts the countdown at 20.
        vcUltInfo1 = ""
        _Processando = True
        vcLabel = varLabel
        vcTimer.Enabled = True


        ' Pumping messages lets the timer tick; the loop ends only after a result or a timeout.
        While _Processando
            Application.DoEvents()
        End While


        ' Compared after upper-casing, so "Ativo" also counts; a timeout leaves "Sem comunicação
        ' com TEF-App" and returns False.
        If Retorno.DescricaoRet.ToUpper = "ATIVO" Then
            Return True
        End If

        Return False

    End Function

    Public Function GetVersao(ByRef varLabel As Label) As String

        Retorno.DescricaoRet = ""

        Dim vcConteudo As String = "COMANDO:VERSAO"
        Dim vcFilenameTemp As String = String.Format("{0}-{1}.tmp", Format(DateTime.Now, "yyyyMMddHHmm"), cFuncoes.GeraBigKeyString(4, True))
        vcFilename = vcFilenameTemp.Replace(".tmp", ".txt")

        If vcPathTEFexe = "" Then
            vcPathTEFexe = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")
        End If

        Dim varFullpathTemp As String = vcPathTEFexe + String.Format("/Comunica/Entrada/{0}", vcFilenameTemp)

        cFile.GravaTXT(varFullpathTemp, vcConteudo, True, True)

        cFile.RenameFile(varFullpathTemp, varFullpathTemp.Replace(".tmp", ".txt"))

        '===========================================================
        ' Lê o arquivo de retorno, e processa
        '===========================================================

        vcUltInfo = Nothing
        vcUltInfo1 = ""
        _Processando = True
        vcLabel = varLabel
        vcTimer.Enabled = True

        While _Processando
            Application.DoEvents()
        End While


        ' The version text is returned only with code "000"; any other code, including "009" on
        ' timeout, gives "-".
        If Retorno.CodigoRet = "000" Then
            Return Retorno.DescricaoRet
        End If

        Return "-"

    End Function


    ''' <summary>
    ''' Always returns True once the wait ends, whether on a result or a timeout, so callers must
    ''' inspect Retorno or CodigoRetorno.
    ''' </summary>
    Public Function EnviaFluxo(ByRef varLabel As Label) As Boolean

        If vcProcessoNome <> "" Then
            Dim processes As Process() = Process.GetProcessesByName(vcProcessoNome)
            If processes.Length > 0 Then
                BringProcessToFront(processes(0))
            End If

        End If

        Dim vValor As String = ""
        If Fluxo.Valor > 0 Then vValor = cFormat.Moeda(CStr(Fluxo.Valor), "", -1)

        Dim vConteudo As String

        vConteudo = String.Join(vbCrLf, New String() {
            $"COMANDO:{cFormat.Left(Fluxo.Comando.ToString(), 5)}",
            $"VALORLIQUIDO:{vValor}",
            $"AUTORIZADOR:{Fluxo.Autorizador}",
            $"PAGAMENTO:{Get_EnumValue(Fluxo.Pagamento)}",
            $"CARTAO:{Get_EnumValue(Fluxo.Cartao)}",
            $"FINANCIAMENTO:{Get_EnumValue(Fluxo.Financiamento)}",
            $"PARCELAS:{If(IsNumeric(Fluxo.Parcelas), Fluxo.Parcelas, 0)}"
        })


        ' Lines are written as KEY:value with no space after the colon. For example, CARTAO,
        ' CREDITO and A_VISTA produce "PAGAMENTO:CARTAO", "CARTAO:CREDITO" and "FINANCIAMENTO:A
        ' VISTA", while NENHUM leaves "PAGAMENTO:". PARCELAS is sent only when it is above zero.
        vConteudo = "COMANDO:" & Fluxo.Comando.ToString & vbCrLf
        vConteudo += "VALORLIQUIDO:" & vValor & vbCrLf
        vConteudo += "AUTORIZADOR:" & Fluxo.Autorizador & vbCrLf
        vConteudo += "PAGAMENTO:" & Get_EnumValue(Fluxo.Pagamento) & vbCrLf
        vConteudo += "CARTAO:" & Get_EnumValue(Fluxo.Cartao) & vbCrLf
        vConteudo += "FINANCIAMENTO:" & Get_EnumValue(Fluxo.Financiamento) & vbCrLf

        If IsNumeric(Fluxo.Parcelas) AndAlso Fluxo.Parcelas * 1 > 0 Then
            vConteudo += "PARCELAS:" & Fluxo.Parcelas & vbCrLf
        End If

        Dim vcFilenameTemp As String = String.Format("{0}-{1}.tmp", Format(DateTime.Now, "yyyyMMddHHmm"), cFuncoes.GeraBigKeyString(4, True))
        vcFilename = vcFilenameTemp.Replace(".tmp", ".txt")

        If vcPathTEFexe = "" Then
            vcPathTEFexe = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")
        End If

        Dim varFullpathTemp As String = vcPathTEFexe + String.Format("/Comunica/Entrada/{0}", vcFilenameTemp)

        cFile.GravaTXT(varFullpathTemp, vConteudo, True, True)

        cFile.RenameFile(varFullpathTemp, varFullpathTemp.Replace(".tmp", ".txt"))

        ' The log records the .tmp name, while responses are looked up by the .txt name.
        cFile.AddLogArqTXT("Fluxo : " & Fluxo.Comando.ToString & " - " & vValor & " (" & vcFilenameTemp & ")", varArquivoLog)


        vcUltInfo = Nothing
        vcUltInfo1 = ""
        _Processando = True
        vcLabel = varLabel
        vcTimer.Enabled = True

        While _Processando
            Application.DoEvents()
        End While


        Return True

    End Function

    ''' <summary>
    ''' Reads TEF.ini on every call and does not store the result in vcPathTEFexe.
    ''' </summary>
    Public Function Get_PathEXE()
        Return cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")
    End Function

    Public Sub Gera_ComprovantePDF(Optional vSavePath As String = Nothing)

        ' Does nothing when the last result carried no receipt, and ComprovantePDF keeps its
        ' previous value.
        If String.IsNullOrEmpty(Retorno.Comprovante) Then Return

        If String.IsNullOrEmpty(vSavePath) Then
            Dim vPasta As String

            If vcPathTEFexe = "" Then
                vcPathTEFexe = cConfig_Ini.ConfigGet(Funcoes.App_Path() + "\TEF.ini", "TEF", "Path-EXE", Funcoes.App_Path() + "\TEF-App")
            End If

            vPasta = vcPathTEFexe & "/PDFs"

            ' The default file is PDFs/<command file name>.pdf under the TEF folder, so it matches
            ' the command that produced the receipt.
            vSavePath = vPasta + "/" & vcFilename.Replace(".txt", ".pdf")

        End If

        ' CRLF is listed before CR so that a CRLF pair splits as a single break.
        Dim varLines() As String = Retorno.Comprovante.Split(New String() {vbCrLf, vbCr}, StringSplitOptions.None)
        Dim varSpacing As Integer = 1
        Dim _Text As New cPDF.PDF_Text
        With _Text
            .FontStyle = PdfSharp.Drawing.XFontStyleEx.Regular
            .Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
            .FontName = "Consolas"
            .FontSize = 9

        End With

        ' Height counts every line at font size plus spacing, plus 40. For example, 10 lines give
        ' 10*9 + 9*1 + 40 = 139.
        Dim varPDFheight As Integer = (varLines.Length * _Text.FontSize) + ((varLines.Length - 1) * varSpacing) + 40
        Dim PDF As New cPDF
        PDF._TipoPapel = cPDF.TipoPapel.Bobina
        PDF._ModoDesign = False
        PDF.PDFNew(varPDFheight)

        ' Only the first line is placed at an absolute position; later lines follow with
        ' ProximaLinha. Blank lines are skipped yet still counted in the height above, which
        ' leaves spare space at the end.
        PDF.Imprime_Texto(varLines(0), _Text, cPDF.RecPosition.Absoluto, varSpacing + 2, 2, 0, 210)

        For Each Linha In varLines.Skip(1)
            If Trim(Linha).Length = 0 Then
                Continue For
            End If

            PDF.Imprime_Texto(Linha, _Text, cPDF.RecPosition.ProximaLinha, varSpacing, 2, 0, 210)
        Next

        PDF.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 8, 5, 0, 210, PdfSharp.Drawing.XColors.Black)

        cFile.MKDirSub(vSavePath, False)


        PDF.PDFSave(vSavePath)

        ' Assigned only after PDFSave returns.
        ComprovantePDF = vSavePath

    End Sub


End Class
