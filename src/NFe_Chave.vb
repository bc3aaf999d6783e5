''' <summary>
''' Classe responsável por formatação das descrições das DFes pensando no Desenvolvimento da NFe Modelo 55
''' </summary>
Public Class NFe_Chave
    Public vcMensagem As String ' Erro de Processamento 
    Public ChaveValida As Boolean = False
    Public ChaveNum As String = "" 'Chave de 44 posições
    Public CNPJ As String = "" 'xx.xxx.xxx/xxxx-xx
    Public CNPJNum As String = "" 'Apenas números
    Public DataAnoMes As String = "" 'Extratido da chave. Exemplo: 2306 = Ano 23, Mês 06
    Public DFeModelo As String = "" 'Modelo de documento. Exemplo: "55" ou "65"
    Public DFeSerie As String = "" 'Série do documento EX: 1
    Public DFeNumero As String = "" 'Número Seqüencial EX: 987
    Public DFeCodigoNF As String = "" 'Código da Nota. EX: 85675674

    Public PathACBrFullFile As String = "" 'Path completo do XML de DFe que retorna via DTF para o ACBR.MONITORPLUS
    Public PathACBrSubDir As String = "" 'SubDiretório que retorna em conjunto com o CNPJ
    Public PathACBrSubCNPJ As String = "" 'Local onde fica o CNPJDesteArquivo.xml

    Public Sub New(ByVal varChave As String)
        Dim vsExtensao As String = ""

        'Verficação Primária da chave, apenas com 44 números
        Dim vsChave As String = cFormat.Somente_Numero(varChave, "")
        ' Anything that is not exactly 44 digits returns early, leaving ChaveValida False, every
        ' field empty and Calcula_Senha returning "".
        If vsChave.Length <> 44 Then Exit Sub 'Retorna sem validar
        CNPJ = cFormat.Format_CPFCNPJ(vsChave.Substring(6, 14), False)
        CNPJNum = vsChave.Substring(6, 14)
        DataAnoMes = vsChave.Substring(2, 4)
        ChaveNum = vsChave

        'Posição dentro da ChaveNFe
        DFeModelo = vsChave.Substring(20, 2)
        DFeSerie = vsChave.Substring(22, 3)
        DFeNumero = vsChave.Substring(25, 9)
        ' Digit 34 and the final digit 43 are not extracted.
        DFeCodigoNF = vsChave.Substring(35, 8)

        ' Any other model leaves the extension empty, so the paths get empty folder segments.
        If DFeModelo = "55" Then vsExtensao = "NFe"
        If DFeModelo = "65" Then vsExtensao = "NFCe"

        PathACBrFullFile = "D:\ACBrMonitorPLUS\Arqs\" & CNPJNum & "\" & vsExtensao & "\20" & DataAnoMes & "\" & vsExtensao & "\" & vsChave & "-nfe.xml"
        PathACBrSubDir = "\Arqs\" & CNPJNum & "\" & vsExtensao & "\20" & DataAnoMes & "\" & vsExtensao & "\"
        PathACBrSubCNPJ = "D:\ACBrMonitorPLUS\Arqs\" & CNPJNum

        Me.ChaveValida = True
    End Sub

    ''' <summary>
    ''' Calcula uma senha derivada da chave da NFe
    ''' </summary>
    Public Function Calcula_Senha() As String
        Dim vlSoma As Long = 0
        Dim S As String = ""

        If Me.ChaveNum.Length <> 44 Then Return ""

        'Calculo do nCodigo Aleatório
        For i = 0 To 3 'Calculo de nCodigo Numerico
            S = Me.ChaveNum.Substring(i * 11, 11)
            ' Blocks 0 and 2 are reversed before summing, e.g. "12345678901" becomes
            ' "10987654321".
            If i Mod 2 = 0 Then
                Dim vsI As String = ""
                For J = S.Length - 1 To 0 Step -1
                    vsI &= S(J)
                Next
                S = vsI
            End If
            vlSoma += Val(S)
        Next

        ' Dividing gives a Double, and assigning it to a Long rounds it to the nearest even whole
        ' number.
        vlSoma = vlSoma / 4
        S = vlSoma.ToString
        ' This throws if the average has fewer than six digits.
        S = S.Substring(S.Length - 6, 6) 'Pega final Codigo Numérico deve ter 6 dígitos
        Return S
    End Function

End Class
