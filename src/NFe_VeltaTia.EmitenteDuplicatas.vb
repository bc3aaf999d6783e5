' Draws two regions of a DANFE page with PdfSharp. The first is the emitter and identification
' header: logo, barcode image, frame lines, fixed labels, emitter data and NF-e number, series and
' key. The second is the invoice (FATURA) line and the grid of duplicatas. Both methods move
' shared class fields posX/posY as a cursor, draw shapes through esquadro and text through caneta,
' and size every text rectangle from pagina. Each phase first resets the cursor to absolute
' coordinates, so neither method depends on where the other left it. caneta's Alignment is the
' only drawing state that carries over from one call to the next.
Public Partial Class NFe_VeltaTia
    Implements IDisposable

    'font para Danfe

    Private Sub DesenheEmitente_NFe(ByVal emitente As NFeEmitente, ByVal Destinatario As NFeDestinatario, ByVal numeroPagina As Int16)
        ' Works in three passes: frames, then fixed labels, then data. Each pass resets posX/posY,
        ' so changing one offset only shifts what follows it within that pass. The frame top is 57
        ' on page 1 and 11 on later pages, and the text passes below switch their bases the same
        ' way.
        posY = 57
        If numeroPagina <> 1 Then posY = 11 'Relatório em multipágina
        posX = 14

        'Desenha Logo da empresa
        Dim r As New PdfSharp.Drawing.XRect(posX + 2, posY + 34, 108, 63)
        ' The logo is stretched into r, x 16–124 and y base+34 to base+97. If the file is missing
        ' the logo is skipped and the frame drawn later around the same rectangle stays empty.
        If System.IO.File.Exists(PathLogoCliente) Then
            Dim imagem As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromFile(PathLogoCliente)
            esquadro.DrawImage(imagem, r)
            ' The image is disposed as soon as it is drawn, so the file is not held across pages.
            imagem.Dispose()
        End If

        'Desenha Código de Barras
        If System.IO.File.Exists(PathImagemBarras) Then
            ' Only a top-left point is given, so the barcode keeps the image's own size, starting
            ' at (252, base+4).
            Dim imagem As PdfSharp.Drawing.XImage = PdfSharp.Drawing.XImage.FromFile(PathImagemBarras)
            esquadro.DrawImage(imagem, posX + 238, posY + 4)
            imagem.Dispose()
        End If

        'Retangulo principal
        esquadro.DrawRectangle(PdfSharp.Drawing.XPens.Black, New PdfSharp.Drawing.XRect(posX, posY, posX + 550, 145))

        ' With posX at 14, the main frame drawn above spans x 14 to 578 (width posX + 550 = 564).
        ' Every full-width line below ends at that right edge. This divider at x 244 runs only 100
        ' points, down to the first full-width line.
        posX += 230
        esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 100) 'Vertical - a direita das informações da empresa
        ' The SAÍDA box sits at (305, base+40), 23×17. The next two lines undo the move so the
        ' following step measures from x 244 again.
        posY += 40
        posX += 61
        esquadro.DrawRectangle(PdfSharp.Drawing.XPens.Black, New PdfSharp.Drawing.XRect(posX, posY, 23, 17)) 'retangulo SAÍDA
        posY -= 40
        posX -= 61

        ' The divider at x 331 runs the full 145 height. The two horizontal lines at base+50 and
        ' base+67 end at 331 + 247 = 578 and enclose the access-key row.
        posX += 87
        esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 145) 'Vertical - a direita da declaração DANFE NFe
        posY += 50
        esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX + 247, posY)
        posY += 17
        esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX + 247, posY)

        ' The cursor returns to (16, base+34), so this frame matches the logo rectangle r exactly.
        posY -= 33
        posX -= 315

        'Retangulo CPF
        esquadro.DrawRectangle(PdfSharp.Drawing.XPens.Black, New PdfSharp.Drawing.XRect(posX, posY, 108, 63))
        'linhas para chave de acesso
        posY += 20
        ' The +342/−344 and +20/+46 steps net to (14, base+100). Full-width lines are drawn there
        ' and at base+122, forming the two lower rows of the frame.
        posX += 342
        posY += 46
        posX -= 344
        esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX + 564, posY)
        posY += 22
        esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX + 564, posY)
        ' This divider at x 178 runs from base+122 to base+145, the frame bottom. Together with
        ' the 331 divider it splits the bottom row into 14–178, 178–331 and 331–578.
        posX += 164
        esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 23)

        'Textos
        posY = 59 'Reiniciando Y, para escrever os textos
        ' Labels start 2 points below the frame top on page 1 (59 vs 57) and 1 point below on
        ' later pages (12 vs 11).
        If numeroPagina <> 1 Then posY = 12 'Relatório em multipágina
        posX = 17
        ' Each text rectangle starts at the cursor and extends a full page width and height.
        ' Left-aligned text therefore begins at (posX, posY), and the size only matters for
        ' wrapping or right alignment.
        caneta.DrawString("IDENTIFICAÇÃO DO EMITENTE", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 251
        caneta.DrawString("DANFE", timesB11, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

        posY += 14
        posX -= 15
        caneta.DrawString("Documento Auxiliar da", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 9
        posX += 2
        caneta.DrawString("Nota Fiscal Eletrônica", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 14
        posX -= 9
        ' The ENTRADA/SAÍDA legend starts at x 246, to the left of the SAÍDA box at 305.
        caneta.DrawString("0 - ENTRADA", timesB9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        caneta.DrawString("1 - SAÍDA", timesB9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 12
        caneta.DrawString("N°", timesB10, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 12
        caneta.DrawString("SÉRIE", timesB10, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 13
        caneta.DrawString("FL", timesB10, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        ' Moving up by 69/2 and right to x 333 places "CHAVE DE ACESSO" just under the line at
        ' base+50.
        posY -= (69 / 2)
        posX += 87
        caneta.DrawString("CHAVE DE ACESSO", times6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 17
        posX += 42
        caneta.DrawString("Consulta de autenticidade no portal nacional da", timesB9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        posX += 3
        caneta.DrawString("NF-e www.nfe.fazenda.gov.br/portal ou no site", timesB9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        posX += 46
        caneta.DrawString("da Sefaz Autorizadora", timesB9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

        ' The cursor lands at x 126, 2 points right of the logo's edge at 124. The CEP/Fone/Fax
        ' labels go there, and their values are later drawn at x 144.
        posY -= 17
        posX -= 298

        caneta.DrawString("CEP:", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 9
        caneta.DrawString("Fone:", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 9
        caneta.DrawString("Fax:", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

        ' The cursor drops to the row under the line at base+100 and returns to x 17. The −23/+154
        ' steps then reach the protocol label at (335, same row), and +23 reaches the CPF/CNPJ
        ' label below it.
        posY += 13
        posX -= 109
        caneta.DrawString("NATUREZA DA OPERAÇÃO", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 22
        caneta.DrawString("INSCRIÇÃO ESTADUAL", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 164
        caneta.DrawString("INSC. ESTADUAL DO SUBST. TRIBUTÁRIO", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY -= 23
        posX += 154
        caneta.DrawString("PROTOCOLO DE AUTORIZAÇÃO DE USO", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 23
        caneta.DrawString("CPF/CNPJ", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

        'textos com informações do emitente
        posY = 68 'Reiniciando Y, para escrever os textos
        ' The data pass starts 11 below the frame top on either page (68 vs 57, 22 vs 11).
        If numeroPagina <> 1 Then posY = 22 'Relatório em multipágina
        posX = 17
        caneta.DrawString(emitente.Nome, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 22
        posX += 109

        caneta.DrawString(emitente.End_Rua & ", " & emitente.End_Numero, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 10
        caneta.DrawString(emitente.End_Bairro, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        ' The extra 8 points leave a gap between the neighbourhood line and the city/UF line.
        posY += 10 + 8
        caneta.DrawString(emitente.Municipio & " - " & emitente.UF, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 9
        posX += 18
        caneta.DrawString(emitente.CEP, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 9
        caneta.DrawString(emitente.Telefone, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 9
        caneta.DrawString(emitente.Fax, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        ' These four steps net to x 314 and 31 below the data base, which is y 99 on page 1. That
        ' falls inside the SAÍDA box (97–114), so TipoES is printed in the box.
        posY -= 8
        posX += 71
        posY -= 38
        posX += 99
        caneta.DrawString(NFeIDE.TipoES, timesB11, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 20
        posX = 17 + 266
        ' Pads the number to 9 characters with leading zeros, for example "1234" becomes
        ' "000001234". Longer strings are left unchanged.
        caneta.DrawString(NFeIDE.NumeroNFe.PadLeft(9, "0"c), times10, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 11
        caneta.DrawString(NFeIDE.SerieNFe, times10, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        ' Moves up half of 31 and over to x 357, putting the formatted key in the access-key row
        ' beneath its label.
        posY -= 31 / 2
        posX += 74
        caneta.DrawString(FormateChave_NFe(), timesB8, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

        ' 53 points down reaches the NATUREZA DA OPERAÇÃO row. The x offset 164 + 153.5 on the
        ' next lines puts values in the right column, beside the labels at x 335.
        posY += 53
        posX = 17
        caneta.DrawString(NFeIDE.NaturezaOp, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 164 + 153.5
        caneta.DrawString(NFeIDE.NumeroProtocolo, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 23
        posX = 17
        caneta.DrawString(emitente.InscricaoEstadual, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 164 + 153.5
        ' The CNPJ goes through cFormat.Format_CPFCNPJ before printing, unlike the other emitter
        ' fields, which are printed as given.
        caneta.DrawString(cFormat.Format_CPFCNPJ(emitente.CNPJ, False), times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

    End Sub

    ''' <summary>
    ''' Positions are absolute: the FATURA frame is at y 284 and grid rows start at 320, each 26
    ''' tall. The list is walked twice, once to count grid rows and once to print values.
    ''' </summary>
    Private Sub DesenheDuplicata_NFe(ByVal duplicatas As List(Of NFeDuplicata))
        Dim fatura As NFeDuplicata
        ' numeroFatura counts grid rows at four duplicatas per row. For example, 9 items reach
        ' count 5 twice, giving 3 rows. A list with no items still gets 1 row.
        Dim numeroFatura As Int16 = 1
        Dim contDuplicata As Int16 = 0

        ' With Nothing, no frames or labels are drawn, but the invoice number and totals below are
        ' still printed.
        If duplicatas IsNot Nothing Then
            For Each fatura In duplicatas
                contDuplicata += 1
                If contDuplicata = 5 Then
                    numeroFatura += 1
                    contDuplicata = 1
                End If
            Next

            posY = 284
            posX = 14
            esquadro.DrawRectangle(PdfSharp.Drawing.XPens.Black, New PdfSharp.Drawing.XRect(posX, posY, 564, 26)) 'Retangulo principal

            ' The column dividers fall at x 152, 290 and 430. The grid rows below reuse them.
            posX += 138
            esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 26)
            posX += 138
            esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 26)
            posX += 140
            esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 26)

            posY += 36
            ' Row i is boxed at y 320 + 26·i.
            For i As Int16 = 0 To numeroFatura - 1
                posX = 14
                esquadro.DrawRectangle(PdfSharp.Drawing.XPens.Black, New PdfSharp.Drawing.XRect(posX, posY, 564, 26))

                posX += 138
                esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 26)
                posX += 138
                esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 26)
                posX += 140
                esquadro.DrawLine(PdfSharp.Drawing.XPens.Black, posX, posY, posX, posY + 26)

                posY += 26

                posX = 14
            Next

            ' "FATURA" sits at y 275, above the frame at 284. The column headings follow at 286.
            posY = 275
            posX = 17
            caneta.DrawString("FATURA", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
            posY += 11
            caneta.DrawString("NÚMERO", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 138
            caneta.DrawString("VALOR ORIGINAL", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 138
            caneta.DrawString("VALOR DESCONTO", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
            posX += 140
            caneta.DrawString("VALOR LÍQUIDO", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

            posY += 25
            ' Subtracting 416 undoes the three heading steps (138 + 138 + 140) and returns to x
            ' 17. "DUPLICATAS" then prints at y 311.
            posX -= 416
            caneta.DrawString("DUPLICATAS", timesB7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
            posY += 11
            ' Each row gets headings at y 322 + 26·i for four groups starting at x 17, 155, 294
            ' and 435. The last group is spaced 57 apart (492, 549).
            For i As Int16 = 0 To numeroFatura - 1
                caneta.DrawString("NÚMERO", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 55
                caneta.DrawString("VENC.", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 55
                caneta.DrawString("VALOR", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 28
                caneta.DrawString("NÚMERO", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 55
                caneta.DrawString("VENC.", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 55
                caneta.DrawString("VALOR", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 29
                caneta.DrawString("NÚMERO", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 55
                caneta.DrawString("VENC.", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 55
                caneta.DrawString("VALOR", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 31
                caneta.DrawString("NÚMERO", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 57
                caneta.DrawString("VENC.", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 57
                caneta.DrawString("VALOR", timesB6, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posY += 26
                posX = 17
            Next
        End If

        ' For right-aligned text the right edge is posX_Total + pagina.Width. The three totals
        ' therefore end at Width−310, Width−170 and Width−21.
        Dim posX_Total As Int16 = -310

        'Linha do Número da fatura e seus respectivos Totais
        posY = 299
        posX = 17
        caneta.DrawString(NFeIDE.NumeroFatura, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

        ' Alignment stays Right for all three totals. If no duplicata loop runs afterwards, caneta
        ' is left right-aligned.
        caneta.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right
        caneta.DrawString(NFeTotalizador.ValorOriginalFatura, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX_Total, posY, pagina.Width, pagina.Height))

        posX_Total += 140
        caneta.DrawString(NFeTotalizador.ValorDescontoFatura, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX_Total, posY, pagina.Width, pagina.Height))

        posX_Total += 149
        caneta.DrawString(NFeTotalizador.ValorLiquidoFatura, times9, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX_Total, posY, pagina.Width, pagina.Height))

        ' Values start at y 337, 15 below the first row's headings at 322.
        posY = 337
        posX = 17

        posX_Total = -447
        contDuplicata = 0
        If duplicatas IsNot Nothing Then
            For Each fatura In duplicatas
                ' Traced for one row: numbers print at x 17, 155 and 293 with value edges at
                ' Width−447, −309 and −171. Before the fourth item the cursor gains 4 and 6,
                ' giving x 435 and an edge at Width−27. A fifth item resets to x 17 and moves 26
                ' down.
                If contDuplicata = 3 Then
                    posX += 4
                    posX_Total += 6
                ElseIf contDuplicata = 4 Then
                    posY += 26
                    posX = 17
                    posX_Total = -447
                    contDuplicata = 0
                End If

                caneta.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
                caneta.DrawString(fatura.NumeroDupli, times7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))
                posX += 55
                ' Takes characters 8–9, 5–6 and 2–3, so a yyyy-MM-dd value prints as dd/MM/yy. A
                ' string shorter than 10 characters makes Substring throw
                ' ArgumentOutOfRangeException.
                caneta.DrawString(fatura.DataVenc.Substring(8, 2) & "/" & fatura.DataVenc.Substring(5, 2) & "/" & fatura.DataVenc.Substring(2, 2), times7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX, posY, pagina.Width, pagina.Height))

                ' Values are right-aligned so amounts of different lengths line up on their right
                ' edge.
                caneta.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Right
                caneta.DrawString(fatura.ValorDupli, times7, PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XRect(posX_Total, posY, pagina.Width, pagina.Height))

                ' Together with the earlier 55, each group advances posX by 138, the same step as
                ' posX_Total.
                posX += 28 + 55
                caneta.Alignment = PdfSharp.Drawing.Layout.XParagraphAlignment.Left
                posX_Total += 138
                ' The count is checked at the top of the next iteration, so a new row is started
                ' only when a fifth item actually exists.
                contDuplicata += 1
            Next
        End If
    End Sub

End Class
