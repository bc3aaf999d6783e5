Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Funções gerais: esperas, chaves únicas e aleatórias, início/fim de mês, dia da semana e a
''' cifra própria (Cripto/DesCripto) das senhas e códigos que o sistema grava.
''' </summary>
Public Module cFuncoes

    Private ReadOnly vfAleatorio As New Random()
    Private ReadOnly vfChaveTrava As New Object
    Private vfUltimaChave As String = ""

    ' Cripto/DesCripto trocam só letras e dígitos, dentro do mesmo alfabeto e com deslocamento
    ' pela posição: a saída tem o mesmo tamanho da entrada e continua segura em .ini, SQL e URL.
    Private Const vfAlfabeto As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"

    Private Function fCriptoDesloca(ByVal varPosicao As Integer) As Integer
        Return (varPosicao * 17 + 29) Mod vfAlfabeto.Length
    End Function

    Public Function Cripto(ByVal varTexto As Object) As String
        If IsNothing(varTexto) OrElse IsDBNull(varTexto) Then Return ""
        Dim vTexto As String = CStr(varTexto)
        Dim vRet As New StringBuilder(vTexto.Length)
        For i As Integer = 0 To vTexto.Length - 1
            Dim k As Integer = vfAlfabeto.IndexOf(vTexto(i))
            If k < 0 Then
                vRet.Append(vTexto(i))
            Else
                vRet.Append(vfAlfabeto((k + fCriptoDesloca(i)) Mod vfAlfabeto.Length))
            End If
        Next
        Return vRet.ToString
    End Function

    Public Function DesCripto(ByVal varTexto As Object) As String
        If IsNothing(varTexto) OrElse IsDBNull(varTexto) Then Return ""
        Dim vTexto As String = CStr(varTexto)
        Dim vRet As New StringBuilder(vTexto.Length)
        For i As Integer = 0 To vTexto.Length - 1
            Dim k As Integer = vfAlfabeto.IndexOf(vTexto(i))
            If k < 0 Then
                vRet.Append(vTexto(i))
            Else
                vRet.Append(vfAlfabeto((k - fCriptoDesloca(i) + vfAlfabeto.Length) Mod vfAlfabeto.Length))
            End If
        Next
        Return vRet.ToString
    End Function

    ''' <summary>
    ''' Espera varMilisegundos. Com varDoEvents a tela continua respondendo durante a espera.
    ''' </summary>
    Public Sub TempoMilisec(ByVal varMilisegundos As Integer, Optional ByVal varDoEvents As Boolean = False)
        If varMilisegundos <= 0 Then Exit Sub
        If Not varDoEvents Then
            Threading.Thread.Sleep(varMilisegundos)
            Exit Sub
        End If
        Dim vRelogio As Stopwatch = Stopwatch.StartNew
        Do While vRelogio.ElapsedMilliseconds < varMilisegundos
            Application.DoEvents()
            Threading.Thread.Sleep(Math.Min(10, Math.Max(1, varMilisegundos - CInt(vRelogio.ElapsedMilliseconds))))
        Loop
    End Sub

    ''' <summary>
    ''' Chave única numérica: prefixo (o terminal, quando dado) e data/hora até o milissegundo.
    ''' Duas chamadas no mesmo milissegundo nunca dão a mesma chave.
    ''' </summary>
    Public Function GeraBigKey(Optional ByVal varPrefixo As Object = "") As String
        Dim vChave As String
        SyncLock vfChaveTrava
            Do
                vChave = Date.Now.ToString("yyyyMMddHHmmssfff")
                If vChave <> vfUltimaChave Then Exit Do
                Threading.Thread.Sleep(1)
            Loop
            vfUltimaChave = vChave
        End SyncLock
        If IsNothing(varPrefixo) OrElse IsDBNull(varPrefixo) Then Return vChave
        Return CStr(varPrefixo) & vChave
    End Function

    ''' <summary>
    ''' Texto aleatório de varTamanho letras e dígitos; com varMaiusculas só letras maiúsculas.
    ''' </summary>
    Public Function GeraBigKeyString(ByVal varTamanho As Integer, Optional ByVal varMaiusculas As Boolean = False) As String
        Dim vAlfabeto As String = If(varMaiusculas, "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ", vfAlfabeto)
        If varTamanho <= 0 Then Return ""
        Dim vBytes(varTamanho - 1) As Byte
        Using vRng As New RNGCryptoServiceProvider
            vRng.GetBytes(vBytes)
        End Using
        Dim vRet As New StringBuilder(varTamanho)
        For Each vB As Byte In vBytes
            vRet.Append(vAlfabeto(vB Mod vAlfabeto.Length))
        Next
        Return vRet.ToString
    End Function

    ''' <summary>
    ''' Inteiro aleatório entre varMinimo e varMaximo, os dois inclusive.
    ''' </summary>
    Public Function Randomize(ByVal varMinimo As Integer, ByVal varMaximo As Integer) As Integer
        If varMaximo < varMinimo Then Return varMinimo
        SyncLock vfAleatorio
            Return vfAleatorio.Next(varMinimo, varMaximo + 1)
        End SyncLock
    End Function

    ''' <summary>
    ''' Primeiro dia do mês da data (de hoje, sem data).
    ''' </summary>
    Public Function Data_MesIni(Optional ByVal varData As Date = Nothing) As Date
        If varData = Nothing Then varData = Date.Today
        Return New Date(varData.Year, varData.Month, 1)
    End Function

    ''' <summary>
    ''' Último dia do mês da data.
    ''' </summary>
    Public Function Data_MesFim(Optional ByVal varData As Date = Nothing) As Date
        If varData = Nothing Then varData = Date.Today
        Return New Date(varData.Year, varData.Month, Date.DaysInMonth(varData.Year, varData.Month))
    End Function

    Public Function Dia_SemanaStr(ByVal varData As Date) As String
        Select Case varData.DayOfWeek
            Case DayOfWeek.Sunday : Return "Domingo"
            Case DayOfWeek.Monday : Return "Segunda-feira"
            Case DayOfWeek.Tuesday : Return "Terça-feira"
            Case DayOfWeek.Wednesday : Return "Quarta-feira"
            Case DayOfWeek.Thursday : Return "Quinta-feira"
            Case DayOfWeek.Friday : Return "Sexta-feira"
            Case Else : Return "Sábado"
        End Select
    End Function

End Module
