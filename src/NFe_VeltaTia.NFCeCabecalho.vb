' Builds the printable NFC-e consumer receipt as a PDF with PdfSharp. GeraNFCePDF works out the
' output path and starts a fresh PdfDocument. It then calls one header builder, the body and the
' footer, adds the complementary block when there is extra consumer or seller data, and saves.
' Each of the three header variants opens a narrow page through CrieNovaPaginaNFCe, then draws the
' issuer's identification, the fixed DANFE title lines and the two rows of item column headings.
' All drawing goes through class-level state shared with the rest of the partial class:
' vPDFDocNFCe, the current pagina, the esquadro graphics and caneta text formatter bound to it,
' and the shared formatString, fonts and pens. Layout is purely positional: each box is a new
' XRect whose Y is computed from the previous box, so moving one row shifts everything below it.
Imports SolviVo.Imp_ECF
Imports SolviVo.RegrasMobile
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml
Imports System.IO
Imports Newtonsoft.Json
Imports System.Data.DataTableExtensions

Partial Public Class NFe_VeltaTia
    Implements System.IDisposable

#Region "Variaveis"

#End Region

#Region "Métodos públicos"
    ''' <summary>
    ''' Entry point for rendering. The PDF path is resolved and stored on Conector, any old file at
    ''' that path is deleted, the pieces are drawn in a fixed order and the document is saved.
    ''' varModeloCab picks which header variant opens the page.
    ''' </summary>
    Public Sub GeraNFCePDF(Optional varModeloCab As TipoCabechalhoNFCe = TipoCabechalhoNFCe.LogoEsquerdo, Optional varContigencia As Boolean = False)
        ' The path is only derived when Conector.Path_DocumentoPDF is empty. The derived value is
        ' written back to Conector, so a later call on the same Conector reuses it and overwrites
        ' that file unless the caller clears it first.
        If Conector.Path_DocumentoPDF = "" Then
            If Conector.Path_DocumentoXML = "" Then
                ' With no XML path to follow, the PDF goes under Path_Conector\Conector\Arquivos\,
                ' then the CNPJ passed through cFormat.Somente_Numero, then the current yyyy-MM
                ' folder and XML\NFCe. For note number 123, series 1, the file name becomes
                ' NFCe-123-1.pdf.
                Conector.Path_DocumentoPDF = Conector.Path_Conector & "\Conector\Arquivos\" & cFormat.Somente_Numero(NFeEmitente.CNPJ, "")
                Conector.Path_DocumentoPDF += "\" & Format(Date.Now, "yyyy-MM") & "\XML\NFCe\NFCe-" & NFeIDE.NumeroNFe & "-" & NFeIDE.SerieNFe & ".pdf"
            Else
                Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Conector.Path_DocumentoXML, ".pdf")
            End If
        End If
        cFile.MKDirSub(Conector.Path_DocumentoPDF, False)
        ' Page counter shared with the rest of the class, reset so each generated document starts
        ' counting from zero.
        numeroTotalPaginas = 0
        ' A new, empty document on every call; pages are added to it through CrieNovaPaginaNFCe,
        ' called from the header builder.
        vPDFDocNFCe = New PdfSharp.Pdf.PdfDocument
        Dim vNomeArq As String = Conector.Path_DocumentoPDF
        ' Removes a previous PDF at the same path; any error here, such as the file not existing
        ' yet, is ignored and generation continues.
        Try
            Kill(vNomeArq)
        Catch ex As Exception

        End Try
        ' The header must run first, because in this file it is what creates the page and binds
        ' esquadro and caneta to it. A varModeloCab matching none of these three values skips the
        ' header, so no page is created here before CrieCorpoNFCe runs.
        If varModeloCab = TipoCabechalhoNFCe.LogoEsquerdo Then
            CrieCabecalhoNFCe01()
        ElseIf varModeloCab = TipoCabechalhoNFCe.LogoCenter Then
            CrieCabecalhoNFCe02()
        ElseIf varModeloCab = TipoCabechalhoNFCe.SemLogo Then
            CrieCabecalhoNFCe03()
        End If
        ' Body and footer are drawn after the header, in this order.
        CrieCorpoNFCe()
        CrieRodapeNFCe()
        ' The complementary block is drawn only when at least one of the consumer, credit,
        ' operator, seller or extra-information fields is non-empty; with all of them empty the
        ' receipt ends at the footer.
        If NFeDestinatario.CPF <> "" Or NFeDestinatario.Nome <> "" Or NFeDestinatario._CreditoUtilizado <> "" Or NFeDestinatario._CreditoDisponivel <> "" Or
                NFeIDE._OperadorNome <> "" Or NFeIDE._VendedorNome <> "" Or NFeIDE.InformacoesComplementares <> "" Then
            CrieDadosComplementaresNFCe(-1)
        End If
        cFile.MKDirSub(vNomeArq, False)
        ' Writes the whole document to vNomeArq, the value Conector.Path_DocumentoPDF had after
        ' the path resolution above.
        vPDFDocNFCe.Save(vNomeArq)
    End Sub
#End Region

#Region "Métodos privados"
    ''' <summary>
    ''' Starts a new page on vPDFDocNFCe and rebinds the shared esquadro and caneta to it, so every
    ''' draw after this call lands on this page. The width is fixed at 222 points, about 78 mm in
    ''' PDF units, and the caller passes the height its layout needs.
    ''' </summary>
    Private Sub CrieNovaPaginaNFCe(varHeight As Integer)
        vPDFDocNFCe.Info.Title = "NFC-e"
        pagina = vPDFDocNFCe.AddPage
        pagina.Width = 222
        pagina.Height = varHeight
        esquadro = PdfSharp.Drawing.XGraphics.FromPdfPage(pagina)
        ' caneta wraps text inside its box, but PdfSharp's XTextFormatter only lays out top-left
        ' aligned text. That is why centred and right-aligned strings in the headers go through
        ' esquadro.DrawString instead.
        caneta = New PdfSharp.Drawing.Layout.XTextFormatter(esquadro)

    End Sub

    ''' <summary>
    ''' Header with the logo at the left and the issuer details in a column beside it, all offset by
    ''' MargemEsquerda.
    ''' </summary>
    Private Sub CrieCabecalhoNFCe01()
        ' The page height fits this header alone. Without e-mail the last heading row sits at Y
        ' 141 and ends at 151, inside 152. The e-mail row pushes every later row down by 10, hence
        ' 162.
        If NFeEmitente.E_mail = "" Then CrieNovaPaginaNFCe(152) Else If NFeEmitente.E_mail <> "" Then CrieNovaPaginaNFCe(162)
        Dim texto As String = ""
        Dim vRect As PdfSharp.Drawing.XRect = New PdfSharp.Drawing.XRect(1, 1, 1, 1)
        ' Logo box is 50 by 50 at Y 13, and DrawImage scales the picture into it. A missing logo
        ' file just leaves the space empty; the image is disposed right after drawing.
        vRect = New PdfSharp.Drawing.XRect(1 + MargemEsquerda, vRect.Y + 12, 50, 50)
        If System.IO.File.Exists(PathLogoCliente) Then
            Dim imagem As PdfSharp.Drawing.XImage
            imagem = PdfSharp.Drawing.XImage.FromFile(PathLogoCliente)
            esquadro.DrawImage(imagem, vRect)
            imagem.Dispose()
        End If

        ' The text column starts 55 points right of the logo box, and its Y is offset from the
        ' logo's, so name, address, city and phone fall at Y 25, 35, 44 and 53.
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 55, vRect.Y + 12, 148, 10)
        'Nome
        texto = NFeEmitente.Nome
        caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        'Endereço
        vRect = New PdfSharp.Drawing.XRect(vRect.X, vRect.Y + 10, 148, 9)
        texto = NFeEmitente.End_Rua & ", " & NFeEmitente.End_Bairro & ", " & NFeEmitente.End_Numero
        caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        'Cidade - Estado
        vRect = New PdfSharp.Drawing.XRect(vRect.X, vRect.Y + 9, 148, 9)
        texto = NFeEmitente.Municipio & "  -  " & NFeEmitente.UF & "  -  " & FormataCEP(NFeEmitente.CEP)
        caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        'TELEFONE
        vRect = New PdfSharp.Drawing.XRect(vRect.X, vRect.Y + 9, 148, 10)
        texto = "Tel. : " & cFormat.Format_Telefone(NFeEmitente.Telefone)
        caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        ' The optional e-mail row runs across the full width below the logo, at Y 67.
        If NFeEmitente.E_mail <> "" Then
            vRect = New PdfSharp.Drawing.XRect(1 + MargemEsquerda, vRect.Y + 14, 208, 10)
            texto = "E-mail : " & NFeEmitente.E_mail
            caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
            If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
            ' Stepping back 4 makes the net advance of the e-mail row 10 (14 minus 4), matching
            ' the 10 points added to the page height. The X set here does not matter because the
            ' next box sets its own.
            vRect = New PdfSharp.Drawing.XRect(14, vRect.Y - 4, 208, 10)
        End If
        ' CNPJ shares one row with the state registration, at Y 67 without e-mail or 77 with it.
        vRect = New PdfSharp.Drawing.XRect(1 + MargemEsquerda, vRect.Y + 14, 100, 10)

        texto = "CNPJ : " & cFormat.Format_CPFCNPJ(NFeEmitente.CNPJ, False)
        caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        'Insc. Estadual
        formatString.Alignment = PdfSharp.Drawing.XStringAlignment.Far
        ' formatString is a shared field, set to Far just above. The registration therefore ends
        ' flush at 200 + MargemEsquerda, the right edge of this box, and the alignment stays in
        ' effect until it is changed.
        vRect = New PdfSharp.Drawing.XRect(100 + MargemEsquerda, vRect.Y, 100, 10)
        texto = "Insc.Est.: " & FormataInscEstadual(NFeEmitente.InscricaoEstadual)
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        ' Separator 16 points below the top of the CNPJ row, running to X 212, just inside the
        ' 222-point page width.
        esquadro.DrawLine(varPenLine, 1 + MargemEsquerda, vRect.Y + 16, 212, vRect.Y + 16)
        ' Center remains set on formatString after this method returns, so later code that uses
        ' formatString inherits it unless it sets its own alignment.
        formatString.Alignment = PdfSharp.Drawing.XStringAlignment.Center
        vRect = New PdfSharp.Drawing.XRect(7 + MargemEsquerda, vRect.Y + 22, 208, 10)
        texto = "DANFE NFC-e Documento Auxiliar da Nota Fiscal"
        esquadro.DrawString(texto, fonteNormalP, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(7 + MargemEsquerda, vRect.Y + 10, 208, 10)
        texto = "de Consumidor Eletrônica - Via Consumidor"
        esquadro.DrawString(texto, fonteNormalP, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(7 + MargemEsquerda, vRect.Y + 10, 208, 10)
        texto = "Não permite aproveitamento de crédito de ICMS"
        esquadro.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        esquadro.DrawLine(varPenLine, 1 + MargemEsquerda, vRect.Y + 15, 212, vRect.Y + 15)
        ' First heading row: Seq, Código and Produto side by side in boxes 35, 40 and 121 wide,
        ' starting at 1 + MargemEsquerda, 22 below the second separator.
        vRect = New PdfSharp.Drawing.XRect(1 + MargemEsquerda, vRect.Y + 22, 35, 10)
        texto = "Seq."
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 35, vRect.Y, 40, 10)
        texto = "Código"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 40, vRect.Y, 121, 10)
        texto = "Produto"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        ' The second heading row sits 10 points below the first and starts further right, at 20 +
        ' MargemEsquerda.
        vRect = New PdfSharp.Drawing.XRect(20 + MargemEsquerda, vRect.Y + 10, 24, 10)
        texto = "Qtd"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 24, vRect.Y, 26, 10)
        texto = "UN"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        ' Vlr.Unit. and Desc. share one 120-wide box, with the spaces in the label separating
        ' them. The Subtotal box, 75 points further right and 36 wide, falls inside its span.
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 46, vRect.Y, 120, 10)
        texto = "Vlr.Unit.    Desc."
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 75, vRect.Y, 36, 10)
        texto = "Subtotal"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

    End Sub
    ''' <summary>
    ''' Header variant with the logo centred in a full-width band above the issuer details, which
    ''' are all centred. Positions use fixed X values rather than MargemEsquerda.
    ''' </summary>
    Private Sub CrieCabecalhoNFCe02()
        ' The logo band adds height, so the page is 187 points, or 197 with the e-mail row, which
        ' again adds a net 10.
        If NFeEmitente.E_mail = "" Then CrieNovaPaginaNFCe(187) Else If NFeEmitente.E_mail <> "" Then CrieNovaPaginaNFCe(197)
        Dim texto As String = ""
        Dim vRect As PdfSharp.Drawing.XRect = New PdfSharp.Drawing.XRect(1, 1, 1, 1)

        ' Logo box is 208 by 50 at X 10, Y 6. DrawImage stretches the image to fill it, so a logo
        ' with another aspect ratio is drawn distorted.
        vRect = New PdfSharp.Drawing.XRect(10, vRect.Y + 5, 208, 50)
        If System.IO.File.Exists(PathLogoCliente) Then
            Dim imagem As PdfSharp.Drawing.XImage
            imagem = PdfSharp.Drawing.XImage.FromFile(PathLogoCliente)
            esquadro.DrawImage(imagem, vRect)
            imagem.Dispose()
        End If

        ' Name starts 56 below the logo's top, at Y 62, leaving a 6-point gap under the 50-point
        ' logo band.
        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 56, 208, 10)
        texto = NFeEmitente.Nome
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 10, 208, 9)
        texto = NFeEmitente.End_Rua & ", " & NFeEmitente.End_Bairro & ", " & NFeEmitente.End_Numero
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(vRect.X, vRect.Y + 9, 208, 9)
        texto = NFeEmitente.Municipio & "  -  " & NFeEmitente.UF & "  -  " & FormataCEP(NFeEmitente.CEP)
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(vRect.X, vRect.Y + 9, 208, 10)
        ' The phone is printed without the "Tel. :" label used by the left-logo header.
        texto = cFormat.Format_Telefone(NFeEmitente.Telefone)
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        If NFeEmitente.E_mail <> "" Then
            vRect = New PdfSharp.Drawing.XRect(14, vRect.Y + 14, 208, 10)
            texto = "E-mail : " & NFeEmitente.E_mail
            caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
            If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
            ' Same 4-point step back as in the other variants, giving the e-mail row a net
            ' 10-point advance.
            vRect = New PdfSharp.Drawing.XRect(14, vRect.Y - 4, 208, 10)
        End If

        vRect = New PdfSharp.Drawing.XRect(14, vRect.Y + 14, 100, 10)
        texto = "CNPJ : " & cFormat.Format_CPFCNPJ(NFeEmitente.CNPJ, False)
        caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        formatString.Alignment = PdfSharp.Drawing.XStringAlignment.Far
        ' The registration box spans X 115 to 210 and is right aligned. Here the raw
        ' InscricaoEstadual is printed, not the output of FormataInscEstadual.
        vRect = New PdfSharp.Drawing.XRect(115, vRect.Y, 95, 10)
        texto = "Insc. Est. : " & NFeEmitente.InscricaoEstadual
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        ' From here the title lines and column headings repeat the left-logo layout, with fixed X
        ' positions instead of MargemEsquerda.
        esquadro.DrawLine(varPenLine, 11, vRect.Y + 16, 212, vRect.Y + 16)

        formatString.Alignment = PdfSharp.Drawing.XStringAlignment.Center
        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 22, 208, 10)
        texto = "DANFE NFC-e Documento Auxiliar da Nota Fiscal"
        esquadro.DrawString(texto, fonteNormalP, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 10, 208, 10)
        texto = "de Consumidor Eletrônica - Via Consumidor"
        esquadro.DrawString(texto, fonteNormalP, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 10, 208, 10)
        texto = "Não permite aproveitamento de crédito de ICMS"
        esquadro.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        esquadro.DrawLine(varPenLine, 11, vRect.Y + 15, 212, vRect.Y + 15)
        vRect = New PdfSharp.Drawing.XRect(14, vRect.Y + 22, 35, 10)
        texto = "Seq."
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 35, vRect.Y, 40, 10)
        texto = "Código"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        ' The Produto box is 131 wide here, against 121 in the left-logo variant.
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 40, vRect.Y, 131, 10)
        texto = "Produto"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(34, vRect.Y + 10, 24, 10)
        texto = "Qtd"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 24, vRect.Y, 26, 10)
        texto = "UN"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 46, vRect.Y, 120, 10)
        texto = "Vlr.Unit.    Desc."
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 75, vRect.Y, 36, 10)
        texto = "Subtotal"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

    End Sub
    ''' <summary>
    ''' Header variant without a logo. The trade name in fonteTitulo heads the block, followed by
    ''' the same centred issuer details and headings as the centred-logo variant.
    ''' </summary>
    Private Sub CrieCabecalhoNFCe03()
        ' Same page heights as the left-logo layout: 152, or 162 when the e-mail row is present.
        If NFeEmitente.E_mail = "" Then CrieNovaPaginaNFCe(152) Else If NFeEmitente.E_mail <> "" Then CrieNovaPaginaNFCe(162)
        Dim texto As String = ""
        Dim vRect As PdfSharp.Drawing.XRect = New PdfSharp.Drawing.XRect(1, 1, 1, 1)
        ' The trade name box sits at Y 13. The company name follows a 14-point step below, at Y
        ' 27, instead of the 10-point step used between the smaller rows.
        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 12, 208, 10)
        'Nome Fantasia
        texto = NFeEmitente.NomeFantasia
        esquadro.DrawString(texto, fonteTitulo, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 14, 208, 10)
        'Nome
        texto = NFeEmitente.Nome
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        'Endereço
        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 10, 208, 9)
        texto = NFeEmitente.End_Rua & ", " & NFeEmitente.End_Bairro & ", " & NFeEmitente.End_Numero
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        'Cidade - Estado
        vRect = New PdfSharp.Drawing.XRect(vRect.X, vRect.Y + 9, 208, 9)
        texto = NFeEmitente.Municipio & "  -  " & NFeEmitente.UF & "  -  " & FormataCEP(NFeEmitente.CEP)
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        'TELEFONE
        vRect = New PdfSharp.Drawing.XRect(vRect.X, vRect.Y + 9, 208, 10)
        texto = cFormat.Format_Telefone(NFeEmitente.Telefone)
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.Center)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        ' The e-mail row is at Y 69 when present, followed by the usual 4-point step back.
        If NFeEmitente.E_mail <> "" Then
            vRect = New PdfSharp.Drawing.XRect(14, vRect.Y + 14, 208, 10)
            texto = "E-mail : " & NFeEmitente.E_mail
            caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
            If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
            vRect = New PdfSharp.Drawing.XRect(14, vRect.Y - 4, 208, 10)
        End If

        vRect = New PdfSharp.Drawing.XRect(14, vRect.Y + 14, 100, 10)
        texto = "CNPJ : " & cFormat.Format_CPFCNPJ(NFeEmitente.CNPJ, False)
        caneta.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        formatString.Alignment = PdfSharp.Drawing.XStringAlignment.Far
        ' As in the centred-logo variant, the registration is right aligned in X 115 to 210 and
        ' printed without FormataInscEstadual.
        vRect = New PdfSharp.Drawing.XRect(115, vRect.Y, 95, 10)
        texto = "Insc. Est. : " & NFeEmitente.InscricaoEstadual
        esquadro.DrawString(texto, fonteNormal, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        esquadro.DrawLine(varPenLine, 11, vRect.Y + 16, 212, vRect.Y + 16)

        formatString.Alignment = PdfSharp.Drawing.XStringAlignment.Center
        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 22, 208, 10)
        texto = "DANFE NFC-e Documento Auxiliar da Nota Fiscal"
        esquadro.DrawString(texto, fonteNormalP, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 10, 208, 10)
        texto = "de Consumidor Eletrônica - Via Consumidor"
        esquadro.DrawString(texto, fonteNormalP, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(7, vRect.Y + 10, 208, 10)
        texto = "Não permite aproveitamento de crédito de ICMS"
        esquadro.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, formatString)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        ' The column headings start 22 below this separator, at Y 133 without e-mail, and use the
        ' same widths as the centred-logo variant.
        esquadro.DrawLine(varPenLine, 11, vRect.Y + 15, 212, vRect.Y + 15)
        vRect = New PdfSharp.Drawing.XRect(14, vRect.Y + 22, 35, 10)
        texto = "Seq."
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 35, vRect.Y, 40, 10)
        texto = "Código"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 40, vRect.Y, 131, 10)
        texto = "Produto"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

        vRect = New PdfSharp.Drawing.XRect(34, vRect.Y + 10, 24, 10)
        texto = "Qtd"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 24, vRect.Y, 26, 10)
        texto = "UN"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 46, vRect.Y, 120, 10)
        texto = "Vlr.Unit.    Desc."
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)
        vRect = New PdfSharp.Drawing.XRect(vRect.X + 75, vRect.Y, 36, 10)
        texto = "Subtotal"
        caneta.DrawString(texto, fonteNormalB, PdfSharp.Drawing.XBrushes.Black, vRect, PdfSharp.Drawing.XStringFormats.TopLeft)
        If _ModoDesignNFe Then esquadro.DrawRectangle(varPen, vRect)

    End Sub

#End Region

End Class
