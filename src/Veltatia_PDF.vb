Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

''' <summary>
''' Escreve sobre um PDF modelo (DANFE, CC-e): posições absolutas em pontos a partir do canto
''' superior esquerdo da página atual. _PosTop é o topo, PDFText dá esquerda, largura, altura,
''' fonte e alinhamento do próximo texto, PDFImg a posição da próxima imagem.
''' </summary>
Public Class Veltatia_PDF
    Public varDocument As PdfDocument
    Dim varPage As PdfPage
    Dim gfx As XGraphics
    Dim tf As XTextFormatter
    Public Mensagem As String = ""
    Public DocTitulo As String = ""

    Public _ModoDesign As Boolean = False
    Public _PosTop As Double = 0

    Public PDFText As New PDF_Texto
    Public PDFImg As New PDF_Imagem

    Public Sub New()
        cFontResolver.Registra()
    End Sub

    Public Sub PDFLoad(varMap As String)
        varMap = CaminhoReal(varMap)
        If File.Exists(varMap) = True Then
            varDocument = PdfReader.Open(varMap, PdfDocumentOpenMode.Modify)
        Else
            'Sem modelo: documento A4 em branco
            varDocument = New PdfDocument
            varDocument.AddPage()
        End If
        gfx = Nothing
        varPage = Nothing
    End Sub

    ''' <summary>
    ''' varPagina começa em 0. O desenho da página anterior é gravado antes da troca.
    ''' </summary>
    Public Sub PDFSetPage(ByVal varPagina As Integer)
        If Not IsNothing(gfx) Then gfx.Dispose()
        varPage = varDocument.Pages(varPagina)
        gfx = XGraphics.FromPdfPage(varPage)
        tf = New XTextFormatter(gfx)
    End Sub

    Public Function PDFSave(varPatch As String) As Boolean
        If Not IsNothing(gfx) Then
            gfx.Dispose()
            gfx = Nothing
        End If
        If DocTitulo <> "" Then varDocument.Info.Title = DocTitulo
        Try
            varPatch = CaminhoReal(varPatch)
            cFile.MKDirSub(varPatch, False)
            varDocument.Save(varPatch)
        Catch ex As Exception
            Mensagem = ex.Message
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Texto em WinAnsi (o português cabe nele), fonte embutida, como as fontes Arial do DANFE.
    ''' </summary>
    ''' <summary>
    ''' Como no Windows, as pastas do caminho valem sem distinguir maiúsculas (o modelo do DANFE é
    ''' copiado para um "-tmp" com o caminho todo em minúsculas).
    ''' </summary>
    Private Shared Function CaminhoReal(varCaminho As String) As String
        If Path.DirectorySeparatorChar <> "/"c Then Return varCaminho
        Dim vAtual As String = If(varCaminho.StartsWith("/"), "/", "")
        For Each vParte As String In varCaminho.Replace("\", "/").Split("/"c)
            If vParte = "" Then Continue For
            Dim vPasta As String = If(vAtual = "", ".", vAtual)
            Dim vProximo As String = Path.Combine(vAtual, vParte)
            If Not File.Exists(vProximo) AndAlso Not Directory.Exists(vProximo) AndAlso Directory.Exists(vPasta) Then
                Dim vAchado As String = Directory.GetFileSystemEntries(vPasta).FirstOrDefault(Function(e) String.Equals(Path.GetFileName(e), vParte, StringComparison.OrdinalIgnoreCase))
                If Not IsNothing(vAchado) Then vProximo = Path.Combine(vAtual, Path.GetFileName(vAchado))
            End If
            vAtual = vProximo
        Next
        Return vAtual
    End Function

    Private Function FonteAtual() As XFont
        Return New XFont(PDFText._FontName, PDFText._FontSize, PDFText._FontStyle, New XPdfFontOptions(PdfFontEncoding.WinAnsi, PdfFontEmbedding.Always))
    End Function

    ''' <summary>
    ''' Texto na caixa (PDFText._Left, _PosTop, PDFText._Width, PDFText._Height). Altura 0 usa a
    ''' altura medida do texto; largura 0 usa a largura do texto.
    ''' </summary>
    Public Sub Imprime_Texto(ByVal varTexto As String)
        If IsNothing(gfx) Then PDFSetPage(0)
        If IsNothing(varTexto) Then varTexto = ""
        Dim varFont As XFont = FonteAtual()
        Dim varWidth As Double = PDFText._Width
        If varWidth <= 0 Then varWidth = gfx.MeasureString(varTexto, varFont).Width + 1
        Dim varHeight As Double = PDFText._Height
        If varHeight <= 0 Then varHeight = PDFTextHeight(varTexto, varFont, varWidth)
        If varHeight < varFont.GetHeight Then varHeight = varFont.GetHeight

        Dim varRect As New XRect(PDFText._Left, _PosTop, varWidth, varHeight)
        tf.Alignment = PDFText._Alignment
        tf.DrawString(varTexto, varFont, XBrushes.Black, varRect, XStringFormats.TopLeft)
        If _ModoDesign Then gfx.DrawRectangle(New XPen(XColors.Red, 0.3), varRect)
    End Sub

    ''' <summary>
    ''' Imagem em (PDFImg._Left, PDFImg._Top) com a largura e a altura do retângulo.
    ''' </summary>
    Public Sub Imprime_Imagem(varPathImage As String, varRect As Rectangle)
        If IsNothing(gfx) Then PDFSetPage(0)
        If File.Exists(varPathImage) = False Then Exit Sub
        ' O PDFsharp lê a imagem ao gravar o documento: ela fica aberta até lá.
        Dim img As XImage = XImage.FromStream(ImagemPNG(varPathImage))
        gfx.DrawImage(img, PDFImg._Left, PDFImg._Top, varRect.Width, varRect.Height)
    End Sub

    ''' <summary>
    ''' Imagem em (PDFImg._Left, PDFImg._Top) com varPercentual % do seu tamanho em pixels (um
    ''' pixel = um ponto): 300x50 a 75 dá 225x37,5.
    ''' </summary>
    Public Sub Imprime_Imagem(varPathImage As String, varPercentual As Integer)
        If IsNothing(gfx) Then PDFSetPage(0)
        If File.Exists(varPathImage) = False Then Exit Sub
        Dim img As XImage = XImage.FromStream(ImagemPNG(varPathImage))
        gfx.DrawImage(img, PDFImg._Left, PDFImg._Top, img.PixelWidth * varPercentual / 100, img.PixelHeight * varPercentual / 100)
    End Sub

    ''' <summary>
    ''' A imagem (jpg, png, bmp...) como PNG RGB de 24 bits sobre fundo branco, que o PDFsharp
    ''' sempre lê.
    ''' </summary>
    Private Shared Function ImagemPNG(varPathImage As String) As MemoryStream
        Dim vStream As New MemoryStream
        Using vArquivo As FileStream = File.OpenRead(varPathImage), vImagem As Image = Image.FromStream(vArquivo),
              vBitmap As New Bitmap(vImagem.Width, vImagem.Height, Imaging.PixelFormat.Format24bppRgb), g As Graphics = Graphics.FromImage(vBitmap)
            g.Clear(Color.White)
            g.DrawImage(vImagem, 0, 0, vImagem.Width, vImagem.Height)
            vBitmap.Save(vStream, Imaging.ImageFormat.Png)
        End Using
        vStream.Position = 0
        Return vStream
    End Function

    Private Function Medidor() As XGraphics
        If Not IsNothing(gfx) Then Return gfx
        Static vMedidor As XGraphics = XGraphics.CreateMeasureContext(New XSize(2000, 2000), XGraphicsUnit.Point, XPageDirection.Downwards)
        Return vMedidor
    End Function

    ''' <summary>
    ''' Linhas que o texto ocupa na largura dada, quebrando entre palavras como o XTextFormatter,
    ''' vezes a altura de linha da fonte.
    ''' </summary>
    Public Function PDFTextHeight(ByVal varTexto As String, varFont As XFont, varWidth As Double) As Double
        If IsNothing(varTexto) Then varTexto = ""
        Dim vLinhas As Integer = 0
        For Each vParagrafo As String In varTexto.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
            vLinhas += 1
            Dim vLinha As String = ""
            For Each vPalavra As String In vParagrafo.Split(" "c)
                Dim vTeste As String = If(vLinha = "", vPalavra, vLinha & " " & vPalavra)
                If vLinha <> "" And Medidor().MeasureString(vTeste, varFont).Width > varWidth Then
                    vLinhas += 1
                    vLinha = vPalavra
                Else
                    vLinha = vTeste
                End If
            Next
        Next
        Return vLinhas * varFont.GetHeight
    End Function

    ''' <summary>
    ''' Maior tamanho, até o da fonte dada, em que o texto cabe numa linha da largura dada.
    ''' </summary>
    Public Function PDFFontSize(ByVal varTexto As String, varFont As XFont, varWidth As Double) As Double
        Dim vTamanho As Double = varFont.Size
        Do While vTamanho > 4
            If Medidor().MeasureString(varTexto, New XFont(varFont.FontFamily.Name, vTamanho, varFont.Style)).Width <= varWidth Then Exit Do
            vTamanho -= 0.5
        Loop
        Return vTamanho
    End Function

    ''' <summary>
    ''' Quebra as palavras mais largas que a linha, que o XTextFormatter não quebra. Fonte Nothing
    ''' e largura -1 usam as do PDFText.
    ''' </summary>
    Public Function PDFBreakWord(ByVal varTexto As String, varFont As XFont, varWidth As Double) As String
        If IsNothing(varTexto) Then Return ""
        If IsNothing(varFont) Then varFont = FonteAtual()
        If varWidth < 0 Then varWidth = PDFText._Width
        Dim vResultado As New List(Of String)
        For Each vPalavra As String In varTexto.Split(" "c)
            Do While vPalavra.Length > 1 And Medidor().MeasureString(vPalavra, varFont).Width > varWidth
                Dim vCorte As Integer = vPalavra.Length - 1
                Do While vCorte > 1 And Medidor().MeasureString(vPalavra.Substring(0, vCorte), varFont).Width > varWidth
                    vCorte -= 1
                Loop
                vResultado.Add(vPalavra.Substring(0, vCorte))
                vPalavra = vPalavra.Substring(vCorte)
            Loop
            vResultado.Add(vPalavra)
        Next
        Return String.Join(" ", vResultado)
    End Function

#Region "Componentes"
    Public Class PDF_Texto
        Public _Left As Double = 0
        Public _Width As Double = 0
        Public _Height As Double = 0
        Public _FontName As String = ""
        Public _FontSize As Double = 8
        Public _FontStyle As XFontStyleEx = XFontStyleEx.Regular
        Public _Alignment As XParagraphAlignment = XParagraphAlignment.Left
    End Class
    Public Class PDF_Imagem
        Public _Top As Double = 0
        Public _Left As Double = 0
    End Class
#End Region
End Class
