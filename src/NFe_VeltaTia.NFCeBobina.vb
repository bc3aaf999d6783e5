' Renders an NFCe consumer receipt as a roll-paper PDF from the class's shared NFe state: emitter,
' products, payments, totals, recipient and identification data. GeraNFCePDF2 first picks a
' layout: models C1 and C2 go to GeraNFCePDFCompacta, and more than 15 products go to GeraNFCePDF.
' In the remaining case it resolves the output path into Conector.Path_DocumentoPDF and measures
' the page height the item list needs. It then creates the real page and prints, top to bottom,
' the header, item table, payments, access key, QR code and optional recipient block. Each print
' is placed relative to the one before it, so the order of calls sets the layout.
Imports System.Xml
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports System.ServiceModel.Description
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net.Http
Imports System.Runtime.Serialization.Formatters.Binary
Imports SolviVo.PontoWeb_Conector
Imports SolviVo.cTabelas
Imports System.ServiceModel
Imports BarcodeLib.Barcode
Imports SolviVo.BraspagDAO
Imports System.Management

Partial Public Class NFe_VeltaTia
    Implements IDisposable

#Region "Classes NFe"
#End Region

    ''' <summary>
    ''' An empty model falls back to Fiscal.ini, section CupomFiscal, key Modelo, defaulting to C1.
    ''' </summary>
    Public Sub GeraNFCePDF2(Optional varModelo As String = "")

        If varModelo = "" Then
            varModelo = ConfigGet(App_Path() & "\Fiscal.ini", "CupomFiscal", "Modelo", "C1")
        End If

        ' Upper-casing lets "c1" or "c2" from the ini or the caller match the compact check below.
        varModelo = varModelo.ToUpper

        ' Compact models return here, before any path resolution or drawing below.
        If varModelo = "C1" Or varModelo = "C2" Then
            GeraNFCePDFCompacta(varModelo)
            Exit Sub
        End If

        'VAlidando tamanho nota para imprimir 1 ou 2 colunas
        If NFeProdutos.Count > 15 Then
            ' Long lists are handed to GeraNFCePDF with LogoEsquerdo and False, and nothing below
            ' runs.
            GeraNFCePDF(TipoCabechalhoNFCe.LogoEsquerdo, False)
            Exit Sub
        End If

        ' An already set path is kept. Otherwise the XML path is reused with a .pdf extension, so
        ' C:\x\nota.xml becomes C:\x\nota.pdf. With no XML path, a path is built under
        ' Conector\Arquivos\<CNPJ digits>\<yyyy-MM>\XML\NFCe; for example, number 123, series 1
        ' gives NFCe-123-1.pdf.
        If Conector.Path_DocumentoPDF = "" Then
            If Conector.Path_DocumentoXML <> "" Then
                Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Conector.Path_DocumentoXML, ".pdf")
            Else
                Conector.Path_DocumentoPDF = Conector.Path_Conector & "\Conector\Arquivos\" & Somente_Numero(NFeEmitente.CNPJ)
                Conector.Path_DocumentoPDF &= "\" & Format(Date.Now, "yyyy-MM") & "\XML\NFCe\NFCe-" & NFeIDE.NumeroNFe & "-" & NFeIDE.SerieNFe & ".pdf"
            End If
        End If

        MKDirSub(Conector.Path_DocumentoPDF)

        Dim pdf_Text As New cPDF.PDF_Text
        pdf_Text.FontName = "Arial"
        pdf_Text.FontSize = 8
        pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Regular
        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left

        ' The base height of 540 assumes the recipient block is printed. The 66 is removed under
        ' the exact negation of the condition that prints that block further down.
        Dim varAltura As Integer = 540
        If NFeDestinatario.CPF = "" Or NFeDestinatario.Nome = "" Then
            varAltura = varAltura - 66
        End If

        ' This cPDF serves only as a measuring surface for MeasureHeight and is replaced before
        ' anything is drawn.
        Dim pdf As New cPDF
        pdf.PDFNew(varAltura)

        Dim varProduto_Altura As Integer

        ' Each product adds its description height, wrapped at width 116, plus 21 for its second
        ' row and spacing. For example, with no recipient and three one-line descriptions
        ' measuring 10 each: 474 + 3×31 + 10 = 577.
        For I As Integer = 0 To NFeProdutos.Count - 1
            varProduto_Altura = pdf.MeasureHeight(NFeProdutos(I).Descricao,
                                New PdfSharp.Drawing.XFont(pdf_Text.FontName, pdf_Text.FontSize, pdf_Text.FontStyle), 116)
            varAltura += varProduto_Altura + 21
        Next

        varAltura = varAltura + 10

        ' The real page is created only now, because its height depends on the measurement loop.
        pdf = New cPDF
        pdf._TipoPapel = cPDF.TipoPapel.Bobina
        pdf._ModoDesign = _ModoDesignNFe
        pdf.PDFNew(varAltura)


        If NFeEmitente.NomeFantasia <> "" Then
            pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Bold
            pdf_Text.FontSize = 11

            Dim varLarguraText As Long = 999

            ' The loop decrements before measuring, so the first size tried is 10. It stops at the
            ' first size whose width fits in 206, or at 5 even if the text still overflows. For
            ' example, widths of 230, 207 and 184 at sizes 10, 9 and 8 give size 8.
            While 1 = 1
                pdf_Text.FontSize -= 1
                If pdf_Text.FontSize <= 5 Then Exit While
                varLarguraText = pdf.PDFCalc_Width(NFeEmitente.NomeFantasia, pdf_Text)
                If varLarguraText <= 206 Then Exit While
            End While
            pdf.Imprime_Texto(NFeEmitente.NomeFantasia, pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 2, 0, 206)


            ' Regular 8 is restored for the rest of the document, which the item heights measured
            ' earlier also assume.
            pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Regular
            pdf_Text.FontSize = 8
            pdf.Imprime_Texto(NFeEmitente.Nome, pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 2, 0, 206)
        Else
            ' With no trade name, the legal name becomes the shrink-to-fit title and is not
            ' printed a second time.
            pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Bold
            pdf_Text.FontSize = 11
            Dim varLarguraText As Long = 999
            While 1 = 1
                pdf_Text.FontSize -= 1
                If pdf_Text.FontSize <= 5 Then Exit While
                varLarguraText = pdf.PDFCalc_Width(NFeEmitente.Nome, pdf_Text)
                If varLarguraText <= 206 Then Exit While
            End While
            pdf.Imprime_Texto(NFeEmitente.Nome, pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 2, 0, 206)
            pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Regular
            pdf_Text.FontSize = 8
        End If

        pdf.Imprime_Texto(NFeEmitente.End_Rua & ", " & NFeEmitente.End_Numero & " " & NFeEmitente.End_Bairro, pdf_Text, cPDF.RecPosition.RelativoTop, 4, 0, 0, 206)
        pdf.Imprime_Texto(NFeEmitente.Municipio & " - " & NFeEmitente.UF & " - " & NFeEmitente.CEP, pdf_Text, cPDF.RecPosition.RelativoTop, 3, 0, 0, 206)

        If NFeEmitente.Telefone <> "" Then pdf.Imprime_Texto("Tel.: " & NFeEmitente.Telefone, pdf_Text, cPDF.RecPosition.RelativoTop, 3, 0, 0, 206)
        pdf.Imprime_Texto("CNPJ: " & NFeEmitente.CNPJ, pdf_Text, cPDF.RecPosition.ProximaLinha, 4, 2, 0, 0)
        pdf.Imprime_Texto("Insc. Est.: " & NFeEmitente.InscricaoEstadual, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 10, 0, 0)
        pdf.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 8, 5, 0, 210, PdfSharp.Drawing.XColors.Black)


        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Center
        pdf.Imprime_Texto("DANFE NFCe Documento Auxiliar da Nota Fiscal de Consumidor Eletrônica - Via Consumidor", pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 2, 20, 206)
        pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Bold
        pdf.Imprime_Texto("Não permite aproveitamento de crédito de ICMS", pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 2, 0, 206)
        pdf.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 8, 5, 0, 210, PdfSharp.Drawing.XColors.Black)

        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
        ' The column captions come in two rows, matching the two rows each item prints below: Seq,
        ' Código and Produto first, then Qtd through Subtotal.
        pdf.Imprime_Texto("Seq.", pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 5, 0, 0)
        pdf.Imprime_Texto("Código", pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 20, 0, 0)
        pdf.Imprime_Texto("Produto", pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 20, 0, 0)
        pdf.Imprime_Texto("Qtd", pdf_Text, cPDF.RecPosition.ProximaLinha, 3, 25, 0, 0)
        pdf.Imprime_Texto("UN", pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 10, 0, 0)
        pdf.Imprime_Texto("Vlr. Unit.", pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 30, 0, 0)
        pdf.Imprime_Texto("Desc.", pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 10, 0, 0)
        pdf.Imprime_Texto("Subtotal", pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 10, 0, 0)

        Dim varProduto As NFeProduto
        For I As Integer = 0 To NFeProdutos.Count - 1
            varProduto = NFeProdutos(I)

            pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Regular
            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Center
            ' The sequence is 1-based and centered in an 18-wide cell.
            pdf.Imprime_Texto(I + 1, pdf_Text, cPDF.RecPosition.ProximaLinha, 8, 5, 0, 18)

            pdf.Imprime_Texto(varProduto.CodigoProduto, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 20, 0, 29)


            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
            ' The description's measured height is passed in so a wrapped description gets the
            ' same height that was added to the page estimate.
            pdf.Imprime_Texto(varProduto.Descricao, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 20,
                              pdf.MeasureHeight(varProduto.Descricao,
                                New PdfSharp.Drawing.XFont(pdf_Text.FontName, pdf_Text.FontSize, pdf_Text.FontStyle), 116), 116)

            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Center
            ' The second item row starts on a new line below the description, however many lines
            ' the description took.
            pdf.Imprime_Texto(varProduto.Quantidade, pdf_Text, cPDF.RecPosition.ProximaLinha, 1, 25, 0, 15)
            pdf.Imprime_Texto(varProduto.Unidade, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 10, 0, 14)

            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right
            pdf.Imprime_Texto(varProduto.ValorUnitario, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 30, 0, 32)
            pdf.Imprime_Texto(varProduto.Desconto, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 10, 0, 22)
            pdf.Imprime_Texto(varProduto.ValorTotal, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 10, 0, 35)

        Next


        pdf.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 10, 5, 0, 210, PdfSharp.Drawing.XColors.Black)
        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
        pdf.Imprime_Texto("Valor total das mercadorias: ", pdf_Text, cPDF.RecPosition.ProximaLinha, 10, 10, 0, 0)

        pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Bold
        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right
        ' The total is printed as stored, while payment and change values below go through Moeda.
        pdf.Imprime_Texto(NFeTotalizador.ValorTotalNota, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 5, 0, 85)

        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
        pdf.Imprime_Texto("Forma de Pagamento", pdf_Text, cPDF.RecPosition.ProximaLinha, 15, 10, 0, 98)
        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right
        pdf.Imprime_Texto("Valor Pago", pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 2, 0, 94)

        Dim varNFePagto As NFePagamento


        For I2 As Integer = 0 To NFePagamentos.Count - 1
            pdf_Text.FontStyle = PdfSharp.Drawing.XFontStyleEx.Regular
            varNFePagto = NFePagamentos(I2)
            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left

            ' The card-type suffixes are removed, so "Cartão de Débito" prints as "Cartão".
            pdf.Imprime_Texto(varNFePagto.DescricaoPagamento.Replace(" de Débito", "").Replace(" de Crédito", ""),
                              pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 10, 0, 98)

            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right
            pdf.Imprime_Texto(Moeda(varNFePagto.Valor), pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 2, 0, 94)
        Next

        ' A change value that is non-numeric, zero or negative prints no Troco line. Multiplying
        ' by 1 makes the comparison numeric.
        If IsNumeric(NFeTotalizador.ValorTroco) Then
            If NFeTotalizador.ValorTroco * 1 > 0 Then
                pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
                pdf.Imprime_Texto("Troco", pdf_Text, cPDF.RecPosition.ProximaLinha, 5, 10, 0, 98)
                pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right
                pdf.Imprime_Texto(Moeda(NFeTotalizador.ValorTroco), pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 2, 0, 94)
            End If
        End If


        pdf.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 10, 5, 0, 210, PdfSharp.Drawing.XColors.Black)
        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Center
        ' Number and series are joined with a dot, for example 123.1, followed by the emission
        ' date-time as stored.
        pdf.Imprime_Texto("NFC-e: " & NFeIDE.NumeroNFe & "." & NFeIDE.SerieNFe & "   Emissão: " & NFeIDE.DataHoraEmissao, pdf_Text, cPDF.RecPosition.ProximaLinha, 10, 10, 0, 200)
        pdf.Imprime_Texto("Consulte pela chave de acesso em https://www.sefaz.rs.gov.br/nfce-com.aspx", pdf_Text, cPDF.RecPosition.ProximaLinha, 10, 20, 20, 180)
        pdf.Imprime_Texto("Chave de Acesso " & NFeIDE.ChaveDocumento, pdf_Text, cPDF.RecPosition.ProximaLinha, 10, 2, 20, 206)


        ' The QR image is written beside the PDF with the same name. For example,
        ' ...\NFCe-123-1.pdf becomes ...\NFCe-123-1.png. The file is not removed after use.
        Dim varPathFotoQRCode As String = System.IO.Path.ChangeExtension(Conector.Path_DocumentoPDF, ".png")

        'GERAR QRCODE DA URL
        Dim Qrcode = New MessagingToolkit.QRCode.Codec.QRCodeEncoder()
        ' The QR code encodes NFeIDE.QRCode as given. The bitmap is saved to disk because
        ' Imprime_Imagem takes a file path, not an image.
        Dim varImagePng As Bitmap = Qrcode.Encode(NFeIDE.QRCode)

        cFile.SalvaImagem(varImagePng, varPathFotoQRCode)

        ' The QR image is drawn at 70 by 70.
        pdf.Imprime_Imagem(cPDF.RecPosition.ProximaLinha, 10, 76, 70, 70, varPathFotoQRCode)

        pdf.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 15, 5, 0, 210, PdfSharp.Drawing.XColors.Black)

        pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left


        ' This block prints only when both CPF and name are present, which is the case the 540
        ' base height was sized for.
        If NFeDestinatario.CPF <> "" And NFeDestinatario.Nome <> "" Then
            pdf.Imprime_Texto("Consumidor: " & NFeDestinatario._Codigo, pdf_Text, cPDF.RecPosition.ProximaLinha, 10, 4, 0, 80)
            pdf.Imprime_Texto("CPF/CNPJ: " & NFeDestinatario.CPF, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 2, 0, 0)
            pdf.Imprime_Texto("Nome: " & NFeDestinatario.Nome, pdf_Text, cPDF.RecPosition.ProximaLinha, 8, 4, 0, 195)
            pdf.Imprime_Texto("End.: " & NFeDestinatario.Logradouro & ", " & NFeDestinatario.Numero, pdf_Text, cPDF.RecPosition.ProximaLinha, 8, 4, 0, 195)

            pdf.Imprime_Texto("Bairro: " & NFeDestinatario.Bairro, pdf_Text, cPDF.RecPosition.ProximaLinha, 8, 4, 0, 120)
            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right

            ' Municipality is right-aligned on the same line as the district, and alignment is
            ' reset to left afterwards for the complementary text.
            pdf.Imprime_Texto("Mun.: " & NFeDestinatario.Municipio, pdf_Text, cPDF.RecPosition.RelativoLeft, 0, 5, 0, 70)
            pdf_Text.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
        End If

        ' The complementary information is printed last, just above the closing silver bar.
        pdf.Imprime_Texto(NFeIDE.InformacoesComplementares, pdf_Text, cPDF.RecPosition.ProximaLinha, 12, 4, 30, 200)

        pdf.Imprime_Retangulo(cPDF.RecPosition.ProximaLinha, 10, 5, 0, 210, PdfSharp.Drawing.XColors.Silver)

        ' The folder is ensured again right before saving the finished page to the resolved path.
        MKDirSub(Conector.Path_DocumentoPDF)
        pdf.PDFSave(Conector.Path_DocumentoPDF)

    End Sub

End Class
