' Stand-in for the card terminal program "Veltatia-TEF" (TEF-App), written for this project (SolviVo).
' cTEF writes each request as <folder>\Comunica\Entrada\<name>.txt (lines "KEY:value") and waits for
' Comunica\Saida\S<name> ("KEY: value" lines). This program watches its working folder (cTEF starts it
' there) and answers each request from what it was sent: STATUS answers ATIVO, VERSAO its version, a
' sale (Venda/Receber) with a positive amount is approved for that amount and card type, with an NSU and
' a receipt; no amount is refused. There is no card reader: the card brand shown on the receipt is the
' setting [TEF] Bandeira of TEFApp.ini in that folder (default "TESTE").
Imports System.IO
Imports System.Text

Module TEFApp

    Sub Main()
        Dim vPasta As String = Directory.GetCurrentDirectory()
        Dim vEntrada As String = Path.Combine(vPasta, "Comunica", "Entrada")
        Dim vSaida As String = Path.Combine(vPasta, "Comunica", "Saida")
        Directory.CreateDirectory(vEntrada)
        Directory.CreateDirectory(vSaida)
        ' One instance per folder: a second start (cTEF starts it again when it can't see it running)
        ' finds the lock taken and ends.
        Dim vTrava As FileStream
        Try
            vTrava = New FileStream(Path.Combine(vPasta, "Comunica", "TEFApp.lock"), FileMode.OpenOrCreate, FileAccess.ReadWrite, FileShare.None)
        Catch ex As IOException
            Exit Sub
        End Try
        Dim vUltimo As DateTime = DateTime.Now

        ' Idle for ten minutes with no request: the stand-in ends by itself.
        While (DateTime.Now - vUltimo).TotalMinutes < 10
            For Each vArquivo As String In Directory.GetFiles(vEntrada, "*.txt")
                Try
                    Responde(vArquivo, vSaida, vPasta)
                    File.Delete(vArquivo)
                Catch ex As IOException
                    ' Still being written or renamed by cTEF: tried again on the next pass.
                End Try
                vUltimo = DateTime.Now
            Next
            Threading.Thread.Sleep(200)
        End While
        vTrava.Dispose()
    End Sub

    Private Sub Responde(vArquivo As String, vSaida As String, vPasta As String)
        Dim vPedido As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each vLinha As String In File.ReadAllLines(vArquivo, Encoding.UTF8)
            Dim vPos As Integer = vLinha.IndexOf(":"c)
            If vPos > 0 Then vPedido(vLinha.Substring(0, vPos).Trim) = vLinha.Substring(vPos + 1).Trim
        Next
        Dim vNome As String = Path.GetFileName(vArquivo)
        Dim vComando As String = If(vPedido.ContainsKey("COMANDO"), vPedido("COMANDO").ToUpper, "")
        Dim vResposta As New List(Of String)

        Select Case vComando
            Case "STATUS"
                vResposta.Add("RESULTADO: 000 - ATIVO")
            Case "VERSAO"
                vResposta.Add("RESULTADO: 000 - 1.0 (stand-in)")
            Case "ADMINISTRATIVO", "ADMIN"
                vResposta.Add("RESULTADO: 000 - ADMINISTRATIVO CONCLUIDO")
            Case "VENDA", "RECEBER"
                Dim vValor As Decimal = 0
                Dim vTexto As String = If(vPedido.ContainsKey("VALORLIQUIDO"), vPedido("VALORLIQUIDO"), "")
                Decimal.TryParse(vTexto.Replace(".", ""), Globalization.NumberStyles.Number, New Globalization.CultureInfo("pt-BR"), vValor)
                If vValor <= 0 Then
                    vResposta.Add("RESULTADO: 001 - VALOR INVALIDO")
                    vResposta.Add("MENSAGEM: Valor não informado")
                Else
                    File.WriteAllText(Path.Combine(vSaida, "P" & vNome), "Processando transação" & vbCrLf, Encoding.UTF8)
                    Dim vCartao As String = Valor(vPedido, "CARTAO", "CREDITO")
                    Dim vFinanciamento As String = Valor(vPedido, "FINANCIAMENTO", "A VISTA")
                    Dim vParcelas As String = Valor(vPedido, "PARCELAS", "1")
                    Dim vBandeira As String = LeIni(Path.Combine(vPasta, "TEFApp.ini"), "Bandeira", "TESTE")
                    Dim vNSU As String = DateTime.Now.ToString("HHmmssfff")
                    Dim vValorTexto As String = vValor.ToString("N2", New Globalization.CultureInfo("pt-BR"))
                    Dim vComprovante As String = String.Join("vbCrLf", New String() {
                        "COMPROVANTE DE VENDA - TEF", "CARTAO " & vCartao & " " & vBandeira, vFinanciamento & " " & vParcelas & "x",
                        "VALOR R$ " & vValorTexto, "NSU " & vNSU, DateTime.Now.ToString("dd/MM/yyyy HH:mm:ss")})
                    vResposta.Add("RESULTADO: 000 - APROVADO")
                    vResposta.Add("MENSAGEM: TRANSACAO APROVADA")
                    vResposta.Add("VALORLIQUIDO: " & vValorTexto)
                    vResposta.Add("AUTORIZADOR: " & Valor(vPedido, "AUTORIZADOR", "STAND-IN"))
                    vResposta.Add("PAGAMENTO: " & Valor(vPedido, "PAGAMENTO", "CARTAO"))
                    vResposta.Add("CARTAO: " & vCartao)
                    vResposta.Add("FINANCIAMENTO: " & vFinanciamento)
                    vResposta.Add("BANDEIRA: " & vBandeira)
                    vResposta.Add("PARCELAS: " & vParcelas)
                    vResposta.Add("COMPROVANTE: " & vComprovante)
                    vResposta.Add("NUMERO: " & vNSU)
                End If
            Case Else
                vResposta.Add("RESULTADO: 002 - COMANDO DESCONHECIDO")
        End Select

        ' Written under a temporary name first, so cTEF never reads half a reply.
        Dim vTemp As String = Path.Combine(vSaida, "S" & vNome & ".tmp")
        File.WriteAllLines(vTemp, vResposta, New UTF8Encoding(False))
        File.Move(vTemp, Path.Combine(vSaida, "S" & vNome))
    End Sub

    Private Function Valor(vPedido As Dictionary(Of String, String), vChave As String, vPadrao As String) As String
        If vPedido.ContainsKey(vChave) AndAlso vPedido(vChave) <> "" Then Return vPedido(vChave)
        Return vPadrao
    End Function

    Private Function LeIni(vArquivo As String, vChave As String, vPadrao As String) As String
        If Not File.Exists(vArquivo) Then Return vPadrao
        For Each vLinha As String In File.ReadAllLines(vArquivo)
            If vLinha.StartsWith(vChave & "=", StringComparison.OrdinalIgnoreCase) Then Return vLinha.Substring(vChave.Length + 1).Trim
        Next
        Return vPadrao
    End Function

End Module
