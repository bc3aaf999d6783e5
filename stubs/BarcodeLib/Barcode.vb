' Stand-in for the BarcodeLib library, written for this project (SolviVo).
' Only the members the program calls (NFe_VeltaTia.DadosImpressao.vb, fProdutosEtiquetas.vb). The bars come
' from ZXing.Net's encoders; this class draws them in the size, colours and alignment asked for.

Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports ZXing

Namespace BarcodeLib

    Public Enum TYPE
        UNSPECIFIED = 0
        Interleaved2of5 = 7
        CODE128 = 30
    End Enum

    Public Enum AlignmentPositions
        CENTER = 0
        LEFT = 1
        RIGHT = 2
    End Enum

    Public Enum SaveTypes
        JPG = 0
        BMP = 1
        PNG = 2
        GIF = 3
        TIFF = 4
        UNSPECIFIED = 5
    End Enum

    Public Class Barcode

        ''' <summary>Quiet zone kept on each side, in modules (ITF readers ask for ten).</summary>
        Private Const cMargem As Integer = 10

        Public Property IncludeLabel As Boolean = False
        Public Property Alignment As AlignmentPositions = AlignmentPositions.CENTER
        Public Property Width As Integer = 300
        Public Property Height As Integer = 150
        Public Property BackColor As Color = Color.White
        Public Property ForeColor As Color = Color.Black
        Public Property EncodedImage As Image

        ''' <summary>
        ''' Draws the data as a bar code of the given type; width and height, when given, replace
        ''' Width and Height. The image is also kept for SaveImage.
        ''' </summary>
        Public Function Encode(ByVal iType As TYPE, ByVal StringToEncode As String, Optional ByVal Width As Integer = 0, Optional ByVal Height As Integer = 0) As Image
            If Width > 0 Then Me.Width = Width
            If Height > 0 Then Me.Height = Height

            Dim vFormato As BarcodeFormat
            Select Case iType
                Case TYPE.Interleaved2of5
                    vFormato = BarcodeFormat.ITF
                Case TYPE.CODE128
                    vFormato = BarcodeFormat.CODE_128
                Case Else
                    Throw New NotSupportedException("Tipo de código de barras não suportado: " & iType.ToString)
            End Select

            ' One row with no margin: each entry is one module, True for a bar.
            Dim vMatriz = New MultiFormatWriter().encode(StringToEncode, vFormato, 0, 1,
                New Dictionary(Of EncodeHintType, Object) From {{EncodeHintType.MARGIN, 0}})
            Dim vModulos As Integer = vMatriz.Width

            Dim vAlturaLabel As Integer = 0
            Dim vFonte As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Pixel)
            If IncludeLabel Then vAlturaLabel = vFonte.Height + 2

            Dim vLargura As Integer = Math.Max(Me.Width, vModulos + 2 * cMargem)
            Dim vModulo As Integer = Math.Max(1, vLargura \ (vModulos + 2 * cMargem))
            Dim vLarguraBarras As Integer = vModulos * vModulo
            Dim vInicio As Integer
            Select Case Alignment
                Case AlignmentPositions.LEFT
                    vInicio = cMargem * vModulo
                Case AlignmentPositions.RIGHT
                    vInicio = vLargura - vLarguraBarras - cMargem * vModulo
                Case Else
                    vInicio = (vLargura - vLarguraBarras) \ 2
            End Select

            Dim vAltura As Integer = Math.Max(Me.Height, vAlturaLabel + 10)
            Dim vImagem As New Bitmap(vLargura, vAltura)
            Using g As Graphics = Graphics.FromImage(vImagem), vPincel As New SolidBrush(ForeColor)
                g.Clear(BackColor)
                For x = 0 To vModulos - 1
                    If vMatriz(x, 0) Then g.FillRectangle(vPincel, vInicio + x * vModulo, 0, vModulo, vAltura - vAlturaLabel)
                Next
                If IncludeLabel Then
                    Dim vFormatoTexto As New StringFormat With {.Alignment = StringAlignment.Center}
                    g.DrawString(StringToEncode, vFonte, vPincel, New RectangleF(0, vAltura - vAlturaLabel, vLargura, vAlturaLabel), vFormatoTexto)
                End If
            End Using
            EncodedImage = vImagem
            Return vImagem
        End Function

        ''' <summary>Saves the image of the last Encode in the given format.</summary>
        Public Sub SaveImage(ByVal Filename As String, ByVal FileType As SaveTypes)
            Dim vFormato As ImageFormat
            Select Case FileType
                Case SaveTypes.BMP : vFormato = ImageFormat.Bmp
                Case SaveTypes.PNG : vFormato = ImageFormat.Png
                Case SaveTypes.GIF : vFormato = ImageFormat.Gif
                Case SaveTypes.TIFF : vFormato = ImageFormat.Tiff
                Case SaveTypes.UNSPECIFIED : vFormato = EncodedImage.RawFormat
                Case Else : vFormato = ImageFormat.Jpeg
            End Select
            ' Written through a managed stream, so the file goes where the path says under Mono too
            ' (Image.Save(path) hands the path to the native library as it is).
            Using vArquivo As FileStream = File.Create(Filename)
                EncodedImage.Save(vArquivo, vFormato)
            End Using
        End Sub

    End Class

End Namespace
