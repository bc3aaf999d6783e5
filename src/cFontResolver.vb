Imports System.IO
Imports PdfSharp.Fonts

''' <summary>
''' Fontes dos PDFs (PDFsharp 6): as famílias pedidas pelo código (Times New Roman, Verdana, Arial,
''' Calibri, Courier New, Segoe UI...) são atendidas pelas fontes TrueType instaladas na máquina.
''' Procura primeiro a própria fonte (Windows\Fonts) e, não havendo, a equivalente métrica da
''' Liberation (pacote Debian fonts-liberation). Registra uma única vez, antes do primeiro XFont.
''' </summary>
Public Class cFontResolver
    Implements IFontResolver

    Private Shared vRegistrado As Boolean = False
    Private Shared ReadOnly vTrava As New Object

    Public Shared Sub Registra()
        SyncLock vTrava
            If vRegistrado Then Exit Sub
            If IsNothing(GlobalFontSettings.FontResolver) Then GlobalFontSettings.FontResolver = New cFontResolver
            vRegistrado = True
        End SyncLock
    End Sub

    Private Shared ReadOnly vPastas As String() = {
        Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Windows), "Fonts"),
        "/usr/share/fonts/truetype/liberation", "/usr/share/fonts/truetype/liberation2",
        "/usr/share/fonts/truetype/msttcorefonts", "/usr/share/fonts/truetype/dejavu"}

    ''' <summary>
    ''' Nome da face = arquivo .ttf procurado (sem extensão), por ordem de preferência, separados
    ''' por "|".
    ''' </summary>
    Public Function ResolveTypeface(familyName As String, isBold As Boolean, isItalic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
        Dim vFamilia As String = If(familyName, "").Trim.ToLower
        Dim vWin As String = "arial"
        Dim vLib As String = "LiberationSans"
        Dim vDejaVu As String = "DejaVuSans"
        If vFamilia.Contains("times") Or vFamilia.Contains("serif") And Not vFamilia.Contains("sans") Or vFamilia = "georgia" Or vFamilia = "cambria" Or vFamilia = "garamond" Then
            vWin = "times" : vLib = "LiberationSerif" : vDejaVu = "DejaVuSerif"
        ElseIf vFamilia.Contains("courier") Or vFamilia.Contains("consolas") Or vFamilia.Contains("mono") Or vFamilia.Contains("console") Then
            vWin = "cour" : vLib = "LiberationMono" : vDejaVu = "DejaVuSansMono"
        ElseIf vFamilia.Contains("narrow") Or vFamilia.Contains("agency") Then
            vWin = "arialn" : vLib = "LiberationSansNarrow"
        ElseIf vFamilia.Contains("verdana") Then
            vWin = "verdana"
        End If
        Dim vSufixoWin As String = If(isBold And isItalic, "bi", If(isBold, "bd", If(isItalic, "i", "")))
        Dim vSufixoLib As String = If(isBold And isItalic, "-BoldItalic", If(isBold, "-Bold", If(isItalic, "-Italic", "-Regular")))
        Dim vSufixoDJ As String = If(isBold, "-Bold", "")
        If vWin = "verdana" Then vSufixoWin = If(isBold And isItalic, "z", If(isBold, "b", If(isItalic, "i", "")))
        Return New FontResolverInfo(vWin & vSufixoWin & "|" & vLib & vSufixoLib & "|" & vDejaVu & vSufixoDJ & "|LiberationSans" & vSufixoLib & "|DejaVuSans")
    End Function

    Public Function GetFont(faceName As String) As Byte() Implements IFontResolver.GetFont
        For Each vNome As String In faceName.Split("|"c)
            For Each vPasta As String In vPastas
                Dim vArquivo As String = Path.Combine(vPasta, vNome & ".ttf")
                If File.Exists(vArquivo) Then Return File.ReadAllBytes(vArquivo)
            Next
        Next
        Return Nothing
    End Function
End Class
