' Draws two sections of a printed NF-e page with PdfSharp: the tax-calculation totals block and
' the carrier block. Both methods share the drawing state of the partial class: the cursor fields
' posX and posY, esquadro for rectangles and grid lines, caneta for text, and pagina for text-box
' sizes. DesenheImposto_NFe places its block at an absolute height chosen from the number of
' duplicatas. It leaves posY on its last row of values. DesenheTransportador_NFe starts from that
' posY, so it must be called right after the tax block or it lands in the wrong place.
Imports System.Data.SqlClient
Imports System.Runtime.CompilerServices
Imports MessagingToolkit.QRCode.Codec
Imports Newtonsoft.Json
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Partial Public Class NFe_VeltaTia
    Implements IDisposable

#Region "Métodos de Impressão"

    ''' <summary>
    ''' Draws the tax box in two passes: first the bordered grid, then the 12 captions and 12 totals
    ''' in two rows of six.
    ''' </summary>
    Private Sub DesenheImposto_NFe(ByVal duplicatas As List(Of NFeDuplicata), ByVal numeroPagina As Short)
        Dim x As Integer
        Dim y As Short = posY

        ' The box top moves down with the number of duplicatas, matching the height used by the
        ' block above it. Nothing or 0 gives 287, 1–4 gives 358, 5–8 gives 384, and 9 or more
        ' gives 409.
        posY = 287
        If duplicatas IsNot Nothing Then
            If duplicatas.Count > 0 And duplicatas.Count < 5 Then
                posY = 358
            ElseIf duplicatas.Count > 4 And duplicatas.Count < 9 Then
                posY = 384
            ElseIf duplicatas.Count > 8 Then
                posY = 409
            End If
        End If
        posX = 14
        ' The outer frame is 564 wide and 41 tall, starting at x=14.
        esquadro.DrawRectangle(XPens.Black, New XRect(posX, posY, 564, 41))

        ' Each step puts a column divider at x = 97, 189, 283, 383 and 475, giving six cells per
        ' row.
        posX += 83
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 41)
        posX += 92
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 41)
        posX += 94
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 41)
        posX += 100
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 41)
        posX += 92
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 41)
        posY += 21
        ' 475 − 461 brings posX back to the left edge at 14, so the horizontal line at mid-height
        ' (top + 21) splits the box into two rows.
        posX -= 461
        esquadro.DrawLine(XPens.Black, posX, posY, posX + 564, posY)

        posY = y
        ' The caption heights mirror the box heights minus about 9, so the section title sits just
        ' above the frame. For example, 1–4 duplicatas puts the title at 349 over a box at 358.
        posY = 278
        If duplicatas IsNot Nothing Then
            If duplicatas.Count > 0 And duplicatas.Count < 5 Then
                posY = 349
            ElseIf duplicatas.Count > 4 And duplicatas.Count < 9 Then
                posY = 374
            ElseIf duplicatas.Count > 8 Then
                posY = 400
            End If
        End If
        posX = 17
        caneta.DrawString("CÁLCULO DO IMPOSTO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

        ' Captions sit 11 below the title and start 3 points inside each cell. Their x steps (83,
        ' 93, 92, 101, 92) roughly follow the divider spacing.
        posY += 11
        caneta.DrawString("BC ICMS", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 83
        caneta.DrawString("VALOR ICMS", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 93
        caneta.DrawString("BC ICMS SUBSTITUIÇÃO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 92
        caneta.DrawString("VALOR ICMS SUBS", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 101
        caneta.DrawString("VLR IMP. IMPORTAÇÃO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 92
        caneta.DrawString("VLR TOTAL DOS PRODUTOS", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

        posY += 21
        ' Returns from the last column (x=478) to x=17 for the second caption row, 21 lower.
        posX -= 461
        caneta.DrawString("VALOR FRETE", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 83
        caneta.DrawString("VALOR SEGURO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 93
        caneta.DrawString("VALOR DESCONTO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 92
        caneta.DrawString("OUTRAS DESP. ACESSÓRIAS", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 101
        caneta.DrawString("VALOR IPI", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 92
        caneta.DrawString("VALOR TOTAL DA NOTA", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

        ' Moves up from the second caption row so the first row of values falls between the two
        ' caption rows.
        posY -= 12.5
        ' With right alignment, each value's right edge is x plus the page width, so these
        ' negative offsets place text against the right side of each cell. The x values run −502,
        ' −410, −316, −216, −124, −22.
        x = -502
        caneta.Alignment = XParagraphAlignment.Right
        caneta.DrawString(NFeTotalizador.BaseICMS, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 92
        caneta.DrawString(NFeTotalizador.ValorICMS, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 94
        caneta.DrawString(NFeTotalizador.BaseICMSSubs, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 100
        caneta.DrawString(NFeTotalizador.ValorICMSSubs, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 92
        caneta.DrawString(NFeTotalizador.ValorImpImp, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 102
        caneta.DrawString(NFeTotalizador.ValorTotalProd, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))

        ' The second row of values sits 20 below the first and reuses the same x offsets.
        posY += 20
        x = -502
        caneta.DrawString(NFeTotalizador.ValorFrete, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 92
        caneta.DrawString(NFeTotalizador.ValorSeguro, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 94
        caneta.DrawString(NFeTotalizador.ValorDesconto, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 100
        caneta.DrawString(NFeTotalizador.ValorOutrasDespesas, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 92
        caneta.DrawString(NFeTotalizador.ValorIPI, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))
        x += 102
        caneta.DrawString(NFeTotalizador.ValorTotalNota, times9, XBrushes.Black, New XRect(x, posY, pagina.Width, pagina.Height))

        ' caneta is shared with the rest of the page drawing, so its alignment is set back to
        ' left. Otherwise later text would keep the right alignment.
        caneta.Alignment = XParagraphAlignment.Left

    End Sub

    ''' <summary>
    ''' Draws the carrier frame and captions, then its data only when a transportador is given. For
    ''' Nothing, the empty labelled box is still printed.
    ''' </summary>
    Private Sub DesenheTransportador_NFe(ByVal transportador As NFeTransportador)
        ' Keeps the incoming posY because the frame is drawn lower and the captions are then
        ' measured from this same starting point.
        Dim y As Short = posY

        ' The frame top is 24.5 below the cursor left by the tax block.
        posY += 24.5
        posX = 14
        esquadro.DrawRectangle(XPens.Black, New XRect(posX, posY, 564, 41))

        ' Full-height dividers go at x=230 and x=469. The dividers at 338, 414 and 449 cover only
        ' the upper 23-point row (freight mode, RNTC, plate, UF).
        posX += 216
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 41)
        posX += 108
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 23)
        posX += 76
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 23)
        posX += 35
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 23)
        posX += 20
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 41)
        posY += 23
        posX -= 25
        ' 469 − 25 = 444 gives the lower-row divider between municipality and UF, drawn from the
        ' mid line down the last 18 points.
        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 18)
        ' 444 − 430 returns to x=14 for the horizontal line across the full width at mid-height.
        posX -= 430
        esquadro.DrawLine(XPens.Black, posX, posY, posX + 564, posY)

        posY = y

        ' The title is 14 below the saved cursor and the first caption row 25 below it. These sit
        ' above the frame, which starts at +24.5.
        posY += 14
        posX = 17
        caneta.DrawString("TRANSPORTADOR / VOLUMES TRANSPORTADOS", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posY += 11
        caneta.DrawString("RAZÃO SOCIAL", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 216
        caneta.DrawString("FRETE POR CONTA", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 108
        caneta.DrawString("CÓDIGO RNTC", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 76
        caneta.DrawString("PLACA", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 35
        caneta.DrawString("UF", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 21
        caneta.DrawString("CNPJ / CPF", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))

        posY += 22
        ' 473 − 456 returns to x=17 for the second caption row, 22 lower.
        posX -= 456
        caneta.DrawString("ENDEREÇO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 216
        caneta.DrawString("MUNICÍPIO", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 214
        caneta.DrawString("UF", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        posX += 26
        caneta.DrawString("INSCRIÇÃO ESTADUAL", timesB7, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        ' Steps back 11 so the first data row falls between the caption rows: saved cursor + 36,
        ' then +56 for the second row.
        posY -= 11

        If transportador IsNot Nothing Then
            posX = 17
            caneta.DrawString(transportador.Nome, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 233
            ' ModoFrete is compared as text and printed with its matching description. Values
            ' other than 0–4 and 9 print nothing in this cell.
            If CStr(transportador.ModoFrete) = "0" Then
                caneta.DrawString(transportador.ModoFrete & " - Por conta do emitente", times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            End If
            If CStr(transportador.ModoFrete) = "1" Then
                caneta.DrawString(transportador.ModoFrete & " - Por conta do destinatário", times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            End If
            If CStr(transportador.ModoFrete) = "2" Then
                caneta.DrawString(transportador.ModoFrete & " - Por conta de terceiros", times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            End If
            If CStr(transportador.ModoFrete) = "3" Then
                caneta.DrawString(transportador.ModoFrete & " - Transporte Próprio - emitente", times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            End If
            If CStr(transportador.ModoFrete) = "4" Then
                caneta.DrawString(transportador.ModoFrete & " - Transporte Próprio - destinatário", times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            End If
            If CStr(transportador.ModoFrete) = "9" Then
                caneta.DrawString(transportador.ModoFrete & " - Sem frete", times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            End If
            ' The data x positions line up with the captions above, for example 342 for RNTC and
            ' 474 for the CNPJ / CPF column.
            posX = 342
            caneta.DrawString(transportador.RNTC, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 416
            caneta.DrawString(transportador.Placa, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 452
            caneta.DrawString(transportador.UFTransportador, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 474
            caneta.DrawString(transportador.CNPJ, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 17
            posY += 20
            caneta.DrawString(transportador.Endereco, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            posX = 233
            caneta.DrawString(transportador.Municipio, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
            ' The same UFTransportador value appears again under the lower-row UF caption at
            ' x=448.
            posX = 448
            caneta.DrawString(transportador.UFTransportador, times8, XBrushes.Black, New XRect(posX, posY, pagina.Width, pagina.Height))
        End If

        If NFeVolumes.Count > 0 Then
        End If
    End Sub
#End Region

End Class
