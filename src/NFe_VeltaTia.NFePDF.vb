' Fills a PDF model with the data of one NF-e invoice and saves the result. A first pass measures
' how many text lines each product needs and derives the page count from it. The model is then
' padded with cloned pages or trimmed to that count, saved as a temporary copy and reloaded.
' Drawing restarts at Label01 for every page. The header and barcode are written each time, while
' the recipient, duplicates, totals, transport, volumes and additional information appear only on
' page 1. Products continue from the index kept in varMedidaY until the page limit forces a jump
' back. Finally the output path is resolved, the PDF saved and the image at PathImagemBarras
' deleted.
Imports HtmlAgilityPack
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Xml
Imports System.Drawing.Printing
Imports System.Drawing
Imports BarcodeLib.Barcode.Linear
Imports System.Math
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout

Partial Public Class NFe_VeltaTia
    Implements IDisposable

#Region "GERA DOCUMENTO"

    ''' <summary>
    ''' varModPDF is the path of the PDF model. Everything is placed by absolute coordinates, so it
    ''' must match the layout of that model.
    ''' </summary>
    Public Sub GeraNFePDF2(varModPDF As String)
        ' Runs before any drawing so that the image at PathImagemBarras can already exist when
        ' each page header checks File.Exists.
        GereCodigoBarras_NFe(NFeIDE.ChaveDocumento)

        Dim varPag As Integer = 1
        Dim varNumPag As Integer = 1
        Dim varQTDItem As Integer = 0

        ' Page capacity counted in text lines, not in products. A product whose description wraps
        ' to three lines uses three of the 23 lines on page 1 or of the 43 lines on later pages.
        Dim varQTDItemMaxPaginaNormal As Integer = 23
        Dim varQTDItemMaxPaginaComplemento As Integer = 43

        Dim varMedidaY As Integer = 0
        Dim varFontPadrao As Integer = NFeConfig.NFe_TamanhoFontePadrao

        ' Measures every product's line usage in both passes. Keeping one font for measuring and
        ' for row advance keeps the page count in step with where rows are actually drawn.
        Dim varXFont_Produtos As New XFont("", NFeConfig.NFe_TamanhoFontePadrao)

        Dim MeuPDF As New Veltatia_PDF
        MeuPDF.PDFLoad(varModPDF)
        MeuPDF.DocTitulo = "www.docs-nfe.example"

        Dim varQTD_ItensTotal As Integer = 0
        For i = 0 To NFeProdutos.Count - 1
            Dim varQTD_PorItem As Integer = 0

            If NFeConfig.NFe_ProdQuebraLinha Then
                ' With line breaking on, the description is measured in a 140-wide box. The height
                ' divided by the font height gives its line count, rounded to the nearest whole
                ' number when stored in the Integer. For example, a measured height of 27 with a
                ' font height of 9 counts as 3 lines.
                Dim varMedidaPorItem As Double = MeuPDF.PDFTextHeight(NFeProdutos(i).Descricao, varXFont_Produtos, 140)
                varQTD_PorItem += varMedidaPorItem / varXFont_Produtos.Height
            Else
                varQTD_PorItem += 1
            End If

            ' The complement is measured at width 135, matching the narrower, indented box it is
            ' later drawn in, and its lines are added to the same product's count.
            If NFeProdutos(i).ComplementoProduto <> "" Then
                Dim varMedidaPorItem As Double = MeuPDF.PDFTextHeight(NFeProdutos(i).ComplementoProduto, varXFont_Produtos, 135)
                varQTD_PorItem += varMedidaPorItem / varXFont_Produtos.Height
            End If

            varQTD_ItensTotal += varQTD_PorItem

            ' The first page holds varQTDItemMaxPaginaNormal lines and each further page holds
            ' varQTDItemMaxPaginaComplemento. As in the drawing loop, a page ends once its limit is
            ' reached after a whole product, and no page is started after the last product.
            If varQTD_ItensTotal >= If(varNumPag = 1, varQTDItemMaxPaginaNormal, varQTDItemMaxPaginaComplemento) And i <> NFeProdutos.Count - 1 Then
                varNumPag += 1
                varQTD_ItensTotal = 0
            End If
        Next

        ' Cloning page index 1 varNumPag - 2 times brings a two-page model up to varNumPag pages;
        ' for example, 4 pages add 2 clones. With a single page, the model's last page is removed
        ' instead, so a two-page model ends with one.
        If varNumPag > 1 Then
            Dim varQTD As Integer = varNumPag - 2
            For i = 1 To varQTD
                MeuPDF.varDocument.Pages.Add(MeuPDF.varDocument.Pages(1).Clone())
            Next
        Else
            'esta última página é desnecessária
            MeuPDF.varDocument.Pages.RemoveAt(MeuPDF.varDocument.Pages.Count - 1)
        End If

        ' The temporary name comes from the whole path lowercased, with ".pdf" replaced. For
        ' example, "Modelo.PDF" becomes "modelo-tmp.pdf".
        MeuPDF.PDFSave(varModPDF.ToLower.Replace(".pdf", "-tmp.pdf"))

        ' The drawing works on a fresh object loaded from the temporary file, which already holds
        ' the final number of pages.
        MeuPDF = New Veltatia_PDF
        MeuPDF.PDFLoad(varModPDF.ToLower.Replace(".pdf", "-tmp.pdf"))

Label01:
        ' Each GoTo Label01 runs these Dim lines again, so varMedidaYTMP restarts at 0 for every
        ' new page. The top and left positions likewise return to their header values.
        Dim varMedidaYTMP As Integer = 0
        Dim varPosTopProdItens As Integer = 11
        Dim varPosLeftProdItens As Integer = 14

        ' varPag is 1-based while page indices are 0-based, so page 1 draws on index 0.
        MeuPDF.PDFSetPage(varPag - 1)
        MeuPDF._PosTop = varPosTopProdItens

        '-----CABEÇALHO-----'
        MeuPDF.PDFText._Width = 300
        MeuPDF.PDFText._Left = 62
        MeuPDF.PDFText._FontSize = varFontPadrao - 1
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeEmitente.Nome.ToString)

        varPosTopProdItens += 19
        MeuPDF._PosTop = varPosTopProdItens

        MeuPDF.PDFText._Width = 150
        MeuPDF.PDFText._Left = 292
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeDestinatario.Nome.ToString)

        '------Valor total
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 61
        MeuPDF.PDFText._Left = 450
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
        ' The total is passed with "." swapped for "," before cFormat.Moeda formats it.
        MeuPDF.Imprime_Texto(cFormat.Moeda(NFeTotalizador.ValorTotalNota.ToString.Replace(".", ","), "", -1))

        '------Número da Nota Fiscal
        MeuPDF._PosTop = varPosTopProdItens - 9
        MeuPDF.PDFText._Width = 40
        MeuPDF.PDFText._Left = 544
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        ' The invoice number and series are written twice per header, here in the small upper
        ' block and again below in the centred box.
        MeuPDF.Imprime_Texto(NFeIDE.NumeroNFe.ToString)


        '------Número de Série 
        MeuPDF._PosTop = varPosTopProdItens - 0.5
        MeuPDF.PDFText._Width = 40
        MeuPDF.PDFText._Left = 538
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeIDE.SerieNFe.ToString)

        '------Razão Social
        varPosTopProdItens = 70
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 225
        MeuPDF.PDFText._Left = 14
        MeuPDF.PDFText._FontSize = varFontPadrao + 1
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeEmitente.Nome.ToString)

        '------Logo da Empresa
        If PathLogoCliente.ToString <> "" Then
            If System.IO.File.Exists(PathLogoCliente) Then
                MeuPDF.PDFImg._Top = varPosTopProdItens + 19
                MeuPDF.PDFImg._Left = 15
                ' Only the rectangle's size is read here for the logo; the position comes from
                ' PDFImg._Top and _Left set above.
                Dim MeuRect As New Rectangle(88, 14, 100, 58)
                MeuPDF.Imprime_Imagem(PathLogoCliente.ToString, MeuRect)
            End If
        End If


        '------Endereço
        varPosTopProdItens += 20
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 130
        MeuPDF.PDFText._Left = 120
        MeuPDF.PDFText._FontSize = varFontPadrao
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto((NFeEmitente.End_Rua + ", " + NFeEmitente.End_Numero).ToString)

        '-- Bairro
        varPosTopProdItens = varPosTopProdItens + 10
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 130
        MeuPDF.PDFText._Left = 120
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeEmitente.End_Bairro.ToString)


        '------Tipo de Operacao
        MeuPDF._PosTop = varPosTopProdItens - 2
        MeuPDF.PDFText._Width = 10
        MeuPDF.PDFText._Left = 313
        MeuPDF.PDFText._FontSize = varFontPadrao + 1
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
        MeuPDF.Imprime_Texto(NFeIDE.TipoES.ToString)


        '-- Cidade/UF
        varPosTopProdItens = varPosTopProdItens + 10
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 130
        MeuPDF.PDFText._Left = 120
        MeuPDF.PDFText._FontSize = varFontPadrao
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto((NFeEmitente.Municipio + " - " + NFeEmitente.UF).ToString)

        '-- Cep
        varPosTopProdItens = varPosTopProdItens + 10
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 130
        MeuPDF.PDFText._Left = 120
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(("CEP: " + NFeEmitente.CEP).ToString)

        '------Nota Fiscal
        MeuPDF._PosTop = varPosTopProdItens - 2
        MeuPDF.PDFText._Width = 40
        MeuPDF.PDFText._Left = 299
        MeuPDF.PDFText._FontSize = varFontPadrao + 1
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
        MeuPDF.Imprime_Texto(NFeIDE.NumeroNFe.ToString)

        '------Série da Nota Fiscal 
        MeuPDF._PosTop = varPosTopProdItens + 9
        MeuPDF.PDFText._Width = 40
        MeuPDF.PDFText._Left = 299
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
        MeuPDF.Imprime_Texto(NFeIDE.SerieNFe.ToString)

        '------Número de Página 
        MeuPDF._PosTop = varPosTopProdItens + 20
        MeuPDF.PDFText._Width = 40
        MeuPDF.PDFText._Left = 299
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
        ' Prints e.g. "2 / 3" using the total computed in the first pass. That total must agree
        ' with the breaks taken in the product loop.
        MeuPDF.Imprime_Texto(varPag & " / " & varNumPag)


        '-- Fone/Fax
        varPosTopProdItens = varPosTopProdItens + 10
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 130
        MeuPDF.PDFText._Left = 120
        MeuPDF.PDFText._FontSize = varFontPadrao
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(("Fone: " + NFeEmitente.Telefone).ToString)


        varPosTopProdItens = varPosTopProdItens + 10
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 130
        MeuPDF.PDFText._Left = 120
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        ' The "Fax: " label is printed only when the fax is non-blank after trimming, so an empty
        ' fax leaves no stray label.
        If Trim(NFeEmitente.Fax.ToString) <> "" Then
            MeuPDF.Imprime_Texto("Fax: " + NFeEmitente.Fax.ToString)
        End If

        ' The barcode is positioned relative to the current header row (65 above it) and is
        ' redrawn on every page. This is why the image is deleted only after saving.
        If File.Exists(PathImagemBarras) Then
            MeuPDF.PDFImg._Top = varPosTopProdItens - 65
            MeuPDF.PDFImg._Left = 355
            MeuPDF.Imprime_Imagem(PathImagemBarras.ToString, 75)
        End If

        '------Chave da NF-e
        MeuPDF._PosTop = varPosTopProdItens - 4
        MeuPDF.PDFText._Width = 230
        MeuPDF.PDFText._Left = 350
        MeuPDF.PDFText._FontSize = varFontPadrao + 1
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
        ' The access key is centred under the barcode in a 230-wide box at a larger font.
        MeuPDF.Imprime_Texto(NFeIDE.ChaveDocumento.ToString)

        '------Natureza do Operacao
        varPosTopProdItens = varPosTopProdItens + 24
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 320
        MeuPDF.PDFText._Left = 14
        MeuPDF.PDFText._FontSize = varFontPadrao
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeIDE.NaturezaOp.ToString)

        '------Inscrição Estadual
        varPosTopProdItens = varPosTopProdItens + 21
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 100
        MeuPDF.PDFText._Left = 14
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeEmitente.InscricaoEstadual.ToString)

        '------Inscrição Estadual do Substituto Tributário
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 105
        MeuPDF.PDFText._Left = 123
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto("")

        '------CNPJ
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 100
        MeuPDF.PDFText._Left = 238
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeEmitente.CNPJ.ToString)

        '------Protocolo de Autorizacao de Uso
        MeuPDF._PosTop = varPosTopProdItens
        MeuPDF.PDFText._Width = 230
        MeuPDF.PDFText._Left = 350
        MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
        MeuPDF.Imprime_Texto(NFeIDE.NumeroProtocolo.ToString)

        '---------FIM CABEÇALHO-----'

        '------Destinatario/Remetente------'
        If varPag = 1 Then
            ' Everything from here to the end of the volumes block is drawn on the first page
            ' only. Later pages carry just the header and products.
            varPosTopProdItens = 215
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 320
            MeuPDF.PDFText._Left = 14
            MeuPDF.PDFText._FontSize = varFontPadrao
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeDestinatario.Nome.ToString)

            '------CPF/CNPJ
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 125
            MeuPDF.PDFText._Left = 350
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeDestinatario.CPF.ToString)

            '------DATA DE EMISSÃO 
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 90
            MeuPDF.PDFText._Left = 492
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            ' The emission date is printed as its raw string, but only when it parses as a date.
            ' The exit date below goes through cFormat.Data instead.
            If IsDate(NFeIDE.DataHoraEmissao) Then
                MeuPDF.Imprime_Texto(NFeIDE.DataHoraEmissao.ToString)
            End If


            '------Endereço
            varPosTopProdItens = varPosTopProdItens + 20
            Dim varDestEnd As String = Trim(NFeDestinatario.Logradouro.ToString)
            ' A comma is appended only if the street does not already end with one. Both "Rua A"
            ' and "Rua A," with number 10 give "Rua A, 10", and a complement then adds " - " and
            ' its text.
            If Right(varDestEnd, 1) <> "," Then
                varDestEnd += ","
            End If
            varDestEnd += " " + NFeDestinatario.Numero

            If NFeDestinatario.LogradouroComplemento.ToString <> "" Then
                varDestEnd += " - " + NFeDestinatario.LogradouroComplemento.ToString
            End If

            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 265
            MeuPDF.PDFText._Left = 14
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(varDestEnd)


            '------Bairro/Distrito 
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 182
            MeuPDF.PDFText._Left = 293
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeDestinatario.Bairro.ToString)

            '------Data da SAÍDA 
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 90
            MeuPDF.PDFText._Left = 492
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            ' Exit date and exit time (further below) both depend on the same IsDate check, so an
            ' unparseable value leaves both boxes empty.
            If IsDate(NFeIDE.DataHoraSaida) Then
                MeuPDF.Imprime_Texto(cFormat.Data(NFeIDE.DataHoraSaida))
            End If

            '------CEP 
            varPosTopProdItens = varPosTopProdItens + 20
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 50
            MeuPDF.PDFText._Left = 14
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeDestinatario.CEP.ToString)

            '------Municipio 
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 115
            MeuPDF.PDFText._Left = 76
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeDestinatario.Municipio.ToString)

            '------Telefone/Fax 
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 95
            MeuPDF.PDFText._Left = 208
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeDestinatario.Telefone.ToString)

            '------UF 
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 25
            MeuPDF.PDFText._Left = 315
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
            MeuPDF.Imprime_Texto(NFeDestinatario.UF.ToString)

            ' --- INSCRIÇÃO ESTADUAL 
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 125
            MeuPDF.PDFText._Left = 350
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeDestinatario.InscricaoEstadual.ToString)

            '------HORÁRIO DA SAÍDA
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 90
            MeuPDF.PDFText._Left = 492
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            If IsDate(NFeIDE.DataHoraSaida) Then
                ' The time uses the 24-hour "HH:mm" pattern, so 2:05 in the afternoon prints as
                ' 14:05.
                MeuPDF.Imprime_Texto(Format(CDate(NFeIDE.DataHoraSaida), "HH:mm"))
            End If

            '--- Fim Destinatario Remetente ---'

            '------DUPLICATAS------
            If NFeDuplicatas.Count > 12 Then
                ' More than 12 duplicates switch to a denser grid. Rows are 10 apart instead of
                ' 20, the font is fixed at 7, and the first row starts at 276 instead of 282.
                varPosTopProdItens = 276
                varPosLeftProdItens = 14

                For i = 0 To NFeDuplicatas.Count - 1
                    ' This branch converts the due date with CDate and formats it as dd/MM/yyyy,
                    ' so each DataVenc must parse as a date or the call throws.
                    Dim varDataVenc As String = Format(CDate(NFeDuplicatas(i).DataVenc.ToString), "dd/MM/yyyy")

                    ' Six duplicates per row: indices 6, 12 and 18 return to the left margin. For
                    ' example, index 7 lands on the second row at left 14 + 95 = 109.
                    If i = 6 Or i = 12 Or i = 18 Then
                        varPosLeftProdItens = 14
                        varPosTopProdItens += 10
                    End If

                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 96
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._FontSize = 7
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto(varDataVenc)

                    varDataVenc = NFeDuplicatas(i).ValorDupli.ToString


                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 86
                    ' The value is right-aligned in an 86-wide box starting 2 points left of the
                    ' date. Both therefore share the same 95-wide cell, date at the left edge and
                    ' value at the right.
                    MeuPDF.PDFText._Left = varPosLeftProdItens - 2
                    MeuPDF.PDFText._FontSize = 7
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
                    MeuPDF.Imprime_Texto(varDataVenc)

                    varPosLeftProdItens += 95
                Next
            Else
                varPosTopProdItens = 282
                varPosLeftProdItens = 14

                For i = 0 To NFeDuplicatas.Count - 1
                    Dim varDataVenc As String = cFormat.Data(NFeDuplicatas(i).DataVenc)

                    ' With at most 12 duplicates only two breaks are needed: indices 0-5 on the
                    ' first row, 6-11 on the second and any at 12 on a third.
                    If i = 6 Or i = 12 Then
                        varPosLeftProdItens = 14
                        varPosTopProdItens += 20
                    End If

                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 96
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._FontSize = varFontPadrao
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto(varDataVenc)

                    varDataVenc = NFeDuplicatas(i).ValorDupli.ToString

                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 86
                    MeuPDF.PDFText._Left = varPosLeftProdItens - 2
                    MeuPDF.PDFText._FontSize = varFontPadrao
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
                    MeuPDF.Imprime_Texto(varDataVenc)

                    varPosLeftProdItens += 95
                Next
            End If

            '------FIM DUPLICATAS------

            ' ------CALCULO DO IMPOSTO
            varPosTopProdItens = 335
            ' Column lefts for the first totals row are 14, 105, 202 and 299. The jump of 194 then
            ' skips one column to place the product total at 493.
            varPosLeftProdItens = 14
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 80
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._FontSize = varFontPadrao
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.BaseICMS)


            varPosLeftProdItens += 91
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorICMS)

            varPosLeftProdItens += 97
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.BaseICMSSubs)

            varPosLeftProdItens += 97
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorICMSSubs)

            varPosLeftProdItens += 194
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorTotalProd)


            '------ VALOR DO FRETE / SEGURO / DESCONTO / OUTRAS / IPI / TOTAL
            varPosTopProdItens = varPosTopProdItens + 20
            ' The second row fills all six columns at lefts 14, 105, 202, 299, 396 and 493.
            varPosLeftProdItens = 14
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 80
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorFrete)

            varPosLeftProdItens += 91
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorSeguro)

            varPosLeftProdItens += 97
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorDesconto)

            varPosLeftProdItens += 97
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorOutrasDespesas)

            varPosLeftProdItens += 97
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorIPI)

            varPosLeftProdItens += 97
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 86
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeTotalizador.ValorTotalNota)

            '---------FIM CALCULO DO IMPOSTO

            '--------TRANSPORTADOR ----
            varPosTopProdItens = 385
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 195
            MeuPDF.PDFText._Left = 14
            MeuPDF.PDFText._FontSize = varFontPadrao
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeTransportador.Nome)

            '-- Frete: Por conta de:
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 200
            MeuPDF.PDFText._Left = 226
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            ' The freight label starts empty, so a ModoFrete outside 0-4 and 9 prints nothing.
            Dim varFretePorConta As String = ""
            MeuPDF.PDFText._FontSize = 7
            ' Each code maps to its fixed label in font size 7 so the longer texts fit the
            ' 200-wide box.
            If NFeTransportador.ModoFrete = "0" Then : varFretePorConta = "0 - Por conta do emitente" : End If
            If NFeTransportador.ModoFrete = "1" Then : varFretePorConta = "1 - Por conta do destinatário" : End If
            If NFeTransportador.ModoFrete = "2" Then : varFretePorConta = "2 - Por conta de terceiros" : End If
            If NFeTransportador.ModoFrete = "3" Then : varFretePorConta = "3 - Transp. próprio - emitente" : End If
            If NFeTransportador.ModoFrete = "4" Then : varFretePorConta = "4 - T. próprio - destinatário" : End If
            If NFeTransportador.ModoFrete = "9" Then : varFretePorConta = "9 - Sem frete" : End If
            MeuPDF.Imprime_Texto(varFretePorConta)

            '-- RNTC
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 50
            MeuPDF.PDFText._Left = 328
            MeuPDF.PDFText._FontSize = varFontPadrao
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeTransportador.RNTC)

            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 48
            MeuPDF.PDFText._Left = 396
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeTransportador.Placa)

            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 25
            MeuPDF.PDFText._Left = 458
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
            MeuPDF.Imprime_Texto(NFeTransportador.UFVeiculo)

            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 85
            MeuPDF.PDFText._Left = 495
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeTransportador.CNPJ)

            '-- Endereço FROTA
            varPosTopProdItens = varPosTopProdItens + 20
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 293
            MeuPDF.PDFText._Left = 14
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeTransportador.Endereco)

            '-- Município
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 116
            MeuPDF.PDFText._Left = 328
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto(NFeTransportador.Municipio)

            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 25
            MeuPDF.PDFText._Left = 458
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
            MeuPDF.Imprime_Texto(NFeTransportador.UFTransportador)

            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 85
            MeuPDF.PDFText._Left = 495
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
            MeuPDF.Imprime_Texto("")

            '------Transportadora - Fim


            '-----VOLUMES------

            varPosTopProdItens = varPosTopProdItens + 20


            '------VOLUMES - DETALHAR
            If NFeVolumes.Count <= 2 Then
                ' With two volumes, the second's quantity, species and weights are joined into the
                ' first entry with " | ", e.g. "2 | 5". This rewrites NFeVolumes(0) itself, and
                ' only entry 0 is drawn afterwards.
                For i = 0 To NFeVolumes.Count - 1
                    If i > 0 Then
                        NFeVolumes(0).qVol = NFeVolumes(0).qVol + " | " + NFeVolumes(i).qVol
                        NFeVolumes(0).Especie = NFeVolumes(0).Especie + " | " + NFeVolumes(i).Especie
                        NFeVolumes(0).PesoB = NFeVolumes(0).PesoB + " | " + NFeVolumes(i).PesoB
                        NFeVolumes(0).PesoL = NFeVolumes(0).PesoL + " | " + NFeVolumes(i).PesoL
                    End If
                Next

                ' With no volumes nothing is drawn. Several boxes receive an empty string and keep
                ' their place in the column sequence.
                If NFeVolumes.Count > 0 Then
                    varPosLeftProdItens = 14
                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 74
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto(NFeVolumes(0).qVol)

                    varPosLeftProdItens += 86
                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 77
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto(NFeVolumes(0).Especie)

                    varPosLeftProdItens += 89
                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 77
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto("")

                    varPosLeftProdItens += 90
                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 103
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto("")

                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 103
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto("")

                    varPosLeftProdItens += 117
                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 86
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    ' Weights have "." changed to "," for display, e.g. "12.500" becomes "12,500".
                    MeuPDF.Imprime_Texto(NFeVolumes(0).PesoB.Replace(".", ","))

                    varPosLeftProdItens += 99
                    MeuPDF._PosTop = varPosTopProdItens
                    MeuPDF.PDFText._Width = 85
                    MeuPDF.PDFText._Left = varPosLeftProdItens
                    MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                    MeuPDF.Imprime_Texto(NFeVolumes(0).PesoL.Replace(".", ","))
                End If
            Else

            End If
            '------FIM VOLUMES - DETALHAR

            '-------FIM VOLUMES

        End If
        '-------FIM DADOS DE VOLUMES

        ' ----- INFORMAÇÕES COMPLEMENTARES ----'
        varPosTopProdItens = 756

        ' The additional information box sits at the page bottom (top 756) and is written on page
        ' 1 only.
        If varPag = 1 Then
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 390
            MeuPDF.PDFText._Height = 46
            MeuPDF.PDFText._Left = 14
            MeuPDF.PDFText._FontSize = varFontPadrao
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left

            ' Text over 300 characters drops to font 7 and is flattened. LF is removed and CR
            ' becomes " - ", so "A" CR LF "B" prints as "A - B". The field itself is overwritten.
            If NFeIDE.InformacoesComplementares.Length > 300 Then
                MeuPDF.PDFText._FontSize = 7
                NFeIDE.InformacoesComplementares = NFeIDE.InformacoesComplementares.Replace(vbLf, "").Replace(vbCr, " - ")
            End If
            MeuPDF.Imprime_Texto(NFeIDE.InformacoesComplementares)
        End If

        ' ----- PRODUTOS ----'
        If varPag = 1 Then
            ' Products start below the page-1 sections at 462, while continuation pages start
            ' right under the header at 222.
            varPosTopProdItens = 462
        Else
            varPosTopProdItens = 222
        End If

        If NFeVolumes.Count > 2 Then

        End If

        ' The plain line counter starts at 1, not 0. The check below breaks when it exceeds the
        ' limit, which gives the same 23 or 43 items per page as the first pass's >= test.
        varQTDItem = 1

        ' varMedidaY holds the index of the next product across GoTo jumps. Re-entering the loop
        ' after a page break therefore resumes with the first product not yet drawn.
        For i = varMedidaY To NFeProdutos.Count - 1
            Dim varQTD_PorItem As Integer = 1

            ' Incremented before any break check, so after a jump varMedidaY already points past
            ' the product just drawn.
            varMedidaY = varMedidaY + 1

            varPosLeftProdItens = 10

            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 36
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._FontSize = varFontPadrao

            ' Codes longer than 8 characters get a font size from PDFFontSize that fits width 38
            ' in the 36-wide column. The size is reset to the default for the next field.
            If NFeProdutos(i).CodigoProduto.Length > 8 Then
                Dim varTMP_ReduzirFont = New XFont(MeuPDF.PDFText._FontName, MeuPDF.PDFText._FontSize)
                MeuPDF.PDFText._FontSize = MeuPDF.PDFFontSize(NFeProdutos(i).CodigoProduto, varTMP_ReduzirFont, 38)
            End If

            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeProdutos(i).CodigoProduto)

            varPosLeftProdItens = varPosLeftProdItens + 41
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 141
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._FontSize = varFontPadrao
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Left

            ' Default row height is the font size plus 2. With line breaking on it is replaced by
            ' the measured description height, which also becomes the product's line count.
            Dim varTableElementHeight As Integer = varFontPadrao + 2
            If NFeConfig.NFe_ProdQuebraLinha Then
                varTableElementHeight = MeuPDF.PDFTextHeight(NFeProdutos(i).Descricao, varXFont_Produtos, 140)
                ' Same calculation as the first pass, with the height rounded to an Integer before
                ' dividing. This keeps the count matching the pre-count in normal cases.
                varQTD_PorItem = varTableElementHeight / varXFont_Produtos.Height
                MeuPDF.PDFText._Height = varTableElementHeight
            End If

            MeuPDF.Imprime_Texto(NFeProdutos(i).Descricao)


            ' The complement is drawn under the description at its measured height and indented 5.
            ' Its lines are added to the product so the next row starts below it.
            If NFeProdutos(i).ComplementoProduto <> "" Then
                Dim varMedidaPorItem As Double = MeuPDF.PDFTextHeight(NFeProdutos(i).ComplementoProduto, varXFont_Produtos, 135)
                varQTD_PorItem += varMedidaPorItem / varXFont_Produtos.Height

                MeuPDF.PDFText._Height = varMedidaPorItem

                MeuPDF._PosTop = varPosTopProdItens + varTableElementHeight
                MeuPDF.PDFText._Width = 136
                MeuPDF.PDFText._Left = varPosLeftProdItens + 5
                MeuPDF.PDFText._FontSize = varFontPadrao
                MeuPDF.PDFText._Alignment = XParagraphAlignment.Left
                MeuPDF.Imprime_Texto(MeuPDF.PDFBreakWord(NFeProdutos(i).ComplementoProduto, Nothing, -1))
            End If

            varPosLeftProdItens = varPosLeftProdItens + 143
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 44
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
            MeuPDF.Imprime_Texto(NFeProdutos(i).NCM)

            varPosLeftProdItens = varPosLeftProdItens + 45
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 21
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
            MeuPDF.Imprime_Texto(NFeProdutos(i).CST)

            varPosLeftProdItens = varPosLeftProdItens + 22
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 25
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
            MeuPDF.Imprime_Texto(NFeProdutos(i).CFOP)

            varPosLeftProdItens = varPosLeftProdItens + 27
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 18
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Center
            MeuPDF.Imprime_Texto(NFeProdutos(i).Unidade)

            varPosLeftProdItens = varPosLeftProdItens + 19
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 24
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeProdutos(i).Quantidade)

            varPosLeftProdItens = varPosLeftProdItens + 29
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 44
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeProdutos(i).ValorUnitario)

            varPosLeftProdItens = varPosLeftProdItens + 43
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 54
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeProdutos(i).ValorTotal)

            varPosLeftProdItens = varPosLeftProdItens + 50
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 54
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeProdutos(i).ICMS_Normal_BaseValor)

            varPosLeftProdItens = varPosLeftProdItens + 56
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 44
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            MeuPDF.Imprime_Texto(NFeProdutos(i).ICMS_Normal_ValorICMS)

            varPosLeftProdItens = varPosLeftProdItens + 45
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 18
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            ' The IPI value is drawn only when numeric. The font is shrunk to fit width 18 using
            ' the currency-formatted text, then restored to the default.
            If IsNumeric(NFeProdutos(i).ValorIPI) Then
                Dim varTMP_Font = New XFont(MeuPDF.PDFText._FontName, MeuPDF.PDFText._FontSize)
                MeuPDF.PDFText._FontSize = MeuPDF.PDFFontSize(cFormat.Moeda(NFeProdutos(i).ValorIPI.Replace(".", ","), "", -1), varTMP_Font, 18)
                MeuPDF.Imprime_Texto(NFeProdutos(i).ValorIPI)
                MeuPDF.PDFText._FontSize = varFontPadrao
            End If

            varPosLeftProdItens = varPosLeftProdItens + 19
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 18
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            ' Multiplying by 1 forces a numeric comparison, so a zero rate shows "-" instead of a
            ' number.
            If (NFeProdutos(i).ICMS_Normal_Perc * 1) = 0 Then
                MeuPDF.Imprime_Texto("-")
            Else
                MeuPDF.Imprime_Texto(NFeProdutos(i).ICMS_Normal_Perc)
            End If

            varPosLeftProdItens = varPosLeftProdItens + 21
            MeuPDF._PosTop = varPosTopProdItens
            MeuPDF.PDFText._Width = 17
            MeuPDF.PDFText._Left = varPosLeftProdItens
            MeuPDF.PDFText._Alignment = XParagraphAlignment.Right
            ' The rate has "." changed to "," before IsNumeric and CDbl, then prints with no
            ' decimals. For example, "7.00" becomes "7".
            If IsNumeric(NFeProdutos(i).AliqIPI.Replace(".", ",")) Then
                MeuPDF.Imprime_Texto(Format(CDbl(NFeProdutos(i).AliqIPI.Replace(".", ",")) * 1, "0"))
            End If

            ' The next row starts one font height per line used. For example, a 3-line product
            ' with font height 9 moves the top down 27.
            varPosTopProdItens = varPosTopProdItens + (varXFont_Produtos.Height * varQTD_PorItem)

            ' varMedidaYTMP counts lines on the current page for the line-breaking limit, while
            ' varQTDItem counts for the plain-row limit.
            varMedidaYTMP = varMedidaYTMP + varQTD_PorItem
            varQTDItem += (1 * varQTD_PorItem)


            ' Both branches skip the break after the last product, so a page never ends with
            ' nothing left to draw. This matches the i <> Count - 1 rule of the first pass.
            If NFeConfig.NFe_ProdQuebraLinha Then
                'Inserir Página caso o varQTD seja maior que a QTD Máxima 
                If varPag = 1 Then
                    ' Reaching the limit jumps back to Label01, which redraws the header on the
                    ' next page and resumes the loop at varMedidaY.
                    If varMedidaYTMP >= varQTDItemMaxPaginaNormal And i <> NFeProdutos.Count - 1 Then
                        varPag += 1
                        GoTo Label01
                    End If
                Else
                    If varMedidaYTMP >= varQTDItemMaxPaginaComplemento And i <> NFeProdutos.Count - 1 Then
                        varPag += 1
                        GoTo Label01
                    End If
                End If
            Else
                If varPag = 1 Then
                    ' In plain mode each product adds exactly 1. Starting from 1, the counter
                    ' exceeds 23 after the 23rd product, so the break happens there.
                    If varQTDItem > varQTDItemMaxPaginaNormal And (i <> NFeProdutos.Count - 1) Then
                        varPag += 1
                        GoTo Label01
                    End If
                Else
                    If varQTDItem > varQTDItemMaxPaginaComplemento And (i <> NFeProdutos.Count - 1) Then
                        varPag += 1
                        GoTo Label01
                    End If
                End If
            End If
        Next

        ' ----- FIM PRODUTOS ----'

        If Conector.Path_DocumentoPDF = "" Then
            ' When no PDF path is given, the XML path with its extension swapped is used, e.g.
            ' "nota.xml" becomes "nota.pdf".
            If Conector.Path_DocumentoXML <> "" Then
                Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Conector.Path_DocumentoXML, ".pdf")
            Else
                ' Without an XML path, the file is built under the connector folder. The path uses
                ' the emitter's CNPJ digits and the current year-month, and ends in a name such as
                ' "NFe-123-1.pdf" for number 123 and series 1.
                Conector.Path_DocumentoPDF = Conector.Path_Conector + "\Conector\Arquivos\" + cFormat.Somente_Numero(NFeEmitente.CNPJ, "")
                Conector.Path_DocumentoPDF += "\" + Format(Date.Now, "yyyy-MM") + "\XML\NFe\" & "NFe-" + NFeIDE.NumeroNFe + "-" + NFeIDE.SerieNFe + ".pdf"
            End If
        End If

        ' Called on the final path before saving, which writes into the nested folders built
        ' above.
        cFile.MKDirSub(Conector.Path_DocumentoPDF, False)

        ' The final document is written to the resolved path. The temporary "-tmp.pdf" copy stays
        ' on disk.
        MeuPDF.PDFSave(Conector.Path_DocumentoPDF)

        ' The barcode image is removed only after the PDF is saved, since every page header draws
        ' it.
        If PathImagemBarras <> "" Then
            cFile.Apaga_Arquivo(PathImagemBarras)
        End If
    End Sub


#End Region

End Class
