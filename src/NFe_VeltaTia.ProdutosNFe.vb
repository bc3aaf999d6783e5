' Renders part of an NF-e print layout with PdfSharp: the product grid frame and its column
' headers, one striped row per product, the additional-data box, the print timestamp and the "page
' / total" labels. It also builds a one-page NFC-e test PDF. All methods share class fields: the
' cursor posX/posY, the current page `pagina`, the XGraphics `esquadro` and the XTextFormatter
' `caneta`. Each drawing step moves the cursor and leaves it for the next step.
' EscrevaEstruturaDadosProdutos_NFe drives the rows. It calls CrieNovaPagina_NFe and
' DesenheEstrutura_NFe whenever a page fills, then calls EscrevaDadosNumeracaoPaginas_NFe once all
' pages exist.
Option Strict Off
Imports MySql.Data.MySqlClient
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing.Layout
Imports System.ServiceModel

Partial Public Class NFe_VeltaTia
    Implements IDisposable

#Region "PDF"

#End Region

#Region "Classes"
#End Region

#Region "Declaração Variáveis"

#End Region


    ''' <summary>
    ''' Draws the products frame, its column tick marks and its header labels, starting just below
    ''' the current posY. The frame height depends on the page and on the duplicate count. On page 1
    ''' it is 260 for 1–4 duplicates, 238 for 5–8 and 215 for 9 or more. It stays 327 when the list
    ''' is Nothing or empty. Pages after the first always use 623.
    ''' </summary>
    Private Sub DesenheProdutos_NFe(duplicatas As List(Of NFeDuplicata), numeroPagina As Short)


        ' Saves the entry cursor, because the tick marks move posY and the title and labels are
        ' placed relative to the entry position.
        Dim posYAuxiliar As Short = posY
        Dim varHeight As Short = 327


        If Not duplicatas Is Nothing Then

            ' These ranges match the starting row positions 485, 510 and 535 used in
            ' EscrevaEstruturaDadosProdutos_NFe. The more duplicates there are, the lower the rows
            ' start and the shorter the frame.
            If duplicatas.Count > 0 And duplicatas.Count < 5 And numeroPagina = 1 Then
                varHeight = 260

            ElseIf duplicatas.Count > 4 And duplicatas.Count < 9 And numeroPagina = 1 Then


                varHeight = 238


            ElseIf duplicatas.Count > 8 And numeroPagina = 1 Then


                varHeight = 215

            End If

        End If


        ' This runs after the duplicate checks, so any later page overrides their result.
        If numeroPagina <> 1 Then

            varHeight = 623

        End If

        ' The frame top sits 21 points below the entry cursor and spans x 14 to 578, the same
        ' width as the additional-data box.
        posY += 21
        posX = 14
        esquadro.DrawRectangle(XPens.Black, New XRect(posX, posY, 564, varHeight))

        ' Thirteen short separators, each 2 to 15 points below the frame top, divide the header
        ' columns. The first is at x 50 and the last at x 547.
        posX += 36
        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)

        posX += 145

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)

        posX += 37
        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)
        'Esquerda Desenha     05

        posX += 28

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)
        'a2

        posX += 24

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)
        'a4

        posX += 20

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)
        'a6

        posX += 37

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)

        posX += 41

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)
        'Direita Desenha  a8

        posX += 42

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)

        posX += 36

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)
        'a12

        posX += 30

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)

        posX += 28

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)

        posX += 29

        esquadro.DrawLine(XPens.Black, posX, posY + 2, posX, posY + 15)

        ' From x 547, subtracting 533 returns to the frame's left edge at 14. The header rule is
        ' then drawn 17 points below the top across the full 564 width, and posY is restored.
        posY += 17
        posX -= 533
        esquadro.DrawLine(XPens.Black, posX, posY, posX + 564, posY)
        posY -= 17

        posX += 540

        ' The title lands 12 points (13.5 on later pages) below the entry cursor. That is above
        ' the frame top at entry + 21, so the caption sits outside the box.
        posY = posYAuxiliar
        If numeroPagina = 1 Then
            posY += 12
        Else
            posY += 13.5
        End If

        posX = 17
        caneta.DrawString("DADOS DO PRODUTO / SERVIÇO", Me.timesB7, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))
        posY -= 1.5


        ' Labels given narrow boxes (50, 40, 20 and 25 wide) are wrapped by XTextFormatter onto
        ' two lines. Those labels start at posY - 1 instead of posY + 2 so both lines fit under
        ' the header rule.
        posY += 12
        caneta.DrawString("  CÓDIGO PRODUTO", Me.timesB6, XBrushes.Black, New XRect(posX, posY - 1, 50, 16))
        posX += 44
        caneta.DrawString("  DESCRIÇÃO DO PRODUTO / SERVIÇO", Me.timesB6, XBrushes.Black, New XRect(posX, posY + 2, Me.pagina.Width, Me.pagina.Height))
        posX += 140
        caneta.DrawString("NCM/SH", Me.timesB6, XBrushes.Black, New XRect(posX, posY + 2, Me.pagina.Width, Me.pagina.Height))
        posX += 35
        caneta.DrawString("CSOSN", Me.timesB6, XBrushes.Black, New XRect(posX, posY + 2, Me.pagina.Width, Me.pagina.Height))
        posX += 28
        caneta.DrawString("CFOP", Me.timesB6, XBrushes.Black, New XRect(posX, posY + 2, Me.pagina.Width, Me.pagina.Height))
        posX += 25
        caneta.DrawString("UN", Me.timesB6, XBrushes.Black, New XRect(posX, posY + 2, Me.pagina.Width, Me.pagina.Height))
        posX += 27
        caneta.DrawString("QTD", Me.timesB6, XBrushes.Black, New XRect(posX, posY + 2, Me.pagina.Width, Me.pagina.Height))
        posX += 30
        caneta.DrawString("VALOR UNITÁRIO", Me.timesB6, XBrushes.Black, New XRect(posX, posY - 1, 50, 16))
        posX += 46
        caneta.DrawString("VALOR TOTAL", Me.timesB6, XBrushes.Black, New XRect(posX, posY - 1, 40, 16))
        posX += 36
        caneta.DrawString("B.C. ICMS", Me.timesB6, XBrushes.Black, New XRect(posX, posY + 2, 40, 16))
        posX += 39
        caneta.DrawString("VLR ICMS", Me.timesB6, XBrushes.Black, New XRect(posX, posY - 1, 20, 16))
        posX += 31
        caneta.DrawString("VLR IPI", Me.timesB6, XBrushes.Black, New XRect(posX, posY - 1, 20, 16))
        posX += 26
        caneta.DrawString("ALIQ. ICMS", Me.timesB6, XBrushes.Black, New XRect(posX, posY - 1, 25, 16))
        posX += 30
        caneta.DrawString("ALIQ. IPI", Me.timesB6, XBrushes.Black, New XRect(posX, posY - 1, 25, 16))
        ' On page 1 the method leaves posY at entry + 28.5 (12 - 1.5 + 12 + 6), and 1.5 more on
        ' later pages.
        posY += 6
    End Sub

    ''' <summary>
    ''' Draws the additional-data box at fixed page coordinates, ignoring where the cursor was. A
    ''' 564×55 box at y 732 is split at x 409: complementary information goes on the left and the
    ''' reserved area on the right.
    ''' </summary>
    Private Sub DesenheDadosAdicionais_NFe()
        Dim posYAuxiliar As Short
        posYAuxiliar = posY


        posY = 732
        posX = 14
        esquadro.DrawRectangle(XPens.Black, New XRect(posX, posY, 564, 55))


        posX += 395

        esquadro.DrawLine(XPens.Black, posX, posY, posX, posY + 55)

        posY = posYAuxiliar

        ' The title sits above the box at 723, while the column captions at 733 fall just inside
        ' its top edge at 732.
        posY = 723

        posX = 18
        caneta.DrawString("DADOS ADICIONAIS", Me.timesB7, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))
        posY += 10
        caneta.DrawString("INFORMAÇÕES COMPLEMENTARES ", Me.timesB7, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))
        posX += 395
        caneta.DrawString("RESERVADO AO FISCO", Me.timesB7, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))

        posY = 740
        posX = 17
        ' The complementary text wraps inside a 390×50 area under the captions. posY is left at
        ' 740 on return.
        caneta.DrawString(Me.NFeIDE.InformacoesComplementares, Me.times8, XBrushes.Black, New XRect(posX, posY, 390, 50))

    End Sub

    ''' <summary>
    ''' Writes the local print time at y 788, just below the additional-data box, which ends at 732
    ''' + 55 = 787.
    ''' </summary>
    Private Sub EscrevaTextoDataHora_NFe()

        Dim dtImpressão As Date = Date.Now
        ' Each part except the year is zero-padded to two digits, so day 5 gives "05" and hour 9
        ' minute 7 gives "09:07". Two spaces separate the date from the time.
        Dim dtDate As String = dtImpressão.Day.ToString.PadLeft(2, "0") + "/" + dtImpressão.Month.ToString.PadLeft(2, "0") + "/" + CStr(dtImpressão.Year) + "  " + dtImpressão.Hour.ToString.PadLeft(2, "0") + ":" + dtImpressão.Minute.ToString.PadLeft(2, "0") + ":" + dtImpressão.Second.ToString.PadLeft(2, "0")
        posY = 788
        posX = 18
        caneta.DrawString("DATA E HORA DA IMPRESSÃO:  " + dtDate, Me.timesB7, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))

    End Sub

    ''' <summary>
    ''' Writes "n  /  total" through each formatter in listaCanetas, where index i stands for page i
    ''' + 1. The first page's label sits at y 143 and every later page's label at y 96.
    ''' numeroTotalPaginas is used as it stands at call time.
    ''' </summary>
    Private Sub EscrevaDadosNumeracaoPaginas_NFe()

        For i As Integer = 0 To (listaCanetas.Count - 1)
            If i = 0 Then
                listaCanetas(i).DrawString((i + 1) & "  " & "/" & "  " & numeroTotalPaginas, Me.times10, XBrushes.Black, New XRect(206, 143, 100, 100))
            End If

            If i <> 0 Then
                listaCanetas(i).DrawString((i + 1) & "  " & "/" & "  " & numeroTotalPaginas, Me.times10, XBrushes.Black, New XRect(206, 96, 100, 100))
            End If

        Next


    End Sub

    ''' <summary>
    ''' Lays out one row per product and breaks pages by counting row units in contador. Pages are
    ''' limited by numeroProdutosPaginaUm on page 1 and by numeroProdutosPaginas afterwards. The
    ''' parity of contador picks the stripe colour: odd gives light gray and even gives white.
    ''' produtos must not be Nothing, since its Count is read directly.
    ''' </summary>
    Private Sub EscrevaEstruturaDadosProdutos_NFe(emitente As NFeEmitente,
                                                  Destinatario As NFeDestinatario,
                                                  transportador As NFeTransportador,
                                                  produtos As List(Of NFeProduto),
                                                  duplicatas As List(Of NFeDuplicata))

        Dim posXInicial As Short = 0
        Dim contador As Short = 0
        Dim paginaAtual As Short = 1
        Dim varTamanhoComplemento As Double = 0

        ' The first row starts at 415 with no duplicates. It starts at 485, 510 or 535 for 1–4,
        ' 5–8 or 9+ duplicates, matching the frame heights in DesenheProdutos_NFe.
        posY = 415
        posX = 20

        If Not duplicatas Is Nothing Then

            If duplicatas.Count > 0 And duplicatas.Count < 5 Then
                posY = 485

            ElseIf duplicatas.Count > 4 And duplicatas.Count < 9 Then
                posY = 510

            ElseIf duplicatas.Count > 8 Then

                posY = 535

            End If

        End If

        Dim varDesenhouRetangulo As Boolean

        For i As Integer = 0 To (produtos.Count - 1)

            varDesenhouRetangulo = False

            ' The check is "greater than", so a page may reach exactly its limit. A row that
            ' pushed contador past the limit on the previous pass triggers the break here. The new
            ' page's rows start at y 184 and contador restarts at 0, so the first row of every
            ' page is white.
            If paginaAtual = 1 And contador > numeroProdutosPaginaUm Then
                paginaAtual = paginaAtual + 1
                CrieNovaPagina_NFe()
                DesenheEstrutura_NFe(emitente, Destinatario, transportador, produtos, duplicatas, paginaAtual)
                posY = 184
                posX = 20
                contador = 0
            ElseIf paginaAtual > 1 And contador > numeroProdutosPaginas Then
                paginaAtual = paginaAtual + 1
                CrieNovaPagina_NFe()
                DesenheEstrutura_NFe(emitente, Destinatario, transportador, produtos, duplicatas, paginaAtual)
                posY = 184
                posX = 20
                contador = 0
            End If

            If contador Mod 2 <> 0 Then


                ' An empty or Nothing complement (VB string equality treats Nothing as "") is a
                ' single line. It counts 1 unit, advances 11 points and gets a 10-tall stripe,
                ' leaving a 1-point gap.
                If produtos(i).ComplementoProduto = "" Then
                    varTamanhoComplemento = 11
                    contador = contador + 1
                    varDesenhouRetangulo = True
                    esquadro.DrawRectangle(XPens.LightGray, XBrushes.LightGray, New XRect(posX - 4.95, posY - 1, 561.9, 10))
                Else
                    ' Each complement line counts as a unit toward the page limit, and the height
                    ' is 9.7 points per line. For example, a 40-character complement gives
                    ' trunc(40/29) + 1 = 2 lines, so contador grows by 2 and the stripe is 19.4
                    ' tall.
                    varTamanhoComplemento = CalculeAlturaLinha_NFe(produtos(i), times7)
                    contador += varTamanhoComplemento
                    varTamanhoComplemento = varTamanhoComplemento * 9.7

                    'a capa
                    If paginaAtual = 1 And contador <= numeroProdutosPaginaUm Then
                        varDesenhouRetangulo = True
                        esquadro.DrawRectangle(XPens.LightGray, XBrushes.LightGray, New XRect(posX - 4.95, posY - 1, 561.9, varTamanhoComplemento))
                        'a outras paginas
                    ElseIf paginaAtual > 1 And contador <= numeroProdutosPaginas Then
                        varDesenhouRetangulo = True
                        esquadro.DrawRectangle(XPens.LightGray, XBrushes.LightGray, New XRect(posX - 4.95, posY - 1, 561.9, varTamanhoComplemento))
                    Else
                        'Fim de linha
                        i = i - 1
                        ' This is the overflow case. i was stepped back, so Next revisits the same
                        ' product. Because contador already exceeds the limit, the check at the
                        ' top of the loop opens a new page before drawing it. Example with a
                        ' page-one limit of 20: contador 18 plus a 3-line complement gives 21.
                        ' Nothing is drawn, and the next pass starts page 2 with contador 0.
                        varDesenhouRetangulo = False

                    End If

                    ' A multi-line row can leave contador with either parity. Raising it to
                    ' even here makes the next row fall in the white branch, so the stripes keep
                    ' alternating.
                    If contador Mod 2 <> 0 Then contador += 1
                End If


            Else
                ' Same rules as the odd branch, but painted white.
                If produtos(i).ComplementoProduto = "" Then
                    varTamanhoComplemento = 11
                    contador = contador + 1
                    varDesenhouRetangulo = True

                    esquadro.DrawRectangle(XPens.White, XBrushes.White, New XRect(posX - 4.95, posY - 1, 561.9, 10))
                Else
                    varTamanhoComplemento = CalculeAlturaLinha_NFe(produtos(i), times7)
                    contador += varTamanhoComplemento
                    varTamanhoComplemento = varTamanhoComplemento * 9.7

                    'a capa
                    If paginaAtual = 1 And contador <= numeroProdutosPaginaUm Then
                        varDesenhouRetangulo = True
                        esquadro.DrawRectangle(XPens.White, XBrushes.White, New XRect(posX - 4.95, posY - 1, 561.9, varTamanhoComplemento))
                        'a outras paginas
                    ElseIf paginaAtual > 1 And contador <= numeroProdutosPaginas Then
                        varDesenhouRetangulo = True
                        esquadro.DrawRectangle(XPens.White, XBrushes.White, New XRect(posX - 4.95, posY - 1, 561.9, varTamanhoComplemento))
                    Else
                        'Fim de linha
                        i = i - 1
                        varDesenhouRetangulo = False
                    End If

                    ' This is the mirror of the odd branch. An even result is raised to odd so
                    ' the next row gets the gray stripe.
                    If contador Mod 2 = 0 Then contador += 1
                End If

            End If

            'Escreve os dados do produto se o retângulo foi desenhado
            If varDesenhouRetangulo = True Then EscrevaDadosProduto_NFe(produtos(i), posXInicial)


            ' Single-line rows advance 11 points. Drawn multi-line rows advance by lines × 9.7
            ' plus the 10 points EscrevaDadosProduto_NFe already added for the complement. On
            ' overflow the advance is discarded when the new page resets posY to 184.
            posY += varTamanhoComplemento
            ' Reset because EscrevaDadosProduto_NFe moves posX, and moves posXInicial through
            ' ByRef.
            posX = 20
            posXInicial = 0
            varDesenhouRetangulo = False
        Next

        ' Called only after the loop, when every page's formatter has been created.
        EscrevaDadosNumeracaoPaginas_NFe()

    End Sub

    ''' <summary>
    ''' Performs the same per-row stripe and page-fit step as the loop body, but reports through
    ''' ByRef: the row height, the drawn flag, contador and the loop index i. Decrementing i
    ''' therefore reaches the caller's loop. Odd rows use LightSteelBlue.
    ''' </summary>
    Private Sub DesenheRetanguloProduto_NFe(paginaAtual As Short, ByRef contador As Short, ByRef i As Integer, produto As NFeProduto, ByRef varHeight As Double, ByRef desenhouRetangulo As Boolean)

        If contador Mod 2 <> 0 Then

            If produto.ComplementoProduto = "" Then
                varHeight = 11
                contador = contador + 1
                desenhouRetangulo = True
                esquadro.DrawRectangle(XPens.LightSteelBlue, XBrushes.LightSteelBlue, New XRect(posX - 4.95, posY - 1, 561.9, 10))
            Else
                varHeight = CalculeAlturaLinha_NFe(produto, times7)
                contador += varHeight
                varHeight = varHeight * 9.7


                'a capa
                If paginaAtual = 1 And contador <= numeroProdutosPaginaUm Then
                    desenhouRetangulo = True
                    esquadro.DrawRectangle(XPens.LightSteelBlue, XBrushes.LightSteelBlue, New XRect(posX - 4.95, posY - 1, 561.9, varHeight))
                    'a outras paginas
                ElseIf paginaAtual > 1 And contador <= numeroProdutosPaginas Then
                    desenhouRetangulo = True
                    esquadro.DrawRectangle(XPens.LightSteelBlue, XBrushes.LightSteelBlue, New XRect(posX - 4.95, posY - 1, 561.9, varHeight))
                Else
                    'Fim de linha
                    i = i - 1
                    desenhouRetangulo = False

                End If

                ' Lowering instead of raising still flips parity, but leaves contador one below
                ' the lines used. For example, 3 + 2 lines = 5 becomes 4, so the next row takes
                ' the white branch.
                If contador Mod 2 <> 0 Then contador -= 1

            End If


        Else
            If produto.ComplementoProduto = "" Then
                varHeight = 11
                contador = contador + 1
                desenhouRetangulo = True
                esquadro.DrawRectangle(XPens.White, XBrushes.White, New XRect(posX - 4.95, posY - 1, 561.9, 10))
            Else
                varHeight = CalculeAlturaLinha_NFe(produto, times7)
                contador += varHeight
                varHeight = varHeight * 9.7

                'a capa
                If paginaAtual = 1 And contador <= numeroProdutosPaginaUm Then
                    desenhouRetangulo = True
                    esquadro.DrawRectangle(XPens.White, XBrushes.White, New XRect(posX - 4.95, posY - 1, 561.9, varHeight))
                    'a outras paginas
                ElseIf paginaAtual > 1 And contador <= numeroProdutosPaginas Then
                    desenhouRetangulo = True
                    esquadro.DrawRectangle(XPens.White, XBrushes.White, New XRect(posX - 4.95, posY - 1, 561.9, varHeight))
                Else
                    'Fim de linha
                    i = i - 1
                    desenhouRetangulo = False
                End If

                ' For example, 4 + 2 lines = 6 becomes 5, so the next row gets the steel-blue
                ' stripe.
                If contador Mod 2 = 0 Then contador -= 1

            End If

        End If

    End Sub

    ''' <summary>
    ''' Writes one product's fields on the row at the current posY, relative to the caller's posX of
    ''' 20. It moves posX and posY and returns the last right-aligned offset through posXAux.
    ''' </summary>
    Private Sub EscrevaDadosProduto_NFe(produto As NFeProduto,
                                        ByRef posXAux As Short)

        ' Alignment is set explicitly because the previous row left it Right.
        caneta.Alignment = XParagraphAlignment.Left


        ' Left-aligned columns start at x 20 (code), 51 (description), 197 (NCM), 239 (CST), 263
        ' (CFOP) and 289 (unit).
        caneta.DrawString(produto.CodigoProduto, Me.times8, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))

        posX += 31

        ' The description gets a 144-wide, 5-tall box, unlike the page-sized boxes of the other
        ' columns.
        caneta.DrawString(produto.Descricao, Me.times8, XBrushes.Black, New XRect(posX, posY, 144, 5))

        posX += 146
        caneta.DrawString(produto.NCM, Me.times8, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))

        posX += 42
        caneta.DrawString(produto.CST, Me.times8, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))

        posX += 24
        caneta.DrawString(produto.CFOP, Me.times8, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))

        posX += 26
        caneta.DrawString(produto.Unidade, Me.times8, XBrushes.Black, New XRect(posX, posY, Me.pagina.Width, Me.pagina.Height))

        ' Each right-aligned box starts at posXAux and is page-width wide, so a value ends at
        ' posXAux + pagina.Width. Successive columns end 40, 42, 36, 31, 28, 28 and 26 points
        ' further right. posXAux finishes at -24.
        posXAux = -255
        caneta.Alignment = XParagraphAlignment.Right


        caneta.DrawString(produto.Quantidade, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        posXAux = posXAux + 40
        caneta.DrawString(produto.ValorUnitario, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        posXAux = posXAux + 42
        caneta.DrawString(produto.ValorTotal, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        posXAux = posXAux + 36
        caneta.DrawString(produto.ICMS_Normal_BaseValor, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        posXAux = posXAux + 31
        caneta.DrawString(produto.ICMS_Normal_ValorICMS, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        posXAux = posXAux + 28
        caneta.DrawString(produto.ValorIPI, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        posXAux = posXAux + 28
        caneta.DrawString(produto.ICMS_Normal_Perc, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        posXAux = posXAux + 26
        caneta.DrawString(produto.AliqIPI, Me.times8, XBrushes.Black, New XRect(posXAux, posY, Me.pagina.Width, Me.pagina.Height))

        ''Caso tenha complemento entra aqui
        If produto.ComplementoProduto <> "" Then
            ' The complement goes 10 points lower, under the description at x 51, wrapped to 130
            ' wide. This posY change stays in effect for the caller's row advance.
            posY += 10
            posX = 51
            caneta.Alignment = XParagraphAlignment.Left
            caneta.DrawString(produto.ComplementoProduto, Me.times7, XBrushes.Black, New XRect(posX, posY, 130, Me.pagina.Height))
        End If


    End Sub

    ''' <summary>
    ''' Estimates the lines a complement needs at 29 characters per line: 0–28 characters give 1, 29
    ''' gives 2 and 60 gives 3. Callers only reach it with a non-empty complement, so .Length is not
    ''' read on Nothing.
    ''' </summary>
    Private Function CalculeAlturaLinha_NFe(produto As NFeProduto, tipoFonte As XFont) As Short

        Dim tamanhoString As Integer = produto.ComplementoProduto.Length

        Return Math.Truncate(tamanhoString / 29) + 1

    End Function

#Region "QRCode"


    ''' <summary>
    ''' Tells the JIT compiler not to inline or optimize this method.
    ''' </summary>
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining Or Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Public Sub GeraNFCeTeste(Optional ByVal varModeloCab As TipoCabechalhoNFCe = TipoCabechalhoNFCe.LogoEsquerdo, Optional varContigencia As Boolean = False)

        ' When no PDF path is set, it is derived from the XML path with the extension swapped. If
        ' that is also empty, a fixed file under Path_Conector is used.
        If Me.Conector.Path_DocumentoPDF = "" Then

            If Me.Conector.Path_DocumentoXML <> "" Then
                ' The extension is replaced by .pdf whatever its letter case.
                Me.Conector.Path_DocumentoPDF = System.IO.Path.ChangeExtension(Me.Conector.Path_DocumentoXML, ".pdf")
            Else
                Me.Conector.Path_DocumentoPDF = Me.Conector.Path_Conector + "\Conector\Arquivos\PDF\NFC-e-Teste.pdf"
            End If

        End If

        ' Resets the page count and starts a new document in the shared field, replacing any
        ' previous one.
        numeroTotalPaginas = 0
        vPDFDocNFCe = New PdfDocument
        Dim arquivo As String = Me.Conector.Path_DocumentoPDF

        Try
            ' Any existing file is deleted first. Every exception, including a missing file, is
            ' swallowed, so the method continues either way.
            Kill(arquivo)
        Catch ex As Exception
        End Try

        ' An enum value other than these three draws no header.
        If varModeloCab = TipoCabechalhoNFCe.LogoEsquerdo Then
            CrieCabecalhoNFCe01()
        ElseIf varModeloCab = TipoCabechalhoNFCe.LogoCenter Then
            CrieCabecalhoNFCe02()
        ElseIf varModeloCab = TipoCabechalhoNFCe.SemLogo Then

            CrieCabecalhoNFCe03()
        End If

        vPDFDocNFCe.Info.Title = "NFC-e"

        '*** NÃO ALTER OS PARÂMETROS DA PÁGINA A SEGUIRA ***
        pagina = vPDFDocNFCe.AddPage()
        ' 222×400 points, about 78 mm wide, which gives a narrow receipt-sized page.
        pagina.Width = 222
        pagina.Height = 400

        ' Rebinds the shared esquadro and caneta to this page, so all following drawing lands on
        ' it.
        esquadro = XGraphics.FromPdfPage(pagina)

        caneta = New XTextFormatter(esquadro)

        ' **** CAPA DA NF-E ****

        Dim texto As String = ""
        Dim numeroPagina As Long = 0
        Dim varRetangulo As New PdfSharp.Drawing.XRect(1, 1, 212, 15)

        ' Draws 21 boxes for j = -10, -8, …, 30. Each 212×15 box is placed at X = j and 20 points
        ' below the previous one, starting at y 1. Each is labelled with its offset and outlined
        ' with varPen.
        For j As Integer = -10 To 30 Step 2
            varRetangulo.X = j
            texto = "Margem : " + j.ToString
            caneta.DrawString(texto, Me.fonteNormal, XBrushes.Black, varRetangulo, XStringFormats.TopLeft)
            esquadro.DrawRectangle(Me.varPen, varRetangulo)
            varRetangulo.Y += 20
        Next

        ' The document is written to the resolved path only after all drawing is done.
        cFile.MKDirSub(arquivo, False)
        vPDFDocNFCe.Save(arquivo)


    End Sub

#End Region


End Class
