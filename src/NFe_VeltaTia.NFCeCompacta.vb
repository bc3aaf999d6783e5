' Renders the compact NFC-e receipt as a PDF on roll paper from the emitter, consumer, product,
' payment and totals data already loaded on this object. It first picks a layout: "C1" or "C2" is
' drawn here, and any other model, or too many items for the chosen one, is handed to GeraNFCePDF
' instead. A throwaway PDF measures the item descriptions to size the page, and a second PDF is
' then drawn top to bottom. One shared text style object is reused by every print call, so each
' block sets the font, style and alignment it needs before printing. The QR code is saved as a PNG
' beside the PDF and placed from that file.
Imports MessagingToolkit.QRCode.Codec
Imports System.ServiceModel

Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports RDav.ns_nfe_v400
Imports System.Windows.Forms
Imports System.Drawing
Imports System.IO
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports Newtonsoft.Json
Imports System.Net.Http

Partial Public Class NFe_VeltaTia : Implements IDisposable

#Region "Métodos usados para fazer/manipular a NF-e"
    ''' <summary>
    ''' An empty model is read from the CupomFiscal/Modelo key of Fiscal.ini, with "C1" when the key
    ''' is missing; it is uppercased, so "c2" selects the C2 layout.
    ''' </summary>
    Public Sub GeraNFCePDFCompacta(Optional ByVal varModelo As String = "")
        If varModelo = "" Then varModelo = ConfigGet(App_Path() & "\Fiscal.ini", "CupomFiscal", "Modelo", "C1")
        varModelo = varModelo.ToUpper
        If varModelo <> "C1" And varModelo <> "C2" Then
            ' Any model other than C1 or C2 falls back to the full-size receipt layout, and
            ' nothing below runs.
            Call GeraNFCePDF(NFe_VeltaTia.TipoCabechalhoNFCe.LogoEsquerdo, False)
            Exit Sub
        End If

        ' concerta opção errada na escola
        If varModelo = "C1" And NFeProdutos.Count > 50 Then
            Call GeraNFCePDF(NFe_VeltaTia.TipoCabechalhoNFCe.LogoEsquerdo, False)
            Exit Sub
        End If
        If varModelo = "C2" And NFeProdutos.Count > 75 Then
            Call GeraNFCePDF(NFe_VeltaTia.TipoCabechalhoNFCe.LogoEsquerdo, False)
            Exit Sub
        End If

        ' A path already set by the caller is kept; only an empty path is derived here.
        If Me.Conector.Path_DocumentoPDF = "" Then
            If Me.Conector.Path_DocumentoXML <> "" Then
                ' The PDF sits beside the XML, its extension replaced by ".pdf" whatever its letter case.
                Me.Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Me.Conector.Path_DocumentoXML, ".pdf")
            Else
                ' With no XML path, the PDF goes under the connector folder, in a subfolder named
                ' by the emitter CNPJ reduced to digits, then the current date as "yyyy-MM", then
                ' XML\NFCe, with a file name built from the NFC-e number and series.
                Me.Conector.Path_DocumentoPDF = Me.Conector.Path_Conector & "\Conector\Arquivos\" & Somente_Numero(Me.NFeEmitente.CNPJ)
                Me.Conector.Path_DocumentoPDF &= "\" & Format(Date.Now, "yyyy-MM") & "\XML\NFCe\NFCe-" & Me.NFeIDE.NumeroNFe & "-" & Me.NFeIDE.SerieNFe & ".pdf"
            End If
        End If
        ' Cria o Paht
        MKDirSub(Me.Conector.Path_DocumentoPDF)

        '================================================================================
        ' total da altura da impressão
        Dim G_Text As New cPDF.PDF_Text
        G_Text.FontName = "Calibri"
        G_Text.FontSize = 8
        G_Text.FontStyle = XFontStyleEx.Regular
        G_Text.Alignment = XParagraphAlignment.Left
        ' The fixed part of the page height is 540 points; without a consumer block it drops by
        ' 66, to 474.
        Dim TotalAltura As Integer = 520 + 20
        If Me.NFeDestinatario.CPF = "" Or Me.NFeDestinatario.Nome = "" Then TotalAltura -= 66

        ' This first PDF is only used to measure text and is replaced before drawing starts.
        Dim G_PDF As New cPDF
        G_PDF.PDFNew(TotalAltura)
        ' Each item adds its measured description height (wrapped at width 116) plus 21 points.
        ' For example, three items measuring 10 each on a page with a consumer give 540 + 3 × 31 +
        ' 10 = 643.
        For i = 0 To NFeProdutos.Count - 1
            Dim P_Medida As Integer = G_PDF.MeasureHeight(NFeProdutos(i).Descricao, New XFont(G_Text.FontName, G_Text.FontSize, G_Text.FontStyle), 116)
            TotalAltura += (P_Medida + 21)
        Next
        TotalAltura += 10

        '================================================================================
        ' inicia o pdf
        G_PDF = New cPDF
        ' The drawing PDF is created with the final height, so it must come after the measuring
        ' loop above.
        G_PDF._TipoPapel = cPDF.TipoPapel.Bobina
        G_PDF._ModoDesign = Me._ModoDesignNFe
        G_PDF.PDFNew(TotalAltura)

        ' imprime o logo do cliente no cupom
        Dim Imprimiu_Logo As Boolean = False
        ' A missing logo file is ignored silently, and the text title below is then used instead.
        If Me.PathLogoCliente <> "" Then
            If System.IO.File.Exists(Me.PathLogoCliente) Then
                G_PDF.Imprime_Imagem(cPDF.RecPosition.Absoluto, 2, 2, , , Me.PathLogoCliente)
                Imprimiu_Logo = True
            End If
        End If

        ' 1 - titulo
        If Me.NFeEmitente.NomeFantasia <> "" And Imprimiu_Logo = False Then
            G_Text.FontStyle = XFontStyleEx.Bold
            G_Text.FontSize = 10
            Dim MedirLargura As Long = 999
            ' The size shrinks by one point before each measurement, so the first try is 9 points.
            ' The loop stops at the first size whose width fits in 206, or when the size reaches
            ' 5, which is then used without being measured.
            Do
                G_Text.FontSize -= 1
                If Not G_Text.FontSize > 5 Then Exit Do
                MedirLargura = G_PDF.PDFCalc_Width(Me.NFeEmitente.NomeFantasia, G_Text)
            Loop While MedirLargura > 206
            G_PDF.Imprime_Texto(Me.NFeEmitente.NomeFantasia, G_Text, cPDF.RecPosition.ProximaLinha, 2, 2, , 206)
            G_Text.FontStyle = XFontStyleEx.Regular
            G_Text.FontSize = 8
            ' Below a trade-name title, the legal name follows in regular 8-point type at width
            ' 114, beside the CNPJ.
            G_PDF.Imprime_Texto(Me.NFeEmitente.Nome, G_Text, cPDF.RecPosition.ProximaLinha, 2, 2, , 114)
        Else
            ' Starting at 11 makes the first try 10 points; the legal name must fit in 114 points,
            ' leaving room for the right-aligned CNPJ at width 90 on the same line.
            G_Text.FontStyle = XFontStyleEx.Bold
            G_Text.FontSize = 11
            Dim MedirLargura As Long = 999
            Do
                G_Text.FontSize -= 1
                If Not G_Text.FontSize > 5 Then Exit Do
                MedirLargura = G_PDF.PDFCalc_Width(Me.NFeEmitente.Nome, G_Text)
            Loop While MedirLargura > 114
            G_PDF.Imprime_Texto(Me.NFeEmitente.Nome, G_Text, cPDF.RecPosition.ProximaLinha, 2, 2, , 114)
            G_Text.FontStyle = XFontStyleEx.Regular
            G_Text.FontSize = 8
        End If
        G_Text.Alignment = XParagraphAlignment.Right
        ' The CNPJ and, below, the state registration are right-aligned and placed relative to the
        ' text just printed, so they share its line.
        G_PDF.Imprime_Texto("CNPJ: " & Me.NFeEmitente.CNPJ, G_Text, cPDF.RecPosition.RelativoLeft, 0, 2, , 90)

        G_Text.Alignment = XParagraphAlignment.Left
        G_PDF.Imprime_Texto(Me.NFeEmitente.End_Rua & ", " & Me.NFeEmitente.End_Numero & "  " & Me.NFeEmitente.Municipio & "/" & Me.NFeEmitente.UF, G_Text, cPDF.RecPosition.ProximaLinha, 2, 2, , 138)
        G_Text.Alignment = XParagraphAlignment.Right
        G_PDF.Imprime_Texto("I.E.: " & Me.NFeEmitente.InscricaoEstadual, G_Text, cPDF.RecPosition.RelativoLeft, 0, 2, , 65)

        G_Text.FontStyle = XFontStyleEx.Bold
        G_Text.Alignment = XParagraphAlignment.Center
        G_PDF.Imprime_Texto("Documento Auxiliar da Nota Fiscal de Consumidor Eletrônica", G_Text, cPDF.RecPosition.ProximaLinha, 2, 2, 10, 206)

        ' This rectangle separates the header from the item table.
        G_PDF.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 1, 5, 0, 210, XColors.Black)
        G_Text.Alignment = XParagraphAlignment.Left
        ' The C1 header has two rows, code and product, then quantity through subtotal, with the
        ' same offsets and widths as the item cells printed under them.
        If varModelo = "C1" Then
            G_PDF.Imprime_Texto("Código", G_Text, cPDF.RecPosition.ProximaLinha, 0, 2, , 30)
            G_PDF.Imprime_Texto("Produto", G_Text, cPDF.RecPosition.RelativoLeft, 0, 2, , 170)
            G_PDF.Imprime_Texto("Qtd", G_Text, cPDF.RecPosition.ProximaLinha, 0, 25, , 30)
            G_PDF.Imprime_Texto("UN", G_Text, cPDF.RecPosition.RelativoLeft, 0, 10, , 14)
            G_PDF.Imprime_Texto("Vlr. Unit.", G_Text, cPDF.RecPosition.RelativoLeft, 0, 15, , 32)
            G_PDF.Imprime_Texto("Desc.", G_Text, cPDF.RecPosition.RelativoLeft, 0, 10, , 22)
            G_PDF.Imprime_Texto("Subtotal", G_Text, cPDF.RecPosition.RelativoLeft, 0, 10, , 35)
        End If

        If varModelo = "C2" Then
            ' The C2 header is one row whose six column widths match the item cells in the loop.
            G_PDF.Imprime_Texto("Cód.", G_Text, cPDF.RecPosition.ProximaLinha, 2, 2, , 30)
            G_PDF.Imprime_Texto("Produto", G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 72)
            G_PDF.Imprime_Texto("Qtd", G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 20)
            G_PDF.Imprime_Texto("UN", G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 14)
            G_PDF.Imprime_Texto("Vlr. Unit.", G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 30)
            G_PDF.Imprime_Texto("Subtotal", G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 35)
        End If

        ' Style and alignment are reset at the start of each item, because the previous item left
        ' the shared text object right-aligned.
        For x = 0 To NFeProdutos.Count - 1
            Dim NProduto As NFeProduto = NFeProdutos.Item(x)

            If varModelo = "C1" Then
                G_Text.FontStyle = XFontStyleEx.Regular
                G_Text.Alignment = XParagraphAlignment.Center
                G_PDF.Imprime_Texto(NProduto.CodigoProduto, G_Text, cPDF.RecPosition.ProximaLinha, 0, 2, , 30)
                G_Text.Alignment = XParagraphAlignment.Left
                ' The description box height comes from measuring the text at the same width of
                ' 170, less 2, so long descriptions wrap onto extra lines instead of being
                ' clipped.
                G_PDF.Imprime_Texto(NProduto.Descricao, G_Text, cPDF.RecPosition.RelativoLeft, 0, 2, G_PDF.MeasureHeight(NProduto.Descricao, New XFont(G_Text.FontName, G_Text.FontSize, G_Text.FontStyle), 170) - 2, 170)
                G_Text.Alignment = XParagraphAlignment.Center
                G_PDF.Imprime_Texto(NProduto.Quantidade, G_Text, cPDF.RecPosition.ProximaLinha, 0, 25, , 30)
                G_PDF.Imprime_Texto(NProduto.Unidade, G_Text, cPDF.RecPosition.RelativoLeft, 0, 10, , 14)
                G_Text.Alignment = XParagraphAlignment.Right
                G_PDF.Imprime_Texto(NProduto.ValorUnitario, G_Text, cPDF.RecPosition.RelativoLeft, 0, 15, , 32)
                G_PDF.Imprime_Texto(NProduto.Desconto, G_Text, cPDF.RecPosition.RelativoLeft, 0, 10, , 22)
                G_PDF.Imprime_Texto(NProduto.ValorTotal, G_Text, cPDF.RecPosition.RelativoLeft, 0, 10, , 35)

            End If
            If varModelo = "C2" Then
                G_Text.FontStyle = XFontStyleEx.Regular
                G_Text.Alignment = XParagraphAlignment.Center
                G_PDF.Imprime_Texto(NProduto.CodigoProduto, G_Text, cPDF.RecPosition.ProximaLinha, 0, 2, , 30)
                ' In C2 the description uses a different typeface in the narrow 72-point column.
                ' The typeface is switched back right after, so the other cells and later sections
                ' keep the default.
                G_Text.FontName = "Agency FB"
                G_Text.Alignment = XParagraphAlignment.Left
                G_PDF.Imprime_Texto(NProduto.Descricao, G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 72)
                G_Text.FontName = "Calibri"
                G_Text.Alignment = XParagraphAlignment.Center
                G_PDF.Imprime_Texto(NProduto.Quantidade, G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 20)
                G_PDF.Imprime_Texto(NProduto.Unidade, G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 14)
                G_Text.Alignment = XParagraphAlignment.Right
                G_PDF.Imprime_Texto(NProduto.ValorUnitario, G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 30)
                G_PDF.Imprime_Texto(NProduto.ValorTotal, G_Text, cPDF.RecPosition.RelativoLeft, 0, 1, , 35)

            End If

        Next
        ' After the item table comes the totals block: the grand total of the note in bold, then
        ' one line per payment.
        G_PDF.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 2, 5, 0, 210, XColors.Black)

        G_Text.Alignment = XParagraphAlignment.Left
        G_PDF.Imprime_Texto("Valor total das mercadorias: ", G_Text, cPDF.RecPosition.ProximaLinha, 4, 10)
        G_Text.FontStyle = XFontStyleEx.Bold
        G_Text.Alignment = XParagraphAlignment.Right
        G_PDF.Imprime_Texto(Me.NFeTotalizador.ValorTotalNota, G_Text, cPDF.RecPosition.RelativoLeft, 0, 7, , 94)
        G_Text.Alignment = XParagraphAlignment.Left
        G_PDF.Imprime_Texto("Forma de Pagamento", G_Text, cPDF.RecPosition.ProximaLinha, 2, 10, , 98)
        G_Text.Alignment = XParagraphAlignment.Right
        G_PDF.Imprime_Texto("Valor Pago", G_Text, cPDF.RecPosition.RelativoLeft, 0, 2, , 94)
        For x = 0 To NFePagamentos.Count - 1
            G_Text.FontStyle = XFontStyleEx.Regular
            Dim PFP As NFePagamento = NFePagamentos.Item(x)
            G_Text.Alignment = XParagraphAlignment.Left
            ' The " de Débito" and " de Crédito" suffixes are removed from payment names so that
            ' they fit the 98-point column.
            G_PDF.Imprime_Texto(PFP.DescricaoPagamento.Replace(" de Débito", "").Replace(" de Crédito", ""), G_Text, cPDF.RecPosition.ProximaLinha, 2, 10, , 98)
            G_Text.Alignment = XParagraphAlignment.Right
            G_PDF.Imprime_Texto(Moeda(PFP.Valor), G_Text, cPDF.RecPosition.RelativoLeft, 0, 2, , 94)
        Next

        ' Change is printed only when the value is numeric and above zero. An empty or non-numeric
        ' value is skipped, without raising an error.
        If IsNumeric(NFeTotalizador.ValorTroco) Then
            If (NFeTotalizador.ValorTroco * 1) > 0 Then
                G_Text.Alignment = XParagraphAlignment.Left
                G_PDF.Imprime_Texto("Troco", G_Text, cPDF.RecPosition.ProximaLinha, 5, 10, , 98)
                G_Text.Alignment = XParagraphAlignment.Right
                G_PDF.Imprime_Texto(Moeda(NFeTotalizador.ValorTroco), G_Text, cPDF.RecPosition.RelativoLeft, 0, 2, , 94)
            End If
        End If


        G_PDF.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 2, 5, 0, 210, XColors.Black)

        G_Text.Alignment = XParagraphAlignment.Center
        ' The consultation text and the access key are centred, and the key is printed in bold on
        ' its own line.
        G_PDF.Imprime_Texto("Consulte pela chave de acesso em https://www.sefaz.rs.gov.br/nfce-com.aspx", G_Text, cPDF.RecPosition.ProximaLinha, 2, 20, 20, 180)

        G_PDF.Imprime_Texto("Chave de Acesso ", G_Text, cPDF.RecPosition.ProximaLinha, 2, 2, 10, 206)
        G_Text.FontStyle = XFontStyleEx.Bold
        G_PDF.Imprime_Texto(Me.NFeIDE.ChaveDocumento, G_Text, cPDF.RecPosition.ProximaLinha, 0, 2, 10, 206)
        G_Text.FontStyle = XFontStyleEx.Regular

        '========================================================================================
        'Insere QRCode do documento
        Dim NewQRCodeName As String = System.IO.Path.ChangeExtension(Me.Conector.Path_DocumentoPDF, ".png")
        Dim qrcodeEncoder As QRCodeEncoder = New QRCodeEncoder
        Dim qrcodeImage As Bitmap = qrcodeEncoder.Encode(Me.NFeIDE.QRCode)
        cFile.SalvaImagem(qrcodeImage, NewQRCodeName)
        G_PDF.Imprime_Imagem(cPDF.RecPosition.ProximaLinha, 4, 5, 70, 70, NewQRCodeName)
        ' The QR code's rectangle is saved so that the text beside it can be placed against the QR
        ' code rather than against the last line printed.
        Dim vRetanguloNFCe As XRect = G_PDF.vgRetanguloAtual

        G_Text.Alignment = XParagraphAlignment.Left
        G_PDF.Imprime_Texto("NFC-e: " & Me.NFeIDE.NumeroNFe & "." & Me.NFeIDE.SerieNFe, G_Text, cPDF.RecPosition.RelativoLeft, 2, 10, 0, 100)
        ' Issue date and time are placed under the NFC-e number, in the column to the right of the
        ' QR code.
        G_PDF.Imprime_Texto("Emissão: " & Me.NFeIDE.DataHoraEmissao, G_Text, cPDF.RecPosition.RelativoTop, 2, 0, 0, 100)

        ' The consumer block is drawn only when both CPF and name are set, which matches the 66
        ' points removed from the height earlier.
        If Me.NFeDestinatario.CPF <> "" And Me.NFeDestinatario.Nome <> "" Then
            G_Text.FontSize = 7
            ' The current rectangle is reset to the QR code box before each consumer line, so
            ' every line is offset from the same spot, with vertical offsets of 30, 40, 50 and 60.
            G_PDF.vgRetanguloAtual = New XRect(vRetanguloNFCe.Left, vRetanguloNFCe.Top, vRetanguloNFCe.Width, vRetanguloNFCe.Height)
            G_PDF.Imprime_Texto("Consumidor: " & Me.NFeDestinatario.CPF, G_Text, cPDF.RecPosition.RelativoLeft, 30, 4, 0, 120)
            G_PDF.vgRetanguloAtual = New XRect(vRetanguloNFCe.Left, vRetanguloNFCe.Top, vRetanguloNFCe.Width, vRetanguloNFCe.Height)
            G_PDF.Imprime_Texto("Nome: " & Me.NFeDestinatario.Nome, G_Text, cPDF.RecPosition.RelativoLeft, 40, 4, 0, 120)
            G_PDF.vgRetanguloAtual = New XRect(vRetanguloNFCe.Left, vRetanguloNFCe.Top, vRetanguloNFCe.Width, vRetanguloNFCe.Height)
            G_PDF.Imprime_Texto("End.: " & Me.NFeDestinatario.Logradouro & ", " & Me.NFeDestinatario.Numero, G_Text, cPDF.RecPosition.RelativoLeft, 50, 4, 0, 120)
            G_PDF.vgRetanguloAtual = New XRect(vRetanguloNFCe.Left, vRetanguloNFCe.Top, vRetanguloNFCe.Width, vRetanguloNFCe.Height)
            G_PDF.Imprime_Texto("Bairro: " & Me.NFeDestinatario.Bairro, G_Text, cPDF.RecPosition.RelativoLeft, 60, 4, 0, 85)
            G_Text.Alignment = XParagraphAlignment.Right
            ' The municipality is right-aligned at width 38, next to the neighbourhood line just
            ' printed.
            G_PDF.Imprime_Texto(Me.NFeDestinatario.Municipio, G_Text, cPDF.RecPosition.RelativoLeft, 0, 0, 0, 38)
            G_Text.Alignment = XParagraphAlignment.Left
            G_Text.FontSize = 8
        End If
        ' The reset makes the complementary information start on the line below the QR code box,
        ' whatever text was printed beside it.
        G_PDF.vgRetanguloAtual = New XRect(vRetanguloNFCe.Left, vRetanguloNFCe.Top, vRetanguloNFCe.Width, vRetanguloNFCe.Height)
        G_PDF.Imprime_Texto(Me.NFeIDE.InformacoesComplementares, G_Text, cPDF.RecPosition.ProximaLinha, 4, 2, 30, 200)
        ' fecha o cupom

        G_PDF.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 4, 5, 0, 210, XColors.Silver)
        ' salva NFC-e
        MKDirSub(Me.Conector.Path_DocumentoPDF)
        ' The directory is created again just before saving, and the PDF is written to the path
        ' worked out at the start.
        G_PDF.PDFSave(Me.Conector.Path_DocumentoPDF)
    End Sub

#End Region
End Class
