' Lays out the body, footer and complementary-data sections of an NFC-e consumer receipt as PDF
' pages with PdfSharp, and builds the QR code image drawn in the footer. Each section opens its
' own page through CrieNovaPaginaNFCe with a height estimated beforehand. PDFMeasureHeight is the
' shared estimator of how tall wrapped text is at a given width, used both to size pages and to
' size each text box. The routines share esquadro, caneta, the fonts, pens, pagina and
' formatString, whose Alignment is changed in place and carries over to later draws.
Imports System.IO
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports PdfSharp.Pdf
Imports MessagingToolkit.QRCode.Codec

Partial Public Class NFe_VeltaTia : Implements IDisposable



#Region "Objeto Nota Fiscal de Consumidor Eletrônica"

    ''' <summary>
    ''' Estimates the height of text wrapped at width points. It adds words to a line until
    ''' MeasureString reports the line wider than width, then adds that line's height, consuming
    ''' Produto from the front as words are placed. Empty or blank text returns 0. A word wider than
    ''' width on its own still counts as one line. Text that fits gets a trailing pad of 2 points,
    ''' so the result is slightly more than the bare line heights.
    ''' </summary>
    Public Function PDFMeasureHeight(ByVal gfx As XGraphics, ByVal text As String, ByVal font As XFont, ByVal width As Integer) As Double
        Dim separate As String() = text.Split(New Char() {" "c})

        Dim NomeTamanho As Double = 0
        Dim Produto As String = text
        Dim linha As String = ""
        Dim linhaEstourou As Boolean = False
        ' Each pass of the outer loop closes one line and adds its height. It ends when nothing
        ' non-blank remains or when the remainder holds no space.
        Do Until Trim(Produto) = ""
            Do
                ' Re-splits what is left, so the line is rebuilt from the first unplaced word.
                separate = Produto.Split(New Char() {" "c})
                linha = ""
                linhaEstourou = False
                For Each Palavra As String In separate
                    linha &= Palavra & " "
                    Dim textSize As XSize = gfx.MeasureString(linha, font)
                    Dim w As Double = textSize.Width

                    ' A line feed in the accumulated line makes it count as overflowing, so the
                    ' line is closed at the break instead of being measured.
                    If InStr(linha, vbLf) <> 0 Then
                        w = 999999
                        Produto = Mid(Produto, 3, Produto.Length)
                    End If
                    If w > width Then
                        ' linhaEstourou is False only while the first word of this line is being
                        ' tried. If that word alone overflows, it is removed from Produto here.
                        ' Otherwise the overflowing word stays in Produto for the next line.
                        If Not linhaEstourou Then
                            If InStr(linha, vbLf) <> 0 Then
                                Produto = Mid(Produto, InStr(linha, vbLf) + 2, Produto.Length)
                            Else
                                Produto = Mid(Produto, Palavra.Length + 2, Produto.Length)
                            End If
                        End If
                        Exit Do
                    Else
                        ' Reached on the extra pass after every word has been removed from
                        ' Produto. Palavra is then empty, so 2 points are added and the line loop
                        ' stops.
                        If Trim(Produto) = "" Then
                            If Palavra <> "" Then
                                NomeTamanho += textSize.Height
                            Else
                                NomeTamanho += 2
                            End If
                            Exit Do
                        End If
                        ' Mid with start Palavra.Length + 2 drops the word and the single space
                        ' after it, e.g. "AAA BBB" becomes "BBB".
                        Produto = Mid(Produto, Palavra.Length + 2, Produto.Length)
                        linhaEstourou = True
                    End If
                Next
            Loop

            ' The closed line's height comes from measuring linha, which may include the
            ' overflowing word; only its height is used, not its width.
            Dim size = gfx.MeasureString(linha, font, XStringFormats.TopLeft)
            Dim tamanho = size.Height
            NomeTamanho += tamanho

            ' A remainder without spaces is counted as one more line plus the 2-point pad, without
            ' measuring its width.
            If InStr(Produto, " ") = 0 Then
                If Produto <> "" Then
                    NomeTamanho += tamanho
                    NomeTamanho += 2
                End If
                Exit Do
            End If
        Loop
        ' Example with line height h: "AB" that fits gives h + 2, because the empty pass adds 2
        ' and the measured line adds h. "AAA BBB" where only one word fits per line gives h for
        ' the first line plus h + 2 for the spaceless remainder, 2h + 2.
        PDFMeasureHeight = NomeTamanho

    End Function

    ''' <summary>
    ''' Draws one block per product. The item number, code and description form the first row, and
    ''' the complement sits below the description. Quantity, unit, unit price, optional discount and
    ''' net total go on a row beneath. Rows are stacked by reading Y and Height back from
    ''' varDesenho, so the order of assignments matters. Before each product, VerifiqueCabeProduto
    ''' checks the page height; if the product does not fit, a new page sized for the next batch is
    ''' started.
    ''' </summary>
    Private Sub CrieCorpoNFCe()
        'ATENCÃO!!!!!!!!! 
        'PARA GERAR PDF NÃO ESQUECER DE MUDAR TAMANHO DO CUPOM E O DRAWRECTANGLE

        Dim varTamanho As Double = CalculeTamanhoPagina(NFeProdutos, 0) 'Era de 18 em 18
        ' The first page is sized for at most the first 15 products, as computed by
        ' CalculeTamanhoPagina.
        CrieNovaPaginaNFCe(CInt(varTamanho))

        Dim varTexto As String = ""
        ' Counts products drawn on the current page. At 0, the next row starts 2 points below
        ' varDesenho.Y instead of below the previous row's last box.
        Dim varYProduto As Long = 0
        ' Starts at Y 1, so the first row of the first page is drawn at Y 3.
        Dim varDesenho As New XRect(1, 1, 1, 1)

        For varCount As Integer = 0 To NFeProdutos.Count - 1

            If VerifiqueCabeProduto(NFeProdutos(varCount), varDesenho) = False Then
                ' The new page is sized from this product onward, and varDesenho is reset so the
                ' first row on it also starts at Y 3.
                CrieNovaPaginaNFCe(CInt(CalculeTamanhoPagina(NFeProdutos, varCount)))
                varYProduto = 0
                varDesenho = New XRect(1, 1, 0, 1)
            End If

            ' Item number padded to two digits, e.g. the first product prints as 01.
            varTexto = Format(varCount + 1, "00")
            If varYProduto = 0 Then
                varDesenho = New XRect(14, varDesenho.Y + 2, 30, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 30))
            Else
                ' Later rows start 2 points below the bottom of the last box drawn for the
                ' previous product, which is its total box on the quantity row.
                varDesenho = New XRect(14, varDesenho.Y + varDesenho.Height + 2, 30, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 30))
            End If

            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            'Produto
            'Calcula a altura da linha
            varTexto = NFeProdutos(varCount).CodigoProduto
            ' Column X positions are chained from the number box: the code sits at 49 and the
            ' description at 89.
            varDesenho = New XRect(varDesenho.X + 35, varDesenho.Y, 40, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 40))
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            'Descrição
            'Calcula a altura da linha
            varTexto = NFeProdutos(varCount).Descricao
            varDesenho = New XRect(varDesenho.X + 40, varDesenho.Y, 121, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 121))
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            ' The complement is placed below the description at the same X. An empty complement
            ' measures 0 and so takes no vertical space.
            varDesenho.Y = varDesenho.Y + varDesenho.Height
            formatString.Alignment = XStringAlignment.Far
            'Complemento do produto
            varTexto = NFeProdutos(varCount).ComplementoProduto
            varDesenho = New XRect(varDesenho.X, varDesenho.Y, 121, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 121))
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varDesenho.Y = varDesenho.Y + varDesenho.Height
            'Qtde
            varTexto = NFeProdutos(varCount).Quantidade.Replace(".", ",")
            varDesenho = New XRect(14, varDesenho.Y, 35, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 35))
            ' Quantity is right-aligned in a 35-point box at X 14 using formatString, which was
            ' set to Far alignment above.
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            'Unidade
            varTexto = NFeProdutos(varCount).Unidade
            varDesenho = New XRect(58, varDesenho.Y, 24, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 26))
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            formatString.Alignment = XStringAlignment.Far
            'vl Unitário
            varTexto = cFormat.Moeda(NFeProdutos(varCount).ValorUnitario)
            varDesenho = New XRect(65, varDesenho.Y, 60, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 80))
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            'Desconto
            varTexto = cFormat.Moeda(NFeProdutos(varCount).Desconto)
            ' The discount box is drawn only when the formatted value is numeric and above zero;
            ' varTexto * 1 relies on VB string-to-number conversion.
            If (IsNumeric(varTexto) AndAlso CDbl(varTexto * 1) > 0) Then
                varDesenho = New XRect(100, varDesenho.Y, 60, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 80))
                esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
                If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
            End If

            formatString.Alignment = XStringAlignment.Far
            'vl Total
            varTexto = cFormat.Moeda(NFeProdutos(varCount).ValorTotal)

            'Calculo desconto
            If IsNumeric(NFeProdutos(varCount).Desconto) AndAlso CDbl(NFeProdutos(varCount).Desconto * 1) > 0 Then
                ' The printed total is the item total minus its discount, reformatted with
                ' cFormat.Moeda. For example, a total of 10 with a discount of 1.5 prints 8.5 in
                ' that format.
                varTexto = cFormat.Moeda(varTexto * 1 - NFeProdutos(varCount).Desconto)
            End If

            varDesenho = New XRect(148, varDesenho.Y, 58, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 45))
            esquadro.DrawString(cFormat.Moeda(varTexto), fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varYProduto += 1
        Next

    End Sub

    ''' <summary>
    ''' Estimates a page height for up to 15 products starting at index. For each, it sums the
    ''' measured heights of description and complement at width 121 and quantity at width 35, plus 2
    ''' points. The end is clamped to the list size, e.g. index 10 with 12 products covers items 10
    ''' and 11 only.
    ''' </summary>
    Private Function CalculeTamanhoPagina(ByVal NFeProdutos As List(Of NFeProduto), ByVal index As Short) As Double
        Dim AlturaPagina As Double = 0
        Dim AlturaLinha As Double = 0
        Dim vCountMax As Long = index + 15
        If vCountMax > NFeProdutos.Count Then vCountMax = NFeProdutos.Count

        For i = index To vCountMax - 1
            AlturaLinha = PDFMeasureHeight(esquadro, NFeProdutos(i).Descricao, fonteNormal, 121)
            AlturaPagina += AlturaLinha

            AlturaLinha = PDFMeasureHeight(esquadro, NFeProdutos(i).ComplementoProduto, fonteNormal, 121)
            AlturaPagina += AlturaLinha

            AlturaLinha = PDFMeasureHeight(esquadro, NFeProdutos(i).Quantidade, fonteNormal, 35)
            AlturaPagina += AlturaLinha

            AlturaPagina += 2
        Next

        CalculeTamanhoPagina = AlturaPagina

    End Function

    ''' <summary>
    ''' Returns False when rect.Y plus the product's description, complement and quantity heights
    ''' would pass the bottom of pagina in points. The heights are measured as in
    ''' CalculeTamanhoPagina, but without the 2-point gap.
    ''' </summary>
    Private Function VerifiqueCabeProduto(ByVal NFeProduto As NFeProduto, ByVal rect As XRect) As Boolean
        VerifiqueCabeProduto = True

        Dim AlturaLinha As Double = 0
        Dim AlturaProduto As Double = 0
        AlturaLinha = PDFMeasureHeight(esquadro, NFeProduto.Descricao, fonteNormal, 121)
        AlturaProduto += AlturaLinha

        AlturaLinha = PDFMeasureHeight(esquadro, NFeProduto.ComplementoProduto, fonteNormal, 121)
        AlturaProduto += AlturaLinha

        AlturaLinha = PDFMeasureHeight(esquadro, NFeProduto.Quantidade, fonteNormal, 35)
        AlturaProduto += AlturaLinha

        If rect.Y + AlturaProduto > pagina.Height.Point Then
            VerifiqueCabeProduto = False
        End If
    End Function


    ''' <summary>
    ''' Starts a page whose height grows by 10 points per payment, e.g. 260 for two payments. It
    ''' then draws the total, one row per payment, optional change, the NFC-e number and access key,
    ''' the QR code and the optional approximate tax line. Each element is placed relative to the
    ''' previous box's Y.
    ''' </summary>
    Private Sub CrieRodapeNFCe()
        'ATENCÃO!!!!!!!!! 
        'PARA GERAR PDF NÃO ESQUECER DE MUDAR TAMANHO DO CUPOM E O DRAWRECTANGLE

        'Era de 17 em 17
        CrieNovaPaginaNFCe(230 + (NFePagamentos.Count * 10) + 10)

        Dim varTexto As String = ""
        Dim varDesenho As New XRect(1, 1, 1, 1)

        ' Separator at Y 5, since varDesenho starts at Y 1.
        esquadro.DrawLine(varPenLine, 11, varDesenho.Y + 4, 212, varDesenho.Y + 4)

        'Totalizador
        'Esquerda
        varDesenho = New XRect(14, varDesenho.Y + 9, 113, 10)
        varTexto = "Valor Total das Mercadorias : "
        caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        'Direta
        formatString.Alignment = XStringAlignment.Far
        varDesenho = New XRect(110, varDesenho.Y, 90, 10)
        varTexto = NFeTotalizador.ValorTotalNota
        esquadro.DrawString(varTexto, fonteNormalG, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        varDesenho = New XRect(7, varDesenho.Y + 20, 113, 10)
        varTexto = "Forma de Pagamento"
        ' Still uses the Far alignment set for the total, so the heading is right-aligned in its
        ' box.
        esquadro.DrawString(varTexto, fonteNormalB, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        varDesenho = New XRect(110, varDesenho.Y, 90, 10)
        varTexto = "Valor Pago"

        esquadro.DrawString(varTexto, fonteNormalB, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        For Each vPagamento As NFePagamento In NFePagamentos
            ' Each payment row is 12 points below the previous one.
            varDesenho = New XRect(7, varDesenho.Y + 12, 113, 10)
            varTexto = vPagamento.DescricaoPagamento
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varDesenho = New XRect(110, varDesenho.Y, 90, 10)
            varTexto = vPagamento.Valor
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
        Next

        ' Change is shown only when ValorTroco is numeric and positive.
        If IsNumeric(NFeTotalizador.ValorTroco) AndAlso CDbl(NFeTotalizador.ValorTroco * 1) > 0 Then
            varDesenho = New XRect(7, varDesenho.Y + 12, 113, 10)
            varTexto = "Troco"
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varDesenho = New XRect(110, varDesenho.Y, 90, 10)
            varTexto = cFormat.Moeda(NFeTotalizador.ValorTroco)
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
        End If

        ' Separator 13 points below the last payment or change row.
        esquadro.DrawLine(varPenLine, 11, varDesenho.Y + 13, 212, varDesenho.Y + 13)

        ' From here formatString centers text; any later draw that needs Far alignment must set it
        ' again.
        formatString.Alignment = XStringAlignment.Center

        varDesenho = New XRect(7, varDesenho.Y + 18, 208, 10)
        ' NumeroNFe * 1 converts the number to numeric so Format pads it to six digits, e.g. 123
        ' prints as 000123. A dot and the series follow.
        varTexto = "NFC-e : " & Format(NFeIDE.NumeroNFe * 1, "000000") & "." & NFeIDE.SerieNFe & "     Emissão : " & NFeIDE.DataHoraEmissao
        esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        varDesenho = New XRect(7, varDesenho.Y + 15, 208, 10)
        varTexto = "Consulte pela chave de acesso em"
        esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        varDesenho = New XRect(7, varDesenho.Y + 10, 208, 10)
        varTexto = "https://www.sefaz.rs.gov.br/nfce/nfce-com.aspx"
        esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        varDesenho = New XRect(7, varDesenho.Y + 15, 208, 10)
        varTexto = "Chave de Acesso"
        esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        varDesenho = New XRect(7, varDesenho.Y + 10, 208, 10)
        varTexto = NFeIDE.ChaveDocumento
        esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        ' When no PDF path is set, it is derived from the XML path by changing the extension.
        ' Otherwise it is built under Path_Conector from the emitter CNPJ digits, a year-month
        ' folder from the current time, and the NFC-e number and series.
        If Conector.Path_DocumentoPDF = "" Then
            If Conector.Path_DocumentoXML <> "" Then
                Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Conector.Path_DocumentoXML, ".pdf")
            Else
                Conector.Path_DocumentoPDF = Conector.Path_Conector + "\Conector\Arquivos\" + cFormat.Somente_Numero(NFeEmitente.CNPJ, "")
                Conector.Path_DocumentoPDF += "\" + Format(DateTime.Now, "yyyy-MM") + "\XML\NFCe\NFCe-" + NFeIDE.NumeroNFe + "-" + NFeIDE.SerieNFe + ".pdf"
            End If
        End If

        ' The QR image is written beside the PDF with the same name.
        PathImagemBarras = System.IO.Path.ChangeExtension(Conector.Path_DocumentoPDF, ".png")

        ' The QR code is encoded from NFeIDE.QRCode to a bitmap and saved to disk, then loaded
        ' back as an XImage for drawing.
        Dim encoder As New QRCodeEncoder
        Dim img As Bitmap = encoder.Encode(NFeIDE.QRCode)

        cFile.SalvaImagem(img, PathImagemBarras)

        ' An 80-point square at X 72, 14 points below the access key box.
        varDesenho = New XRect(72, varDesenho.Y + 14, 80, 80)
        If File.Exists(PathImagemBarras) Then
            Dim imagem As XImage = XImage.FromFile(PathImagemBarras)
            esquadro.DrawImage(imagem, varDesenho)
            ' The image is disposed before Kill deletes the PNG, so the file exists only while it
            ' is being drawn.
            imagem.Dispose()
            Kill(PathImagemBarras)
        End If

        ' The tax note starts 85 points below the top of the QR box, 5 points under its 80-point
        ' height. It appears only when the value is numeric and positive.
        If IsNumeric(NFeTotalizador.ValorTributoAproximado) AndAlso CDbl(NFeTotalizador.ValorTributoAproximado * 1) > 0 Then
            varDesenho = New XRect(14, varDesenho.Y + 85, 208, 10)
            varTexto = "Informação dos Tributos Totais Incidentes (Lei Federal"
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varDesenho = New XRect(14, varDesenho.Y + 10, 208, 10)
            varTexto = "12.741 /2012)  R$ " & NFeTotalizador.ValorTributoAproximado & "(Fonte IBPT)"
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
        End If

    End Sub

    ''' <summary>
    ''' Draws the consumer, credit, operator, seller and additional-information blocks in two
    ''' passes. Called with -1, it draws on a provisional 750-point page. At the end it calls itself
    ''' with the measured bottom of the content, and that call redraws everything on a page of
    ''' exactly that height.
    ''' </summary>
    Private Sub CrieDadosComplementaresNFCe(ByVal varTamanho As Long)

        If varTamanho = -1 Then
            CrieNovaPaginaNFCe(750)
        Else
            ' Removes the provisional page from the first pass, which relies on pagina still
            ' referencing it.
            vPDFDocNFCe.Pages.Remove(pagina)
            CrieNovaPaginaNFCe(varTamanho)
        End If

        Dim varTexto As String = ""
        Dim varDesenho As New XRect(1, 1, 1, 1)

        ' The consumer block appears when either CPF or name is filled; Or evaluates both sides.
        If NFeDestinatario.CPF <> "" Or NFeDestinatario.Nome <> "" Then
            esquadro.DrawLine(varPenLine, 11, varDesenho.Y + 4, 212, varDesenho.Y + 4)
            varDesenho = New XRect(14, varDesenho.Y + 12, 86, 10)
            varTexto = "Consumidor : " & NFeDestinatario._Codigo
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            formatString.Alignment = XStringAlignment.Far
            varDesenho = New XRect(80, varDesenho.Y, 130, 10)
            varTexto = "CPF/CNPJ: " & cFormat.Format_CPFCNPJ(NFeDestinatario.CPF)
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varDesenho = New XRect(14, varDesenho.Y + 12, 208, 10)
            varTexto = "Nome :  " & NFeDestinatario.Nome
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varDesenho = New XRect(14, varDesenho.Y + 12, 208, 10)
            varTexto = "End : " & NFeDestinatario.Logradouro & ", " & NFeDestinatario.Numero
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            varDesenho = New XRect(14, varDesenho.Y + 12, 110, 10)
            varTexto = "Bairro : " & NFeDestinatario.Bairro
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

            formatString.Alignment = XStringAlignment.Far
            varDesenho = New XRect(110, varDesenho.Y, 100, 10)
            varTexto = "Mun.: " & NFeDestinatario.Municipio
            esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)


            ' The phone is printed only when the setting is the string "1" and a phone is present.
            If NFeConfig.NFCe_ClienteTelefone = "1" Then
                If NFeDestinatario.Telefone <> "" Then
                    varDesenho = New XRect(14, varDesenho.Y + 12, 110, 10)
                    varTexto = "Fone : " & NFeDestinatario.Telefone
                    caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
                    If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
                End If
            End If
        End If


        ' Credit lines appear when either value is filled, framed by separators 15 points below
        ' the last box drawn.
        If NFeDestinatario._CreditoUtilizado <> "" Or NFeDestinatario._CreditoDisponivel <> "" Then
            esquadro.DrawLine(varPenLine, 11, varDesenho.Y + 15, 212, varDesenho.Y + 15)

            If NFeDestinatario._CreditoUtilizado <> "" Then
                varDesenho = New XRect(14, varDesenho.Y + 21, 104, 10)
                varTexto = "Créd. utilizado :  R$" & NFeDestinatario._CreditoUtilizado
                caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
                If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
            End If
            If NFeDestinatario._CreditoDisponivel <> "" Then
                formatString.Alignment = XStringAlignment.Far
                ' Available credit is right-aligned at X 111, on the same row as used credit.
                varDesenho = New XRect(111, varDesenho.Y, 104, 10)
                varTexto = "Créd. disp. :  R$" & NFeDestinatario._CreditoDisponivel
                esquadro.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, formatString)
                If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
            End If
            esquadro.DrawLine(varPenLine, 11, varDesenho.Y + 15, 212, varDesenho.Y + 15)
        End If

        If NFeIDE._OperadorNome <> "" Then
            varDesenho = New XRect(14, varDesenho.Y + 21, 208, 10)
            varTexto = "Operador :  " + NFeIDE._OperadorNome
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
        End If

        If NFeIDE._VendedorNome <> "" Then
            varDesenho = New XRect(14, varDesenho.Y + 12, 208, 10)
            varTexto = "Vendedor :  " + NFeIDE._VendedorNome
            caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
            If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)
        End If

        varTexto = NFeIDE.InformacoesComplementares
        ' Box height comes from PDFMeasureHeight at the same 195-point width, so the box grows
        ' with the wrapped text; empty text gives a 0-height box.
        varDesenho = New XRect(14, varDesenho.Y + 12, 195, PDFMeasureHeight(esquadro, varTexto, fonteNormal, 195))
        caneta.DrawString(varTexto, fonteNormal, XBrushes.Black, varDesenho, XStringFormats.TopLeft)
        If _ModoDesignNFe = True Then esquadro.DrawRectangle(varPen, varDesenho)

        esquadro.DrawLine(New XPen(XColors.LightGray, 0.75), 11, varDesenho.Y + varDesenho.Height + 5, 212, varDesenho.Y + varDesenho.Height + 5)

        ' Example: if the information box ends at Y 180 with height 20, the second pass gets 210,
        ' 10 points below the content. Since that is not -1, the recursion stops after one level.
        If varTamanho = -1 Then CrieDadosComplementaresNFCe(varDesenho.Y + varDesenho.Height + 10)
    End Sub

#End Region




End Class
