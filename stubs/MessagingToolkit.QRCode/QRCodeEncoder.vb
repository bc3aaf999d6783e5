' Stand-in for the MessagingToolkit.QRCode library, written for this project (SolviVo).
' Only the member the program calls: QRCodeEncoder.Encode(text) As Bitmap. The QR code itself
' is made by ZXing.Net.

Imports System.Drawing
Imports ZXing
Imports ZXing.QrCode

Namespace MessagingToolkit.QRCode.Codec

    Public Class QRCodeEncoder

        ''' <summary>
        ''' A black-on-white QR code of the text (UTF-8, error correction M), four pixels a module
        ''' with a four-module quiet zone.
        ''' </summary>
        Public Function Encode(ByVal content As String) As Bitmap
            Dim vMatriz = New MultiFormatWriter().encode(content, BarcodeFormat.QR_CODE, 0, 0,
                New Dictionary(Of EncodeHintType, Object) From {
                    {EncodeHintType.CHARACTER_SET, "UTF-8"},
                    {EncodeHintType.ERROR_CORRECTION, ZXing.QrCode.Internal.ErrorCorrectionLevel.M},
                    {EncodeHintType.MARGIN, 4}})
            Dim vEscala As Integer = 4
            Dim vImagem As New Bitmap(vMatriz.Width * vEscala, vMatriz.Height * vEscala)
            Using g As Graphics = Graphics.FromImage(vImagem)
                g.Clear(Color.White)
                For y = 0 To vMatriz.Height - 1
                    For x = 0 To vMatriz.Width - 1
                        If vMatriz(x, y) Then g.FillRectangle(Brushes.Black, x * vEscala, y * vEscala, vEscala, vEscala)
                    Next
                Next
            End Using
            Return vImagem
        End Function

    End Class

End Namespace
