' Renders two PDFs with PdfSharp: a correction-letter event, made by filling a template through
' Veltatia_PDF with fields of the first entry in NFeEventos, and the invoice itself, built page by
' page on a new PdfDocument. Both pick the output path the same way: a path already on the
' connector is kept, else one is derived from the XML path, else one is built from the connector
' folder, issuer CNPJ, current month and invoice number. The invoice flow works through shared
' class fields. CrieNovaPagina_NFe sets pagina, esquadro and caneta, and DesenheEstrutura_NFe and
' its helpers draw on them, so a page must be created before any drawing. Both flows end by
' deleting the barcode image at PathImagemBarras when that path is set.
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports PdfSharp.Pdf

Partial Public Class NFe_VeltaTia
    Implements IDisposable



    ''' <summary>
    ''' Fills a correction-letter template. The template is saved to a -tmp.pdf copy, the copy is
    ''' reloaded and written on page 0 with fields of NFeEventos(0) at fixed offsets, and the result
    ''' is saved to the resolved PDF path. NFeEventos must hold at least one event, or the first
    ''' index access throws.
    ''' </summary>
    Public Sub GeraCCe_PDF(varModPDF As String)
        Dim vQtdeLinhasUsada As Integer = 1
        Dim vQtdeLinhasNecessario As Integer = 1
        Dim vEspacoEntreLinha As Integer = 0
        Dim vEspacoDescritivo As Integer = 23
        Dim vEspacoCampos As Integer = 43
        Dim piPosAtualInícioLinhaProduto As Integer = 0

        Dim vTamanhoFonte As Integer = Me.NFeConfig.NFe_TamanhoFontePadrao
        Dim vFont As New XFont("", Me.NFeConfig.NFe_TamanhoFontePadrao)

        Dim vPDFCCe As New Veltatia_PDF
        vPDFCCe.PDFLoad(varModPDF)
        vPDFCCe.DocTitulo = "www.portalnotas.example"

        If Me.NFeConfig.NFe_ProdQuebraLinha = True Then
        End If

        ' The temporary name is the whole template path lowercased, with .pdf replaced by
        ' -tmp.pdf; for example, Modelo.PDF becomes modelo-tmp.pdf. The same expression is rebuilt
        ' for the reload and for the delete, so all three must stay identical.
        vPDFCCe.PDFSave(varModPDF.ToLower.Replace(".pdf", "-tmp.pdf"))

        vPDFCCe = New Veltatia_PDF
        ' A fresh Veltatia_PDF is loaded from the copy, so the text below is written onto the
        ' copy's content, not onto the template object used above.
        vPDFCCe.PDFLoad(varModPDF.ToLower.Replace(".pdf", "-tmp.pdf"))
        vPDFCCe._ModoDesign = _ModoDesignNFe

        Dim vPagina As Integer = 0
        ' vPosY is 23, and every field below sits at an offset from it: the key at 45 and the
        ' protocol at 159, for example. Changing it shifts the whole layout vertically.
        Dim vPosY As Integer = 423 - 400
        Dim vPosX As Integer = 14

        ' vQtdeLinhasUsada is 1 at this point, so this selects page index 0.
        vPDFCCe.PDFSetPage(vQtdeLinhasUsada - 1)
        '   ***********************************************************************************************************************
        '   Descrição do Evento
        vPDFCCe._PosTop = vPosY + 2
        ' Every block sets width, left, font size and alignment before printing, so no block
        ' relies on the settings left by the previous one.
        vPDFCCe.PDFText._Width = 288
        vPDFCCe.PDFText._Left = vPosX
        vPDFCCe.PDFText._FontSize = vTamanhoFonte + 10
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Center
        ' The event description is the centered title, printed 10 points above the configured
        ' default font size.
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).DescricaoEvento.ToString)

        '   ***********************************************************************************************************************
        '   CNPJ
        vPDFCCe._PosTop = vPosY + 0
        vPDFCCe.PDFText._Width = 200
        ' CNPJ and access key share the right column at x 313, placed 22 points apart.
        vPDFCCe.PDFText._Left = 313
        vPDFCCe.PDFText._FontSize = vTamanhoFonte
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(cFormat.Format_CPFCNPJ(Me.NFeEventos(0).CNPJEmitente.ToString, False))

        '   ***********************************************************************************************************************
        '   Chave de Acesso
        vPDFCCe._PosTop = vPosY + 22
        vPDFCCe.PDFText._Width = 200
        vPDFCCe.PDFText._Left = 313
        vPDFCCe.PDFText._FontSize = vTamanhoFonte
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).Chave.ToString)

        '   ***********************************************************************************************************************
        '   Descrição da Correção
        vPDFCCe._PosTop = vPosY + 45
        vPDFCCe.PDFText._Width = 350
        ' The correction text starts at x 146 (14 + 132) and is printed at the same height as the
        ' series in the left column.
        vPDFCCe.PDFText._Left = vPosX + 132
        vPDFCCe.PDFText._FontSize = vTamanhoFonte + 5
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).DescricaoEvento.ToString & " " & Me.NFeEventos(0).DescricaoCorrecao.ToString)

        ' ***********************************************************************************************************************
        ' SÉRIE
        vPDFCCe._PosTop = vPosY + 45
        vPDFCCe.PDFText._Width = 120
        vPDFCCe.PDFText._Left = vPosX
        vPDFCCe.PDFText._FontSize = vTamanhoFonte
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).Serie.ToString)

        ' ***********************************************************************************************************************
        ' orgão
        vPDFCCe._PosTop = vPosY + 67
        ' Left-column fields step down by 22 or 23 points each: 68, 90, 113, 136 and 159.
        vPDFCCe.PDFText._Width = 120
        vPDFCCe.PDFText._Left = vPosX
        vPDFCCe.PDFText._FontSize = vTamanhoFonte
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).Orgao.ToString)

        ' ***********************************************************************************************************************
        ' NFE
        vPDFCCe._PosTop = vPosY + 90
        vPDFCCe.PDFText._Width = 120
        vPDFCCe.PDFText._Left = vPosX
        vPDFCCe.PDFText._FontSize = vTamanhoFonte
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).NumeroNFe.ToString)

        ' ***********************************************************************************************************************
        ' DATA DO EVENTO
        vPDFCCe._PosTop = vPosY + 113
        vPDFCCe.PDFText._Width = 120
        vPDFCCe.PDFText._Left = vPosX
        vPDFCCe.PDFText._FontSize = vTamanhoFonte
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).DataEvento.ToString)

        ' ***********************************************************************************************************************
        ' PROTOCOLO
        vPDFCCe._PosTop = vPosY + 136
        vPDFCCe.PDFText._Width = 120
        vPDFCCe.PDFText._Left = vPosX
        vPDFCCe.PDFText._FontSize = vTamanhoFonte
        vPDFCCe.PDFText._Alignment = XParagraphAlignment.Left
        vPDFCCe.Imprime_Texto(Me.NFeEventos(0).Protocolo.ToString)


        ' A PDF path already set on the connector is used as is.
        If Me.Conector.Path_DocumentoPDF = "" Then
            If Me.Conector.Path_DocumentoXML <> "" Then
                ' The extension is replaced by .pdf whatever its letter case. The result is stored
                ' on the connector, so later calls reuse this path instead of deriving a new one.
                Me.Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Me.Conector.Path_DocumentoXML, ".pdf")
            Else
                ' Fallback layout is Path_Conector\Conector\Arquivos\<emitter CNPJ via
                ' Somente_Numero>\<yyyy-MM>\XML\NFe\NFe-<number>-<series>-CCe.pdf. For example, number
                ' 123 and series 1 give NFe-123-1-CCe.pdf. The month comes from the clock, not from
                ' the event.
                Me.Conector.Path_DocumentoPDF = Conector.Path_Conector & "\Conector\Arquivos\" & cFormat.Somente_Numero(Me.NFeEventos(0).CNPJEmitente, "")
                Me.Conector.Path_DocumentoPDF &= "\" & Format(Date.Now, "yyyy-MM") & "\XML\NFe\NFe-" & Me.NFeEventos(0).NumeroNFe & "-" & Me.NFeEventos(0).Serie & "-CCe.pdf"
            End If
        End If
        cFile.MKDirSub(Me.Conector.Path_DocumentoPDF, False)

        vPDFCCe.PDFSave(Me.Conector.Path_DocumentoPDF)
        ' The temporary copy is deleted only when the name contains .pdf. Without it, Replace
        ' changes nothing and the derived name is just the lowercased template path.
        If varModPDF.ToLower.Contains(".pdf") Then My.Computer.FileSystem.DeleteFile(varModPDF.ToLower.Replace(".pdf", "-tmp.pdf"))
        If PathImagemBarras <> "" Then cFile.Apaga_Arquivo(PathImagemBarras)
    End Sub


    ''' <summary>
    ''' Builds the invoice PDF. It creates a new document, generates the barcode from the access
    ''' key, adds a page, draws the fixed structure as page 1, writes the product data, then saves
    ''' and closes the document.
    ''' </summary>
    Public Sub GeraNFePDFAntiga()

        vPDFDocNFCe = New PdfDocument

        GereCodigoBarras_NFe(Me.NFeIDE.ChaveDocumento)
        ' The page must exist first, because DesenheEstrutura_NFe draws on the pagina, esquadro
        ' and caneta fields set here.
        CrieNovaPagina_NFe()
        DesenheEstrutura_NFe(Me.NFeEmitente, Me.NFeDestinatario, Me.NFeTransportador, NFeProdutos, NFeDuplicatas, 1)
        EscrevaEstruturaDadosProdutos_NFe(Me.NFeEmitente, Me.NFeDestinatario, Me.NFeTransportador, NFeProdutos, NFeDuplicatas)

        If Me.Conector.Path_DocumentoPDF = "" Then
            If Me.Conector.Path_DocumentoXML <> "" Then
                Me.Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Me.Conector.Path_DocumentoXML, ".pdf")
            Else
                ' Same folders as the correction letter, keyed by the issuer CNPJ and the invoice
                ' number and series.
                Me.Conector.Path_DocumentoPDF = Conector.Path_Conector & "\Conector\Arquivos\" & cFormat.Somente_Numero(Me.NFeEmitente.CNPJ, "")
                Me.Conector.Path_DocumentoPDF &= "\" & Format(Date.Now, "yyyy-MM") & "\XML\NFe\NFe-" & Me.NFeIDE.NumeroNFe & "-" & Me.NFeIDE.SerieNFe & ".pdf"
            End If
        End If
        cFile.MKDirSub(Me.Conector.Path_DocumentoPDF, False)

        vPDFDocNFCe.Save(Me.Conector.Path_DocumentoPDF)
        ' The document is closed after saving, so another run relies on the first line of this
        ' method replacing vPDFDocNFCe with a new PdfDocument.
        vPDFDocNFCe.Close()
        If PathImagemBarras <> "" Then cFile.Apaga_Arquivo(PathImagemBarras)

    End Sub

    ''' <summary>
    ''' Appends a page and makes it current. The graphics and text-formatter fields are replaced, so
    ''' later drawing goes to this page. Earlier formatters stay in listaCanetas, and
    ''' numeroTotalPaginas counts the pages added.
    ''' </summary>
    Private Sub CrieNovaPagina_NFe()

        pagina = vPDFDocNFCe.AddPage()
        esquadro = XGraphics.FromPdfPage(pagina)
        caneta = New XTextFormatter(esquadro)
        listaCanetas.Add(caneta)
        numeroTotalPaginas += 1

    End Sub

    ''' <summary>
    ''' Sets how many products fit on page 1, fewer as the duplicate list grows: Nothing or an empty
    ''' list gives 27, 1–4 duplicates give 21, 5–8 give 19, and 9 or more give 17. For example, 6
    ''' duplicates give 19.
    ''' </summary>
    Private Sub ConfigureNumeroProdutosPagina01_NFe(ByVal duplicatas As List(Of NFeDuplicata))

        numeroProdutosPaginaUm = 27
        If duplicatas IsNot Nothing Then
            If duplicatas.Count > 0 And duplicatas.Count < 5 Then
                numeroProdutosPaginaUm = 21
            ElseIf duplicatas.Count > 4 And duplicatas.Count < 9 Then
                numeroProdutosPaginaUm = 19
            ElseIf duplicatas.Count > 8 Then
                numeroProdutosPaginaUm = 17
            End If
        End If

    End Sub

    ''' <summary>
    ''' Draws the fixed frames, labels and header values of one page. Page 1 gets the receipt stub,
    ''' recipient block, duplicates, taxes, transport, products, additional data and the date/time
    ''' text. Any other page number gets only the emitter header, the products and the date/time
    ''' text.
    ''' </summary>
    Private Sub DesenheEstrutura_NFe(ByVal emitente As NFeEmitente,
                                     ByVal Destinatario As NFeDestinatario,
                                     ByVal transportador As NFeTransportador,
                                     ByVal produtos As List(Of NFeProduto),
                                     ByVal duplicatas As List(Of NFeDuplicata),
                                     ByVal numeroPagina As Int16)

        If numeroPagina = 1 Then
            '   ************************************************************************
            '   Canhoto de recebimento
            posY = 11
            ' The stub is a 564×31 box at (14,11). A line at y 24 running from x 14 to 504 splits
            ' the label row from the signature row, and dividers at x 94, 268 and 431 separate the
            ' four lower fields.
            posX = 14
            esquadro.DrawRectangle(XPens.Black, New XRect(posX, posY, 564, 31))

            posY += 13
            esquadro.DrawLine(XPens.Black, posX, posY, posX + 490, posY)

            posX += 80
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 18)
            posX += 174
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 18)
            posX += 163
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 18)

            posY -= 13
            ' Back at y 11, x becomes 504, the end of the horizontal line. The full-height divider
            ' drawn there fences off the NF-e number box.
            posX += 73

            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 31)

            posY = 15
            posX = 17
            caneta.DrawString("RECEBEMOS DE", timesB6, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))

            posX += 285
            caneta.DrawString("OS PRODUTOS CONSTANTES DA NOTA FISCAL INDICADA AO LADO", timesB6, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))

            posY = 26
            posX -= 285
            caneta.DrawString("DATA DE RECEBIMENTO", timesB6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posX += 80
            caneta.DrawString("IDENTIFICAÇÃO E ASSINATURA DO RECEBEDOR", timesB6, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))

            posX += 174
            caneta.DrawString("DESTINATÁRIO", timesB6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posX += 163
            caneta.DrawString("VALOR TOTAL NOTA", timesB6, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY -= 13
            ' The number-box labels sit right of x 504: NF-e at (530,13), with N° and Série at x
            ' 507 and y 22 and 31.
            posX += 96
            caneta.DrawString("NF-e", timesB9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 9
            posX -= 23
            caneta.DrawString("N°", timesB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 9
            caneta.DrawString("Série", timesB8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY = 14.5
            posX = 67
            ' The emitter name follows the RECEBEMOS DE label on the same line.
            caneta.DrawString(emitente.Nome, times7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 18.5
            posX = 271
            caneta.DrawString(Destinatario.Nome, times7, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))

            posY -= 1
            ' With right alignment, a rectangle that starts at x -95 and is one page wide ends 95
            ' points short of the page's right edge, so the total is right-justified at that
            ' point.
            posX = -95
            caneta.Alignment = XParagraphAlignment.Right

            caneta.DrawString(Me.NFeTotalizador.ValorTotalNota, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY = 22
            posX = 528

            ' The formatter keeps its alignment between calls, so it is reset to Left here.
            ' Without this, every later string would be right-aligned.
            caneta.Alignment = XParagraphAlignment.Left
            ' The invoice number is zero-padded to nine digits; for example, 123 becomes
            ' 000000123.
            caneta.DrawString(Me.NFeIDE.NumeroNFe.PadLeft(9, "0"c), times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY = 31
            caneta.DrawString(Me.NFeIDE.SerieNFe, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY = 42
            posX = 14

            ' A dashed line at y 42 marks where the stub is cut off.
            caneta.DrawString("- - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - - -", times12, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))

            DesenheEmitente_NFe(emitente, Destinatario, numeroPagina)

            posY = 212
            posX = 14
            ' The recipient frame is 564×62 at (14,212), with rows of 22, 20 and 20 points split
            ' by lines at y 234 and 254. The divider at x 482 runs the full height, while the
            ' others span only their rows.
            esquadro.DrawRectangle(XPens.Black, New XRect(posX, posY, 564, 62))
            posX += 341
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 22)
            posX += 127
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 62)
            posY += 22
            posX -= 468
            esquadro.DrawLine(XPens.Black, posX, posY, posX + 564, posY)
            posY += 20
            esquadro.DrawLine(XPens.Black, posX, posY, posX + 564, posY)
            posY -= 20
            posX += 244
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 40)
            posX += 149
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 20)
            posY += 20
            posX -= 72
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 20)
            posX += 25
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 20)
            posX += 74
            esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 20)

            posY = 204
            posX = 17
            ' The caption sits above the frame at y 204. Row labels follow at 215, 236 and 256,
            ' and their values are printed 8 points lower.
            caneta.DrawString("DESTINATÁRIO / Destinatario", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 11
            caneta.DrawString("NOME / RAZÃO SOCIAL", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 342
            caneta.DrawString("CNPJ / CPF", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 125
            caneta.DrawString("DATA DA EMISSÃO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 21
            posX -= 467
            caneta.DrawString("ENDEREÇO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 244
            caneta.DrawString("BAIRRO / DISTRITO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 150
            caneta.DrawString("COMPLEMENTO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 73
            caneta.DrawString("DATA DA ENTRADA/SAÍDA", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 20
            posX -= 467
            caneta.DrawString("MUNICÍPIO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 244
            caneta.DrawString("FONE / FAX", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 77
            caneta.DrawString("UF", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 25
            caneta.DrawString("INSC. ESTADUAL", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 74
            caneta.DrawString("CEP", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 47
            caneta.DrawString("HORA DE ENTRADA/SAÍDA", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY = 223
            posX = 17
            caneta.DrawString(Destinatario.Nome, times9, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 342
            caneta.DrawString(Destinatario.CPF, times9, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 130
            caneta.DrawString(Me.NFeIDE.DataHoraEmissao, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 21
            posX = 17
            caneta.DrawString(Destinatario.Logradouro & ", " & Destinatario.Numero, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 261
            caneta.DrawString(Destinatario.Bairro, times9, XBrushes.Black,
                              New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 410
            caneta.DrawString(Destinatario.LogradouroComplemento, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 489
            ' DataHoraSaida is read by position: characters 0–3, 5–6 and 8–9 are printed as
            ' day/month/year, so a yyyy-MM-dd value is reordered. A non-empty value shorter than
            ' 10 characters makes Substring throw.
            If Me.NFeIDE.DataHoraSaida <> "" Then caneta.DrawString(Me.NFeIDE.DataHoraSaida.Substring(8, 2) & "/" & Me.NFeIDE.DataHoraSaida.Substring(5, 2) & "/" & Me.NFeIDE.DataHoraSaida.Substring(0, 4),
                                                                    times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 20
            posX = 17
            caneta.DrawString(Destinatario.Municipio, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 244
            caneta.DrawString(Destinatario.Telefone, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 77
            caneta.DrawString(Destinatario.UF, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 25
            caneta.DrawString(Destinatario.InscricaoEstadual, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 74
            caneta.DrawString(Destinatario.CEP, times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 52
            ' The exit time is characters 11–18, the HH:mm:ss part after the date and its
            ' separator. Any non-empty value therefore needs at least 19 characters.
            If Me.NFeIDE.DataHoraSaida <> "" Then caneta.DrawString(Me.NFeIDE.DataHoraSaida.Substring(11, 8), times9, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

            ' Duplicates are drawn only for a non-empty list. The tax block is always drawn and
            ' receives the list even when it is Nothing.
            If duplicatas IsNot Nothing Then
                If duplicatas.Count > 0 Then
                    DesenheDuplicata_NFe(duplicatas)
                End If
            End If
            DesenheImposto_NFe(duplicatas, 1)

            DesenheTransportador_NFe(transportador)
            DesenheProdutos_NFe(duplicatas, numeroPagina)
            DesenheDadosAdicionais_NFe()
            EscrevaTextoDataHora_NFe()

        Else
            ' Pages after the first repeat only the emitter header and the product area, with no
            ' stub or recipient block.
            DesenheEmitente_NFe(emitente, Destinatario, numeroPagina)
            DesenheProdutos_NFe(duplicatas, numeroPagina)
            EscrevaTextoDataHora_NFe()
        End If

    End Sub


End Class
