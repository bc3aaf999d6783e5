Imports System.Globalization
Imports System.Text

''' <summary>
''' Formatação e conferência de valores no padrão da aplicação (pt-BR): moeda "1.234,56", datas
''' dd/MM/yyyy na tela e yyyy-MM-dd no MySQL, códigos com zeros à esquerda, CPF/CNPJ, CEP, telefone.
''' Valores vazios, Nothing ou DBNull voltam como texto vazio (ou o padrão pedido).
''' </summary>
Public Module cFormat

    Private Function fmtTexto(ByVal varValor As Object) As String
        If IsNothing(varValor) OrElse IsDBNull(varValor) Then Return ""
        Return CStr(varValor).Trim
    End Function

    Private Function fmtConverteData(ByVal varData As Object, ByRef vData As Date) As Boolean
        If IsNothing(varData) OrElse IsDBNull(varData) Then Return False
        If TypeOf varData Is Date Then vData = CDate(varData) : Return True
        If TypeOf varData Is DateTimeOffset Then vData = CType(varData, DateTimeOffset).DateTime : Return True
        Dim vTexto As String = fmtTexto(varData)
        If vTexto = "" Then Return False
        If IsDate(vTexto) Then vData = CDate(vTexto) : Return True
        ' Datas dos XML fiscais vêm como 2024-01-15T10:30:00-03:00.
        Dim vDTO As DateTimeOffset
        If DateTimeOffset.TryParse(vTexto, CultureInfo.InvariantCulture, DateTimeStyles.None, vDTO) Then vData = vDTO.DateTime : Return True
        Return False
    End Function

#Region "Moeda"
    ''' <summary>
    ''' Valor numérico como "1.234,56". varCasas = -1 usa 2 casas. Um valor vazio ou não numérico
    ''' devolve varPadrao.
    ''' </summary>
    Public Function Moeda(ByVal varValor As Object, Optional ByVal varPadrao As String = "", Optional ByVal varCasas As Integer = -1) As String
        If IsNothing(varValor) OrElse IsDBNull(varValor) Then Return varPadrao
        Dim vValor As Double
        If TypeOf varValor Is String Then
            Dim vTexto As String = CStr(varValor).Replace("R$", "").Trim
            If vTexto = "" OrElse Not IsNumeric(vTexto) Then Return varPadrao
            vValor = CDbl(vTexto)
        Else
            If Not IsNumeric(varValor) Then Return varPadrao
            vValor = CDbl(varValor)
        End If
        If varCasas < 0 Then varCasas = 2
        vValor = Math.Round(vValor, varCasas, MidpointRounding.AwayFromZero)
        Dim vMascara As String = "#,##0"
        If varCasas > 0 Then vMascara &= "." & New String("0"c, varCasas)
        Return vValor.ToString(vMascara, CultureInfo.CurrentCulture)
    End Function

    ''' <summary>
    ''' Valor para SQL: ponto decimal, sem separador de milhar ("1234.56").
    ''' </summary>
    Public Function MoedaMySQL(ByVal varValor As Object, Optional ByVal varPadrao As String = "") As String
        If IsNothing(varValor) OrElse IsDBNull(varValor) Then Return varPadrao
        Dim vTexto As String = CStr(varValor).Replace("R$", "").Trim
        If vTexto = "" OrElse Not IsNumeric(vTexto) Then Return varPadrao
        Return Math.Round(CDbl(vTexto), 2, MidpointRounding.AwayFromZero).ToString("0.00", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Percentual de varValor sobre varTotal, como "12,50". Total zero ou não numérico dá "0,00".
    ''' </summary>
    Public Function Percentual(ByVal varValor As Object, ByVal varTotal As Object) As String
        If Not IsNumeric(varValor) OrElse Not IsNumeric(varTotal) Then Return Moeda(0)
        If CDbl(varTotal) = 0 Then Return Moeda(0)
        Return Moeda(CDbl(varValor) / CDbl(varTotal) * 100)
    End Function
#End Region

#Region "Datas"
    ''' <summary>
    ''' Data como dd/MM/yyyy. Aceita Date, texto de data ou só dígitos digitados (ddMM, ddMMyy,
    ''' ddMMyyyy). Texto que não é data devolve "".
    ''' </summary>
    Public Function Data(ByVal varData As Object) As String
        Dim vData As Date
        Dim vTexto As String = ""
        If Not (TypeOf varData Is Date) Then vTexto = fmtTexto(varData)
        If vTexto <> "" AndAlso Somente_Numero(vTexto, "") = vTexto Then
            Select Case vTexto.Length
                Case 4 : vTexto = vTexto.Substring(0, 2) & "/" & vTexto.Substring(2, 2) & "/" & Date.Now.Year
                Case 6 : vTexto = vTexto.Substring(0, 2) & "/" & vTexto.Substring(2, 2) & "/20" & vTexto.Substring(4, 2)
                Case 8 : vTexto = vTexto.Substring(0, 2) & "/" & vTexto.Substring(2, 2) & "/" & vTexto.Substring(4, 4)
                Case Else : Return ""
            End Select
            If Not IsDate(vTexto) Then Return ""
            Return CDate(vTexto).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
        End If
        If Not fmtConverteData(varData, vData) Then Return ""
        Return vData.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)
    End Function

    Public Function DataMySQL(ByVal varData As Object) As String
        Dim vData As Date
        If Not fmtConverteData(varData, vData) Then Return ""
        Return vData.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

    Public Function DataHoraMySQL(ByVal varData As Object) As String
        Dim vData As Date
        If Not fmtConverteData(varData, vData) Then Return ""
        Return vData.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Segundos como hh:mm:ss; negativos contam como zero.
    ''' </summary>
    Public Function Tempo_Segundos(ByVal varSegundos As Object) As String
        Dim vSeg As Long = 0
        If IsNumeric(varSegundos) Then vSeg = CLng(varSegundos)
        If vSeg < 0 Then vSeg = 0
        Return Format(vSeg \ 3600, "00") & ":" & Format((vSeg Mod 3600) \ 60, "00") & ":" & Format(vSeg Mod 60, "00")
    End Function
#End Region

#Region "Textos e códigos"
    ''' <summary>
    ''' Só os dígitos do texto; sem nenhum dígito devolve varPadrao.
    ''' </summary>
    Public Function Somente_Numero(ByVal varTexto As Object, Optional ByVal varPadrao As String = "") As String
        Dim vRet As New StringBuilder
        For Each vC As Char In fmtTexto(varTexto)
            If vC >= "0"c AndAlso vC <= "9"c Then vRet.Append(vC)
        Next
        If vRet.Length = 0 Then Return varPadrao
        Return vRet.ToString
    End Function

    Private Function fmtDigitos(ByVal varValor As Object, ByVal varTamanho As Integer) As String
        Dim vTexto As String = fmtTexto(varValor)
        If vTexto = "" Then Return ""
        If Somente_Numero(vTexto, "") = vTexto Then Return vTexto.PadLeft(varTamanho, "0"c)
        If IsNumeric(vTexto) Then Return Format(CLng(CDbl(vTexto)), New String("0"c, varTamanho))
        Return vTexto
    End Function

    ''' <summary>
    ''' Código numérico com 3 dígitos: "7" vira "007". Vazio fica vazio, texto não numérico fica como está.
    ''' </summary>
    Public Function Digito3(ByVal varValor As Object) As String
        Return fmtDigitos(varValor, 3)
    End Function

    ''' <summary>
    ''' Código numérico com 6 dígitos: "42" vira "000042".
    ''' </summary>
    Public Function Digito6(ByVal varValor As Object) As String
        Return fmtDigitos(varValor, 6)
    End Function

    ''' <summary>
    ''' Código de grupo/subgrupo em blocos de 3 dígitos ("1" = "001", "1001" = "001001",
    ''' "1.2" = "001002").
    ''' </summary>
    Public Function SubGrupo(ByVal varCodigo As Object) As String
        Dim vTexto As String = fmtTexto(varCodigo)
        If vTexto = "" Then Return ""
        Dim vPartes As String() = vTexto.Split(New Char() {"."c, "-"c, "/"c, " "c}, StringSplitOptions.RemoveEmptyEntries)
        If vPartes.Length > 1 Then
            Dim vRet As String = ""
            For Each vParte As String In vPartes
                If Somente_Numero(vParte, "") <> vParte Then Return vTexto
                vRet &= vParte.PadLeft(3, "0"c)
            Next
            Return vRet
        End If
        If Somente_Numero(vTexto, "") <> vTexto Then Return vTexto
        Dim vTamanho As Integer = CInt(Math.Ceiling(vTexto.Length / 3)) * 3
        Return vTexto.PadLeft(vTamanho, "0"c)
    End Function

    Public Function Left(ByVal varTexto As Object, ByVal varTamanho As Integer) As String
        Return Microsoft.VisualBasic.Strings.Left(fmtTextoBruto(varTexto), Math.Max(varTamanho, 0))
    End Function

    Public Function Rigth(ByVal varTexto As Object, ByVal varTamanho As Integer) As String
        Return Microsoft.VisualBasic.Strings.Right(fmtTextoBruto(varTexto), Math.Max(varTamanho, 0))
    End Function

    ' Sem Trim: Left/Rigth cortam o texto como ele é.
    Private Function fmtTextoBruto(ByVal varValor As Object) As String
        If IsNothing(varValor) OrElse IsDBNull(varValor) Then Return ""
        Return CStr(varValor)
    End Function

    ''' <summary>
    ''' Tira acentos e tudo que não é ASCII imprimível ("Ação" vira "Acao").
    ''' </summary>
    Public Function ASCII_Puro(ByVal varTexto As Object) As String
        Dim vTexto As String = fmtTextoBruto(varTexto).Normalize(NormalizationForm.FormD)
        Dim vRet As New StringBuilder
        For Each vC As Char In vTexto
            If AscW(vC) >= 32 AndAlso AscW(vC) <= 126 Then vRet.Append(vC)
        Next
        Return vRet.ToString
    End Function

    Public Function Soma_ASCII(ByVal varTexto As Object) As Long
        Dim vSoma As Long = 0
        For Each vC As Char In fmtTextoBruto(varTexto)
            vSoma += AscW(vC)
        Next
        Return vSoma
    End Function

    ''' <summary>
    ''' Soma dos códigos ponderada pela posição (1, 2, 3...), para que a ordem dos caracteres conte.
    ''' </summary>
    Public Function Soma_ASCII_Exp(ByVal varTexto As Object) As Long
        Dim vSoma As Long = 0
        Dim vTexto As String = fmtTextoBruto(varTexto)
        For i As Integer = 0 To vTexto.Length - 1
            vSoma += CLng(AscW(vTexto(i))) * (i + 1)
        Next
        Return vSoma
    End Function

    Public Function chkTo01(ByVal varCheck As Object) As String
        If IsNothing(varCheck) Then Return "0"
        If TypeOf varCheck Is CheckBox Then Return If(CType(varCheck, CheckBox).Checked, "1", "0")
        Return If(CBool(varCheck), "1", "0")
    End Function
#End Region

#Region "Documentos"
    ''' <summary>
    ''' CPF (11 dígitos) como 000.000.000-00 e CNPJ (14) como 00.000.000/0000-00; outro tamanho
    ''' fica como está. Com um controle (TextBox/PN_Text), o texto dele é formatado no lugar e, com
    ''' varCor, pintado de verde (válido) ou vermelho (inválido).
    ''' </summary>
    Public Function Format_CPFCNPJ(ByVal varCPFCNPJ As Object, Optional ByVal varCor As Boolean = False) As String
        Dim vControle As Control = TryCast(varCPFCNPJ, Control)
        Dim vTexto As String
        If Not IsNothing(vControle) Then
            Dim vObj As Object = vControle
            vTexto = CStr(vObj.Text).Trim
        Else
            vTexto = fmtTexto(varCPFCNPJ)
        End If

        Dim vNum As String = Somente_Numero(vTexto, "")
        Dim vRet As String = vTexto
        If vNum.Length = 11 Then
            vRet = vNum.Substring(0, 3) & "." & vNum.Substring(3, 3) & "." & vNum.Substring(6, 3) & "-" & vNum.Substring(9, 2)
        ElseIf vNum.Length = 14 Then
            vRet = vNum.Substring(0, 2) & "." & vNum.Substring(2, 3) & "." & vNum.Substring(5, 3) & "/" & vNum.Substring(8, 4) & "-" & vNum.Substring(12, 2)
        End If

        If Not IsNothing(vControle) Then
            Dim vObj As Object = vControle
            If vRet <> vTexto Then vObj.Text = vRet
            If varCor Then vObj.ForeColor = If(Confere_CPF_CNPJ(vRet), Color.DarkGreen, Color.Firebrick)
        End If
        Return vRet
    End Function

    ''' <summary>
    ''' Confere os dígitos verificadores de um CPF (11 dígitos) ou CNPJ (14). Máscara é ignorada;
    ''' sequências de um só dígito são inválidas.
    ''' </summary>
    Public Function Confere_CPF_CNPJ(ByVal varCPFCNPJ As Object) As Boolean
        Dim vNum As String = Somente_Numero(varCPFCNPJ, "")
        If vNum.Length <> 11 AndAlso vNum.Length <> 14 Then Return False
        If vNum.Replace(vNum(0), "") = "" Then Return False

        If vNum.Length = 11 Then
            Return vNum(9) = fmtDVMod11(vNum.Substring(0, 9), New Integer() {10, 9, 8, 7, 6, 5, 4, 3, 2}) AndAlso
                   vNum(10) = fmtDVMod11(vNum.Substring(0, 10), New Integer() {11, 10, 9, 8, 7, 6, 5, 4, 3, 2})
        End If
        Return vNum(12) = fmtDVMod11(vNum.Substring(0, 12), New Integer() {5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}) AndAlso
               vNum(13) = fmtDVMod11(vNum.Substring(0, 13), New Integer() {6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2})
    End Function

    Private Function fmtDVMod11(ByVal varBase As String, ByVal varPesos As Integer()) As Char
        Dim vSoma As Integer = 0
        For i As Integer = 0 To varBase.Length - 1
            vSoma += (AscW(varBase(i)) - 48) * varPesos(i)
        Next
        Dim vResto As Integer = vSoma Mod 11
        If vResto < 2 Then Return "0"c
        Return ChrW(48 + 11 - vResto)
    End Function

    ''' <summary>
    ''' Cédula de identidade do Uruguai: número de até 7 dígitos mais o dígito verificador
    ''' (pesos 2,9,8,7,6,3,4).
    ''' </summary>
    Public Function Confere_CIUruguai(ByVal varCI As Object) As Boolean
        Dim vNum As String = Somente_Numero(varCI, "")
        If vNum.Length < 7 OrElse vNum.Length > 8 Then Return False
        Dim vBase As String = vNum.Substring(0, vNum.Length - 1).PadLeft(7, "0"c)
        Dim vPesos As Integer() = {2, 9, 8, 7, 6, 3, 4}
        Dim vSoma As Integer = 0
        For i As Integer = 0 To 6
            vSoma += (AscW(vBase(i)) - 48) * vPesos(i)
        Next
        Dim vDV As Integer = (10 - (vSoma Mod 10)) Mod 10
        Return (AscW(vNum(vNum.Length - 1)) - 48) = vDV
    End Function

    ''' <summary>
    ''' CI do Uruguai como 1.234.567-8.
    ''' </summary>
    Public Function Formata_CIUruguai(ByVal varCI As Object) As String
        Dim vNum As String = Somente_Numero(varCI, "")
        If vNum.Length < 2 Then Return fmtTexto(varCI)
        Dim vBase As String = vNum.Substring(0, vNum.Length - 1)
        Dim vRet As String = ""
        While vBase.Length > 3
            vRet = "." & vBase.Substring(vBase.Length - 3) & vRet
            vBase = vBase.Substring(0, vBase.Length - 3)
        End While
        Return vBase & vRet & "-" & vNum.Substring(vNum.Length - 1)
    End Function

    ''' <summary>
    ''' Confere o dígito verificador de um código de barras EAN-13.
    ''' </summary>
    Public Function Confere_EAN13(ByVal varCodigo As Object) As Boolean
        Dim vTexto As String = fmtTexto(varCodigo)
        If vTexto.Length <> 13 OrElse Somente_Numero(vTexto, "") <> vTexto Then Return False
        Dim vSoma As Integer = 0
        For i As Integer = 0 To 11
            vSoma += (AscW(vTexto(i)) - 48) * If(i Mod 2 = 0, 1, 3)
        Next
        Return (AscW(vTexto(12)) - 48) = (10 - (vSoma Mod 10)) Mod 10
    End Function

    ''' <summary>
    ''' Telefone: (00) 0000-0000, (00) 00000-0000, 0000-0000 ou 00000-0000 conforme os dígitos.
    ''' </summary>
    Public Function Format_Telefone(ByVal varTelefone As Object) As String
        Dim vTexto As String = fmtTexto(varTelefone)
        Dim vNum As String = Somente_Numero(vTexto, "")
        Select Case vNum.Length
            Case 8 : Return vNum.Substring(0, 4) & "-" & vNum.Substring(4)
            Case 9 : Return vNum.Substring(0, 5) & "-" & vNum.Substring(5)
            Case 10 : Return "(" & vNum.Substring(0, 2) & ") " & vNum.Substring(2, 4) & "-" & vNum.Substring(6)
            Case 11 : Return "(" & vNum.Substring(0, 2) & ") " & vNum.Substring(2, 5) & "-" & vNum.Substring(7)
        End Select
        Return vTexto
    End Function

    Public Function Format_CEP(ByVal varCEP As Object) As String
        Dim vTexto As String = fmtTexto(varCEP)
        Dim vNum As String = Somente_Numero(vTexto, "")
        If vNum.Length = 8 Then Return vNum.Substring(0, 5) & "-" & vNum.Substring(5)
        Return vTexto
    End Function

    ''' <summary>
    ''' NCM com 8 dígitos como 0000.00.00; outro tamanho fica como está.
    ''' </summary>
    Public Function NCM(ByVal varNCM As Object) As String
        Dim vTexto As String = fmtTexto(varNCM)
        Dim vNum As String = Somente_Numero(vTexto, "")
        If vNum.Length = 8 Then Return vNum.Substring(0, 4) & "." & vNum.Substring(4, 2) & "." & vNum.Substring(6, 2)
        Return vTexto
    End Function
#End Region

End Module
