' Renders an HTML template into a PDF with PdfSharp. Named divs ("config", "cabecalho", "corpo")
' are parsed with HtmlAgilityPack, and their child elements are drawn in order: spans as text, img
' as pictures, hr as outlined bars, and table as rows bound to DataTables. One shared rectangle,
' vgRetanguloAtual, acts as a cursor. Each drawing call moves it according to a RecPosition mode,
' and a top beyond the page limit makes a new page, which runs the config and header divs again.
' The gfx/tf pair draws on the current page, so a page must exist before drawing; Imprime_Div
' calls PDFNew when gfx is Nothing. The result is saved to a path or stream, opened with the
' default application, or sent to an external print executable.
Imports System.IO
Imports HtmlAgilityPack
Imports PdfSharp.Drawing
Imports PdfSharp.Drawing.Layout
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO


Public Class cPDF
    ''' <summary>
    ''' The document being built or modified. It is Nothing until PDFNew or PDFLoad runs, and
    ''' DocTitulo and every page call depend on it.
    ''' </summary>
    Public varDocument As PdfDocument
    Dim varPage As PdfPage
    ''' <summary>
    ''' Graphics for the page held in varPage. A new one is made whenever a page is added, loaded or
    ''' selected. PDFSave and PDFSaveStream return False while it is Nothing.
    ''' </summary>
    Dim gfx As XGraphics
    ''' <summary>
    ''' Text formatter built over gfx. It is recreated together with gfx each time, because it draws
    ''' through the graphics object it was constructed with.
    ''' </summary>
    Dim tf As XTextFormatter
    ''' <summary>
    ''' Filled only by PDFOpen, with the exception message when the file cannot be launched.
    ''' </summary>
    Public Mensagem As String = ""
    ''' <summary>
    ''' Set by PDFOpen to the saved path, and only after PDFSave succeeds.
    ''' </summary>
    Public PathPDF As String = ""
    ''' <summary>
    ''' Every page-creating method sets this to the current page's number, and vgTotalPaginas to the
    ''' document's page count at that moment.
    ''' </summary>
    Dim vgPaginaAtual As Integer = 0
    ''' <summary>
    ''' Set by PosicionaRectanguloAtual when the cursor top passes the page limit.
    ''' Imprime_DataTableNode reads it to break pages between rows. Only A4 and Bobina recompute it;
    ''' for Etiqueta it keeps whatever value it last had.
    ''' </summary>
    Dim vgNovaPagina As Boolean = False
    Dim vgTotalPaginas As Integer = 0

    ''' <summary>
    ''' When True, text and images also get a thin outline of their rectangle. ConfigDiv sets it
    ''' from "#design".
    ''' </summary>
    Public _ModoDesign As Boolean = False
    ''' <summary>
    ''' Chooses the page sizing in PDFAddPage/PDFLoad and the overflow test. ConfigDiv can change it
    ''' while a page is being created.
    ''' </summary>
    Public _TipoPapel As TipoPapel = TipoPapel.A4
    ''' <summary>
    ''' Usable page height in points. A4 pages are created 102 taller, Bobina 30 taller, and
    ''' Etiqueta exactly this tall. With the default 740, an A4 page is 842 points high and
    ''' overflows once a top exceeds 740 - 40 = 700.
    ''' </summary>
    Dim _varHeight As Long = 740
    ''' <summary>
    ''' Page width, used only for Etiqueta pages. It stays 0 unless the config div supplies
    ''' "#paginaW".
    ''' </summary>
    Dim _varWidth As Long = 0
    ''' <summary>
    ''' Bottom margin subtracted from _varHeight in the A4 overflow test only. Bobina ignores it.
    ''' </summary>
    Dim _vMargemR As Long = 40

    ''' <summary>
    ''' Cursor holding the last placed rectangle. Relative modes are offsets from its edges, and
    ''' PDFAddPage resets it to all zeros at the top-left.
    ''' </summary>
    Public vgRetanguloAtual As XRect

    ''' <summary>
    ''' Base font for spans: Arial 10, regular, black (set in Fontes_Padroes). Imprime_NodeId clones
    ''' it for every span, so style changes never accumulate here.
    ''' </summary>
    Public objTextSpan As New PDF_Text() '---> Fonte Livre ---
    ''' <summary>
    ''' Font of the span currently being printed. PDFBreakWord_Cut and PDFCalc_Height measure with
    ''' it, so it must be prepared before they are called.
    ''' </summary>
    Public objTextImp As New PDF_Text() '----> Fonte de Impressão ---
    ''' <summary>
    ''' Path of the template file. Imprime_Div and GetConfig re-read the whole file on every call.
    ''' </summary>
    Public HTMLMascara As String = ""
#Region "DataTables Impressão"
    ''' <summary>
    ''' Data sources for table nodes. A table's id is matched against TableName. When nothing
    ''' matches, a table is used only if the list holds exactly one.
    ''' </summary>
    Public DatatableObj As New List(Of DataTable)
#End Region
#Region "Json Values Objs"
    ''' <summary>
    ''' Source of values for span ids that start with "&amp;", and for "#" ids that are not
    ''' predefined tokens.
    ''' </summary>
    Public JSonObj As New cJSon()
#End Region

    Private Sub _Exemplos()

    End Sub
    ''' <summary>
    ''' Maps exact, case-sensitive tokens to date, time or page text; any other id yields "", which
    ''' sends Imprime_NodeId to the JSON lookup. Page numbers are two-digit padded: on page 3 of 12,
    ''' "#PagExtenso" gives "Página 03 de 12". vgTotalPaginas is the count when the current page was
    ''' created, so "#Paginas" on the first page reads "01" even if more pages follow.
    ''' </summary>
    Private Function DadosPreDefinidos(varConteudo As String) As String
        If varConteudo = "#DataExtenso" Then
            Return Date.Now.ToLongDateString
        ElseIf varConteudo = "#Data" Then
            Return Format(Date.Now, "dd/MM/yyyy")
        ElseIf varConteudo = "#DataHora" Then
            Return Format(Date.Now, "dd/MM/yyyy HH:mm:ss")
        ElseIf varConteudo = "#Hora" Then
            Return Format(Date.Now, "HH:mm:ss")
        ElseIf varConteudo = "#Pagina" Then
            Return Format(vgPaginaAtual, "00")
        ElseIf varConteudo = "#Paginas" Then
            Return Format(vgTotalPaginas, "00")
        ElseIf varConteudo = "#Pag+1" Then
            Return Format(vgPaginaAtual + 1, "00")
        ElseIf varConteudo = "#PagExtenso" Then
            Return "Página " & Format(vgPaginaAtual, "00") & " de " & Format(vgTotalPaginas, "00")
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' The cursor starts as an empty rectangle, and the span font gets its defaults before any
    ''' template is read.
    ''' </summary>
    Public Sub New()
        cFontResolver.Registra()
        vgRetanguloAtual = New XRect(0, 0, 0, 0)
        Fontes_Padroes()
    End Sub
    Private Sub Fontes_Padroes()
        'Fontes Padrão Sistema
        objTextSpan.FontName = "Arial"
        objTextSpan.FontSize = 10
        objTextSpan.FontStyle = XFontStyleEx.Regular
        objTextSpan.FontColor = New XSolidBrush(XBrushes.Black)
    End Sub

    ''' <summary>
    ''' Replaces any previous document. The first page goes through PDFAddPage, so the config and
    ''' header divs of HTMLMascara are already printed on it. vHeight only affects Bobina and
    ''' Etiqueta pages.
    ''' </summary>
    Public Sub PDFNew(Optional ByVal vHeight As Integer = 0)
        varDocument = New PdfDocument
        PDFAddPage(vHeight)
    End Sub
    ''' <summary>
    ''' Switches drawing to an existing page by zero-based index. It disposes the current gfx first,
    ''' so a page must already be active. The cursor and the page counters are left unchanged, so
    ''' "#Pagina" still shows the last created page.
    ''' </summary>
    Public Sub PDFSetPage(ByVal varPagina As Integer)

        gfx.Dispose()

        varPage = varDocument.Pages(varPagina)
        gfx = XGraphics.FromPdfPage(varPage)
        tf = New XTextFormatter(gfx)

    End Sub
    ''' <summary>
    ''' Reopens an existing PDF for modification and continues drawing on its last page. Otherwise
    ''' it creates a single page sized like PDFAddPage does, but without running the config or
    ''' header divs and without a height override. Neither branch resets the cursor.
    ''' </summary>
    Public Sub PDFLoad(varMap As String)

        If File.Exists(varMap) = True Then
            'Existe Arquivo PDF no Caminho - caso seja colocado em máquinas diferentes
            'Duas situações tem que ser tratadas
            'XXXX.pdf se for carregar documento à ser impresso sem considerar mais 102 de margem
            'XXXX.html se for carregar sem este procedimento
            varDocument = PdfReader.Open(varMap, PdfDocumentOpenMode.Modify)
            ' Drawing on the last page lets new content follow what the file already holds, and
            ' both counters become the file's page count.
            varPage = varDocument.Pages(varDocument.Pages.Count - 1)
            gfx = XGraphics.FromPdfPage(varPage)
            tf = New XTextFormatter(gfx)
            vgPaginaAtual = varDocument.PageCount
            vgTotalPaginas = varDocument.PageCount
        Else
            'Não existe Arquivo PDF no Caminho, cria um novo
            varDocument = New PdfDocument
            varPage = varDocument.AddPage
            ' A4 height by default; the two checks below override it for the other paper types.
            varPage.Height = _varHeight + 102

            If _TipoPapel = TipoPapel.Bobina Then
                'Página em Bobina
                varPage.Height = _varHeight + 30 '---> bobina para impressoras fiscais
                varPage.Width = 220 '---> bobina para impressoras fiscais
            Else
                'Pagina em Formato A4
            End If
            If _TipoPapel = TipoPapel.Etiqueta Then
                varPage.Height = _varHeight
                varPage.Width = _varWidth
            End If

            gfx = XGraphics.FromPdfPage(varPage)
            tf = New XTextFormatter(gfx)
            vgPaginaAtual = varDocument.PageCount
            vgTotalPaginas = varDocument.PageCount
        End If


    End Sub
    ''' <summary>
    ''' Order matters here. The cursor is reset and the page is added, then the config div runs,
    ''' since it may change paper type and sizes. Only then is the page sized from those settings,
    ''' the graphics rebuilt if needed, the counters updated and the header printed.
    ''' </summary>
    Public Sub PDFAddPage(Optional ByVal vHeight As Integer = 0)
        vgRetanguloAtual = New XRect(0, 0, 0, 0)
        varPage = varDocument.AddPage
        gfx = XGraphics.FromPdfPage(varPage)
        tf = New XTextFormatter(gfx)
        ' Height as created, so a later resize can be detected and the graphics rebuilt.
        Dim vAlturaGfx As Double = varPage.Height.Point

        ' The "config" id is diverted to ConfigDiv by the node overload of Imprime_Div. If
        ' HTMLMascara does not exist, nothing changes.
        Imprime_Div("config") 'Impressão preventiva do definição de parametros

        ' With the default _varHeight of 740, this gives 842 points.
        varPage.Height = _varHeight + 102

        If _TipoPapel = TipoPapel.Bobina Then
            'Página em Bobinas
            varPage.Height = _varHeight + 30 '---> Para impressoras Fiscais
            ' A nonzero vHeight replaces the computed height, e.g. 500 gives a 500-point Bobina
            ' page.
            If vHeight <> 0 Then varPage.Height = vHeight '---> altura capturada de Div existente no HTML
            varPage.Width = 220 '---> Para impressoras Fiscais
        Else
            'Pagina em Formato A4
        End If
        If _TipoPapel = TipoPapel.Etiqueta Then
            'Página em Etiquetas
            varPage.Height = _varHeight '--> no modo etiqueta não soma 102 da margem se receber comando para considerar está margem
            If vHeight <> 0 Then varPage.Height = vHeight '---> altura capturada de Div existente no HTML
            varPage.Width = _varWidth
        End If

        ' The graphics keep the height they were made with: a page resized above gets new ones.
        If varPage.Height.Point <> vAlturaGfx Then
            gfx.Dispose()
            gfx = XGraphics.FromPdfPage(varPage)
            tf = New XTextFormatter(gfx)
        End If

        ' Both counters equal the page count at creation time. Earlier pages keep the values they
        ' were drawn with.
        vgPaginaAtual = varDocument.PageCount
        vgTotalPaginas = varDocument.PageCount

        ' A4 and Etiqueta repeat the "cabecalho" div on every page; Bobina prints it only on the
        ' first.
        If _TipoPapel <> TipoPapel.Bobina Then
            'No caso de Papel tipo Bobinas, só imprime o Cabeçalho uma unica vez
            Imprime_Div("cabecalho") 'Impressão preventiva do cabeçalho
        Else
            If varDocument.PageCount = 1 Then Imprime_Div("cabecalho") 'Impressão preventiva do cabeçalho
        End If

    End Sub


    ''' <summary>
    ''' A path ending in ".html" is saved beside it with ".PDF", e.g. "rel.html" becomes "rel.PDF".
    ''' cFile.MKDirSub is called on the target path before saving. Any exception from the save is
    ''' swallowed and reported as False.
    ''' </summary>
    Public Function PDFSave(varPatch As String) As Boolean
        Dim vPDFPatch As String = varPatch
        If cFormat.Rigth(vPDFPatch.ToLower, 5) = ".html" Then
            vPDFPatch = vPDFPatch.Replace(".html", ".PDF")
        End If

        If IsNothing(gfx) Then
            PDFSave = False
            Exit Function
        End If

        cFile.MKDirSub(vPDFPatch, False)
        gfx.Save()
        Try
            varDocument.Save(vPDFPatch)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Same as PDFSave, without path handling. Returns False if no page was ever created or if
    ''' writing to the stream throws.
    ''' </summary>
    Public Function PDFSaveStream(stream As System.IO.Stream) As Boolean
        If IsNothing(gfx) Then
            PDFSaveStream = False
            Exit Function
        End If
        gfx.Save()
        Try
            varDocument.Save(stream)
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Optionally saves first, then starts the file through the operating system's file
    ''' association. With varPDFSave False, the file must already exist at the converted path. A
    ''' failed launch stores the exception text in Mensagem.
    ''' </summary>
    Public Function PDFOpen(varArquivoPDF As String, Optional varPDFSave As Boolean = True) As Boolean
        Dim vPDFPatch As String = varArquivoPDF
        If cFormat.Rigth(vPDFPatch.ToLower, 5) = ".html" Then
            vPDFPatch = vPDFPatch.Replace(".html", ".PDF")
        End If
        If varPDFSave Then
            If PDFSave(vPDFPatch) = False Then Return False
            PathPDF = vPDFPatch
        End If

        '---- verificar OS e configurar processador padrão de PDF
        Try
            System.Diagnostics.Process.Start(vPDFPatch)
        Catch ex As Exception
            Mensagem = ex.Message
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns a status text rather than a Boolean, with "Impressão OK" on success. The executable
    ''' is looked for under App_Path() first, then at a fixed folder. The PDF is copied under a
    ''' random name into App_Path()\PDFs, after cFile.KillDirectory is called on that folder, and
    ''' the copy is what gets printed.
    ''' </summary>
    Public Function PDFPrint(varArquivoPDF As String, Optional varPDFSave As Boolean = False, Optional varImpressora As String = "") As String
        Dim vPDFPatch As String = varArquivoPDF
        If cFormat.Rigth(vPDFPatch.ToLower, 5) = ".html" Then
            vPDFPatch = vPDFPatch.Replace(".html", ".PDF")
        End If

        If varPDFSave Then
            If PDFSave(vPDFPatch) = False Then Return "Erro ao salvar PDF."
        End If

        Dim varExecutavel As String = App_Path() & "\P.Auxiliares\SumatraPDF\" & "PDFView.exe"
        If File.Exists(varExecutavel) = False Then
            varExecutavel = "C:\VeltaTia\P.Auxiliares\SumatraPDF\" & "PDFView.exe"
            If File.Exists(varExecutavel) = False Then
                Return "Impressor não instalado." & vbCrLf & "\P.Auxiliares\SumatraPDF\PDFView.exe"
            End If
        End If


        If File.Exists(vPDFPatch) = False Then
            Return "PDF não localizado " & vbCrLf & vPDFPatch
        End If

        '--- Gerar uma copia renomeada do PDF para impressão ---
        Dim varPathTMP As String = App_Path() & "\PDFs"
        ' The print copy needs this folder. If it cannot be created, printing stops with this
        ' message.
        If cFile.MKDirSub(varPathTMP, False) = False Then Return "Sem pasta PDF's"
        cFile.KillDirectory(varPathTMP, False)
        Dim varRandom As String = cFuncoes.GeraBigKeyString(10, False)
        FileCopy(vPDFPatch, varPathTMP & "\Imprimir-" & varRandom & ".PDF")
        vPDFPatch = varPathTMP & "\Imprimir-" & varRandom & ".PDF"


        Try
            Dim vbi As New System.Diagnostics.ProcessStartInfo
            vbi.FileName = varExecutavel
            ' Both values are wrapped in double quotes. An empty printer name is still passed, as
            ' an empty quoted argument.
            vbi.Arguments = " " & """" & vPDFPatch & """" & " " & """" & varImpressora & """"
            vbi.WindowStyle = ProcessWindowStyle.Hidden
            ' The process gets 2000 ms before its handle is disposed. Disposing releases the
            ' handle only; it does not end the process.
            Using vProcesso As System.Diagnostics.Process = System.Diagnostics.Process.Start(vbi)
                cFuncoes.TempoMilisec(2000, False)
            End Using

        Catch ex As Exception
            Return "Problemas ao imprimir PDF." & vbCrLf & ex.Message & vbCrLf & vPDFPatch
        End Try

        Return "Impressão OK"

    End Function

    ''' <summary>
    ''' Reads and writes the Info title of varDocument, so a document must already exist.
    ''' </summary>
    Public Property DocTitulo() As String
        Get
            Return varDocument.Info.Title
        End Get
        Set(ByVal Value As String)
            varDocument.Info.Title = Value
        End Set
    End Property

#Region "Funções e Procedimentos Auxliares"
    ''' <summary>
    ''' Maps the CSS position keyword to this class's own placement modes, not CSS semantics:
    ''' absolute→Absoluto, sticky→RelativoTop, initial→RelativoLeft, inherit→RelativoAll,
    ''' fixed→Fixa. Anything else, including a missing style, "static" or "relative", becomes
    ''' ProximaLinha.
    ''' </summary>
    Private Function GetRecPosition(vNode1 As HtmlNode) As RecPosition

        Dim varPosition As String = cHTML.GetStyleValue(vNode1, "position", "")
        Dim vPosicao As RecPosition = RecPosition.ProximaLinha

        'absolute - A posição do elemento é especificada em relação ao seu primeiro ancestral posicionado (um ancestral que não seja static). No entanto, se não houver ancestrais posicionados, o fator coluna da página.
        'sticky - A posição é especificada em relação ao fluxo do bloco; a posição corresponde a uma compensação do valor definido em relação ao ancestral posicionado mais próximo formatado em bloco ou ao contêiner rolável mais próximo
        '        independentemente do ancestral não ser posicionado ou de a posição ser horizontal, vertical ou ambos. (Somente Firefox.)
        'initial - Define este valor à posição default. Leia mais sobre valores default.
        'inherit - A posição do elemento é especificada em relação ao seu elemento pai.
        'fixed - A posição do elemento é especificada em relação à janela do navegador e não é afetada pela rolagem no nível do documento.
        'static - (Padrão) Apresenta o sistema de posicionamento estático do HTML, ou seja, o elemento adota sua posição normal no fluxo do documento. As propriedades de deslocamento não se aplicam.
        'relative - A posição do elemento é especificada em relação à sua posição padrão.

        If varPosition = "absolute" Then vPosicao = RecPosition.Absoluto
        If varPosition = "sticky" Then vPosicao = RecPosition.RelativoTop
        If varPosition = "initial" Then vPosicao = RecPosition.RelativoLeft
        If varPosition = "inherit" Then vPosicao = RecPosition.RelativoAll
        If varPosition = "fixed" Then vPosicao = RecPosition.Fixa

        Return vPosicao
    End Function
    ''' <summary>
    ''' Reads top, left, height and width from the inline style, with "0" when absent and "px"
    ''' removed. The strings are converted implicitly into the Rectangle, so the values must be
    ''' numeric once the unit is gone.
    ''' </summary>
    Private Function GetRectangle(vNode1 As HtmlNode) As Rectangle
        Dim varTop As String = cHTML.GetStyleValue(vNode1, "top", "0").Replace("px", "")
        Dim varLeft As String = cHTML.GetStyleValue(vNode1, "left", "0").Replace("px", "")
        Dim varHeight As String = cHTML.GetStyleValue(vNode1, "height", "0").Replace("px", "")
        Dim varWidth As String = cHTML.GetStyleValue(vNode1, "width", "0").Replace("px", "")
        Dim varRec As New Rectangle(varLeft, varTop, varWidth, varHeight)
        Return varRec
    End Function

    ''' <summary>
    ''' Adapter that unpacks the Rectangle for the overload below.
    ''' </summary>
    Private Function GetProximoRectanguloPage(varPosicao As RecPosition, varRectangle As Rectangle) As Boolean
        Return GetProximoRectanguloPage(varPosicao, varRectangle.Top, varRectangle.Left, varRectangle.Height, varRectangle.Width)
    End Function
    ''' <summary>
    ''' Predicts where a rectangle would be placed, using the same formulas as
    ''' PosicionaRectanguloAtual but without moving the cursor, and reports whether its top
    ''' overflows. Example on A4 with defaults: cursor top 690 and height 12, with ProximaLinha and
    ''' top 5, gives 707 &gt; 700, so it returns True. Etiqueta always gets False.
    ''' </summary>
    Private Function GetProximoRectanguloPage(varPosicao As RecPosition, varTop As Integer, varLeft As Integer, varHeight As Integer, varWidth As Integer) As Boolean
        Dim vRC As XRect
        Dim vNovaPage As Boolean = False

        ' Absoluto uses the given coordinates. ProximaLinha goes below the cursor at the given
        ' left. RelativoTop goes below it, offset from its left edge. RelativoLeft goes to its
        ' right on the same top. RelativoAll goes below and to the right. Fixa is offset from its
        ' top-left corner.
        If varPosicao = RecPosition.Absoluto Then vRC = New XRect(varLeft, varTop, varWidth, varHeight)
        If varPosicao = RecPosition.ProximaLinha Then vRC = New XRect(varLeft, vgRetanguloAtual.Top + vgRetanguloAtual.Height + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.RelativoTop Then vRC = New XRect(vgRetanguloAtual.Left + varLeft, vgRetanguloAtual.Top + vgRetanguloAtual.Height + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.RelativoLeft Then vRC = New XRect(vgRetanguloAtual.Left + vgRetanguloAtual.Width + varLeft, vgRetanguloAtual.Top + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.RelativoAll Then vRC = New XRect(vgRetanguloAtual.Left + vgRetanguloAtual.Width + varLeft, vgRetanguloAtual.Top + vgRetanguloAtual.Height + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.Fixa Then vRC = New XRect(vgRetanguloAtual.Left + varLeft, vgRetanguloAtual.Top + varTop, varWidth, varHeight)

        If _TipoPapel = TipoPapel.A4 Then
            If vRC.Top > _varHeight - _vMargemR Then
                vNovaPage = True
            Else
                vNovaPage = False
            End If

        End If
        If _TipoPapel = TipoPapel.Bobina Then
            If vRC.Top > _varHeight Then
                vNovaPage = True
            Else
                vNovaPage = False
            End If
        End If

        Return vNovaPage
    End Function
    ''' <summary>
    ''' Adapter that unpacks the Rectangle for the overload below.
    ''' </summary>
    Private Function PosicionaRectanguloAtual(varPosicao As RecPosition, varRectangle As Rectangle) As XRect
        Return PosicionaRectanguloAtual(varPosicao, varRectangle.Top, varRectangle.Left, varRectangle.Height, varRectangle.Width)
    End Function
    ''' <summary>
    ''' Moves the shared cursor with the same six rules and sets vgNovaPagina from the new top, then
    ''' returns the cursor's rectangle. Callers often pass ProximaLinha with zero size to step below
    ''' the last item. For example, cursor (40,100,200,10) with left 40 becomes (40,110,0,0).
    ''' </summary>
    Private Function PosicionaRectanguloAtual(varPosicao As RecPosition, varTop As Integer, varLeft As Integer, varHeight As Integer, varWidth As Integer) As XRect

        If varPosicao = RecPosition.Absoluto Then vgRetanguloAtual = New XRect(varLeft, varTop, varWidth, varHeight)
        If varPosicao = RecPosition.ProximaLinha Then vgRetanguloAtual = New XRect(varLeft, vgRetanguloAtual.Top + vgRetanguloAtual.Height + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.RelativoTop Then vgRetanguloAtual = New XRect(vgRetanguloAtual.Left + varLeft, vgRetanguloAtual.Top + vgRetanguloAtual.Height + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.RelativoLeft Then vgRetanguloAtual = New XRect(vgRetanguloAtual.Left + vgRetanguloAtual.Width + varLeft, vgRetanguloAtual.Top + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.RelativoAll Then vgRetanguloAtual = New XRect(vgRetanguloAtual.Left + vgRetanguloAtual.Width + varLeft, vgRetanguloAtual.Top + vgRetanguloAtual.Height + varTop, varWidth, varHeight)
        If varPosicao = RecPosition.Fixa Then vgRetanguloAtual = New XRect(vgRetanguloAtual.Left + varLeft, vgRetanguloAtual.Top + varTop, varWidth, varHeight)


        If _TipoPapel = TipoPapel.A4 Then
            If vgRetanguloAtual.Top > _varHeight - _vMargemR Then
                vgNovaPagina = True
            Else
                vgNovaPagina = False
            End If

        End If
        If _TipoPapel = TipoPapel.Bobina Then
            If vgRetanguloAtual.Top > _varHeight Then
                vgNovaPagina = True
            Else
                vgNovaPagina = False
            End If
        End If

        Dim vRC As New XRect(vgRetanguloAtual.Left, vgRetanguloAtual.Top, vgRetanguloAtual.Width, vgRetanguloAtual.Height)
        Return vRC
    End Function

    ''' <summary>
    ''' Estimates the height of text wrapped to width, measured with gfx, so a page must exist.
    ''' Words are taken from the front of the remaining text and added to a line until its measured
    ''' width exceeds the limit; each finished line adds its measured height. A line-feed character
    ''' in the line forces it over the limit to end it.
    ''' </summary>
    Public Function MeasureHeight(ByVal text As String, font As XFont, width As Integer) As Double
        Dim vSpace() As String = text.Split(" "c)
        Dim vR As Double = 0
        Dim vTexto As String = text
        Dim subTexto As String = ""
        Dim LineBreak As Boolean = False

        While Trim(vTexto) <> ""
            Do
                vSpace = vTexto.Split(" "c)
                subTexto = ""
                LineBreak = False

                For Each vT As String In vSpace
                    subTexto += vT + " "
                    Dim vM As XSize = gfx.MeasureString(subTexto, font)
                    Dim vSubWidth As Double = vM.Width
                    If InStr(subTexto, Chr(10), CompareMethod.Binary) Then
                        vSubWidth = 999999 'Força o quebra de linha
                        'Limpar quebra de linha do texto original.
                        vTexto = Mid(vTexto, 3, vTexto.Length)
                    End If

                    If vSubWidth > width Then
                        If LineBreak = False Then
                            If InStr(subTexto, Chr(10), CompareMethod.Binary) Then
                                vTexto = Mid(vTexto, InStr(subTexto, Chr(10), CompareMethod.Binary) + 2, vTexto.Length)
                            Else
                                vTexto = Mid(vTexto, vT.Length + 2, vTexto.Length)
                            End If
                        End If
                        Exit Do
                    Else
                        'Acertando Tamanho Próximo Texto do loop
                        If Trim(vTexto) = "" Then
                            If vT <> "" Then
                                vR += vM.Height
                            Else
                                vR += 2
                            End If
                            Exit Do
                        Else
                            vTexto = Mid(vTexto, vT.Length + 2, vTexto.Length)
                        End If
                        LineBreak = True
                    End If
                Next
            Loop

            ' Height of the line just closed.
            Dim MeasureH As XSize = gfx.MeasureString(subTexto, font, XStringFormats.TopLeft)
            Dim newHeight As Double = MeasureH.Height
            vR += newHeight

            ' Stops when no space remains in the rest of the text. A leftover final word adds one
            ' more line height plus 2 points.
            If InStr(vTexto, " ", CompareMethod.Binary) = 0 Then 'não existem mais espaços no texto, ou este é a ultima linha
                If vTexto <> "" Then
                    vR += newHeight
                    vR += 2
                End If

                Exit While
            End If

        End While

        Return vR
    End Function
    ''' <summary>
    ''' Truncates rather than wraps. Line breaks become spaces. Widths are measured with the
    ''' objTextImp font. Nothing or empty input returns "", and a width of 0 returns the text
    ''' unchanged. One character is removed per pass until the text is narrower than width, so the
    ''' result can be empty.
    ''' </summary>
    Private Function PDFBreakWord_Cut(ByVal varTexto As String, ByVal width As Integer) As String
        If IsNothing(varTexto) Then Return ""
        If varTexto.Length = 0 Then Return ""
        If width = 0 Then Return varTexto

        varTexto = varTexto.Replace(vbCr, " ")
        varTexto = varTexto.Replace(vbLf, " ")

        ' Widths use the objTextImp font, not the span's own style, so objTextImp must be set
        ' first.
        Dim varFonte As New XFont(objTextImp.FontName, objTextImp.FontSize, objTextImp.FontStyle)
        Dim vTextoOrigem As String = varTexto

        '----------------------------------------------------------------------

        For rw As Integer = vTextoOrigem.Length To 0 Step -1
            ' Every pass re-measures and drops one trailing character while the text is at least
            ' width wide. The loop runs Length+1 times and does not stop early, e.g. a 7-character
            ' text gets 8 passes.
            Dim varMedidaLarguraTXT As Double = gfx.MeasureString(varTexto, varFonte).Width
            If varMedidaLarguraTXT >= width Then
                varTexto = varTexto.Remove(varTexto.Length - 1, 1)
            End If
        Next

        '----------------------------------------------------------------------
        Return varTexto

    End Function
    ''' <summary>
    ''' Width in points of the text in the given font. It needs an active gfx.
    ''' </summary>
    Public Function PDFCalc_Width(ByVal varTexto As String, varFonte As PDF_Text) As Double
        Dim varFont As New XFont(varFonte.FontName, varFonte.FontSize, varFonte.FontStyle)
        Return gfx.MeasureString(varTexto, varFont).Width
    End Function
    ''' <summary>
    ''' Height estimate with the objTextImp font, using the same word-by-word line building as
    ''' MeasureHeight but without line-feed handling. A positive varHeight overrides the
    ''' measurement, e.g. a span styled height:30px gets 30 whatever its text.
    ''' </summary>
    Public Function PDFCalc_Height(ByVal varTextoOrigem As String, varHeight As Integer, width As Integer) As Double
        Dim varFonte As New XFont(objTextImp.FontName, objTextImp.FontSize, objTextImp.FontStyle)

        Dim vSpace() As String = varTextoOrigem.Split(" "c)
        Dim vResultado As Double = 0

        Dim vTexto As String = varTextoOrigem

        Dim subTexto As String = ""
        While Trim(vTexto) <> ""
            Do
                vSpace = vTexto.Split(" "c)
                subTexto = ""
                For Each vT As String In vSpace
                    subTexto += vT + " "
                    Dim vMedida As XSize = gfx.MeasureString(subTexto, varFonte)
                    Dim vSubWidth As Double = vMedida.Width
                    If Trim(vTexto) = "" Then
                        If vT <> "" Then
                            vResultado += vMedida.Height
                        Else
                            vResultado += 2
                        End If
                        Exit Do
                    Else
                        ' Each word leaves the remaining text before the width test, so the word
                        ' that overflows is counted in the current line rather than starting the
                        ' next.
                        vTexto = Mid(vTexto, vT.Length + 2, vTexto.Length)
                    End If
                    If vSubWidth > width Then
                        Exit Do
                    End If
                Next
            Loop

            Dim MeasureH As XSize = gfx.MeasureString(subTexto, varFonte, XStringFormats.TopLeft)
            Dim newHeight As Double = MeasureH.Height
            vResultado += newHeight

            If InStr(vTexto, " ", CompareMethod.Binary) = 0 Then 'não existem mais espaços no texto, ou este é a ultima linha
                If vTexto <> "" Then
                    vResultado += newHeight
                    vResultado += 2
                End If

                Exit While
            End If
        End While

        If varHeight > 0 Then vResultado = varHeight
        Return vResultado
    End Function

#End Region
#Region "Funções e Procedimentos de Impressão Padrões"
    ''' <summary>
    ''' Adapter that passes the Rectangle fields in top, left, height, width order.
    ''' </summary>
    Public Sub Imprime_Texto(ByVal varTexto As String, varFonte As PDF_Text,
                                    varPosicao As RecPosition, varRectangle As Rectangle)

        'Adaptador para sobrecarga de função
        Imprime_Texto(varTexto, varFonte, varPosicao, varRectangle.Top, varRectangle.Left, varRectangle.Height, varRectangle.Width)

    End Sub
    ''' <summary>
    ''' Draws text inside the cursor rectangle after moving the cursor. A zero width becomes the
    ''' measured text width plus 1, and a zero height becomes the font size. XTextFormatter wraps
    ''' inside that rectangle using the font's Alignment. A missing color is set to black on the
    ''' caller's PDF_Text object itself.
    ''' </summary>
    Public Sub Imprime_Texto(ByVal varTexto As String, varFonte As PDF_Text,
                                    varPosicao As RecPosition, varTop As Integer, varLeft As Integer, Optional varHeight As Integer = 0, Optional varWidth As Integer = 0)

        Dim varFont As New XFont(varFonte.FontName, varFonte.FontSize, varFonte.FontStyle)

        'Imprimir Texto Livre
        If varWidth = 0 Then varWidth = CInt(gfx.MeasureString(varTexto, varFont).Width + 1)
        If varHeight = 0 Then varHeight = varFonte.FontSize

        PosicionaRectanguloAtual(varPosicao, varTop, varLeft, varHeight, varWidth)

        tf.Alignment = varFonte.Alignment
        If IsNothing(varFonte.FontColor) Then varFonte.FontColor = New XSolidBrush(XBrushes.Black)
        tf.DrawString(varTexto, varFont, varFonte.FontColor, vgRetanguloAtual)
        If _ModoDesign Then Imprime_Retangulo(vgRetanguloAtual, New XPen(XColors.Black, 0.5))

    End Sub

    ''' <summary>
    ''' Moves the cursor like any element, then outlines that rectangle in the given color with a
    ''' 0.1 pen.
    ''' </summary>
    Public Sub Imprime_Retangulo(varPosicao As RecPosition, varTop As Integer, varLeft As Integer, varHeight As Integer, varWidth As Integer, vCor As XColor)
        PosicionaRectanguloAtual(varPosicao, varTop, varLeft, varHeight, varWidth)
        Imprime_Retangulo(vgRetanguloAtual, New XPen(vCor, 0.1))
    End Sub
    ''' <summary>
    ''' Outlines a rectangle as given, without touching the cursor. The default pen is black, 0.1
    ''' wide.
    ''' </summary>
    Private Sub Imprime_Retangulo(varRetangulo As XRect, Optional varCaneta As XPen = Nothing)
        If varCaneta Is Nothing Then varCaneta = New XPen(XColors.Black, 0.1)
        gfx.DrawRectangle(varCaneta, varRetangulo)
    End Sub
#End Region
#Region "Funções e Procedimentos Imprimem Documento com formatação de Tabela"
    ''' <summary>
    ''' Entry point for a whole template. An empty argument keeps the current HTMLMascara, and a
    ''' missing file prints nothing. A new document gets its config and header on the first page
    ''' before "corpo" is drawn.
    ''' </summary>
    Public Sub Imprime_HTML(Optional varHTMLPath As String = "")
        If varHTMLPath <> "" Then HTMLMascara = varHTMLPath
        If cFile.Exists(HTMLMascara) = False Then Exit Sub

        If IsNothing(varDocument) = True Then
            PDFNew()
        End If
        Imprime_Div("corpo")
    End Sub
    ''' <summary>
    ''' Re-reads the template on each call and renders the div with this id. If no page exists yet,
    ''' PDFNew runs first. Its own Imprime_Div("config") call comes after gfx is set, so this check
    ''' does not repeat.
    ''' </summary>
    Public Sub Imprime_Div(varDivID As String, Optional varPathHTML As String = "")

        If varPathHTML = "" Then varPathHTML = HTMLMascara
        If cFile.Exists(varPathHTML) = False Then Exit Sub

        Dim varHTML As String = cFile.ReadAll(varPathHTML, System.Text.Encoding.UTF8)

        If IsNothing(gfx) Then
            PDFNew()
        End If

        ' Only the markup of the requested div is taken and parsed on its own, so it draws from
        ' the current cursor position.
        Dim vDivCorpo As String = cHTML.Get_HtmlNodebyId(varHTML, varDivID)
        Dim vNodeCorpo As HtmlNode = cHTML.CreateNode(vDivCorpo)

        Imprime_Div(vNodeCorpo, varPathHTML)

    End Sub
    ''' <summary>
    ''' Walks only the direct children of the div and dispatches them by tag: a, img, span, table,
    ''' hr, and nested div recursively. Text nodes and any other tags are skipped. A div with id
    ''' "config" is applied as settings instead of being drawn.
    ''' </summary>
    Public Sub Imprime_Div(varDivNode As HtmlNode, Optional varPathHTML As String = "")

        If IsNothing(varDivNode) Then Exit Sub

        If varDivNode.Name = "div" AndAlso varDivNode.Id = "config" Then
            'Configurar parametros da impressão
            ConfigDiv(varDivNode)
            Exit Sub
        End If


        For rwNS As Integer = 0 To varDivNode.ChildNodes.Count - 1
            Dim vNodeGrp As HtmlNode = varDivNode.ChildNodes(rwNS)


            'desengatilho se for necessário
            If vNodeGrp.Name = "a" Then
                ' A link pulls in a div from another file. The link text names the div, and "..\"
                ' or "../" in href is resolved against App_Path(). For example, <a
                ' href="../modelos/rodape.html">rodape</a> renders div "rodape" from that file. An
                ' empty href falls back to HTMLMascara.
                Dim vPath As String = cHTML.GetAttribute(vNodeGrp, "href", "").Replace("..\", App_Path() & "\").Replace("../", App_Path() & "/")
                Dim vLabel As String = vNodeGrp.InnerText
                Imprime_Div(vLabel, vPath)
            End If
            If vNodeGrp.Name = "img" Then Imprime_Imagem(vNodeGrp)
            If vNodeGrp.Name = "span" Then Imprime_NodeId(vNodeGrp)
            If vNodeGrp.Name = "table" Then Imprime_DataTableNode(vNodeGrp)
            If vNodeGrp.Name = "hr" Then Imprime_NodeHR(vNodeGrp)
            ' Nested divs keep the same source file, so links inside them resolve the same way.
            If vNodeGrp.Name = "div" Then Imprime_Div(vNodeGrp, varPathHTML)

        Next rwNS

    End Sub
    ''' <summary>
    ''' Applies the config children by id. "#tipopapel" is Bobina for "48" or "bobina", Etiqueta for
    ''' "etiqueta", and A4 otherwise. InnerHtml is compared raw, so " bobina " with spaces falls to
    ''' A4. The numeric entries convert implicitly from text. Because PDFAddPage sizes the page
    ''' after this runs, the settings apply to the page being created.
    ''' </summary>
    Private Sub ConfigDiv(ByRef vNodeCfg As HtmlNode)
        '<div id="config">
        '  Tem que ser carregado antes do Produto, nos parametros de configuração da página
        '	<div id="#tipopapel">A4</div>
        '	<div id="#design">true ou false</div>
        '	<div id="#margemR">10</div>
        '	<div id="#paginaH">740</div>
        '</div>

        For rwNS As Integer = 0 To vNodeCfg.ChildNodes.Count - 1
            Dim vNodeGrp As HtmlNode = vNodeCfg.ChildNodes(rwNS)

            If vNodeGrp.Id = "#tipopapel" Then
                ' A4 Bobina Etiqueta
                If vNodeGrp.InnerHtml = "48" Or vNodeGrp.InnerHtml.ToLower = "bobina" Then
                    _TipoPapel = TipoPapel.Bobina
                Else
                    If vNodeGrp.InnerHtml.ToLower = "etiqueta" Then
                        _TipoPapel = TipoPapel.Etiqueta
                    Else
                        _TipoPapel = TipoPapel.A4
                    End If
                End If
            End If


            If vNodeGrp.Id = "#design" Then
                If vNodeGrp.InnerHtml.ToLower = "true" Then
                    _ModoDesign = True
                Else
                    _ModoDesign = False
                End If
            End If

            If vNodeGrp.Id = "#margemR" Then
                _vMargemR = vNodeGrp.InnerHtml
            End If

            If vNodeGrp.Id = "#paginaH" Then
                _varHeight = vNodeGrp.InnerHtml
            End If
            ' Used only by Etiqueta pages, as the page width.
            If vNodeGrp.Id = "#paginaW" Then
                _varWidth = vNodeGrp.InnerHtml
            End If

        Next rwNS

    End Sub
    ''' <summary>
    ''' Returns the inner text of the config child whose id equals varCampo, without applying it;
    ''' for example GetConfig("#tipopapel") could return "A4". It returns "" when the template is
    ''' missing or when no child matches.
    ''' </summary>
    Public Function GetConfig(varCampo As String) As String
        If cFile.Exists(HTMLMascara) = False Then Return ""
        Dim varHTML As String = cFile.ReadAll(HTMLMascara, System.Text.Encoding.UTF8) '--- Fonte Exclusiva para Imprimir PDF ---

        Dim varHTMLTagConfig As String = cHTML.Get_HtmlNodebyId(varHTML, "config")
        Dim vNodeConfig As HtmlNode = cHTML.CreateNode(varHTMLTagConfig)
        If vNodeConfig.Name = "div" AndAlso vNodeConfig.Id = "config" Then
            Dim varHTMLTagCFG As String = cHTML.Get_HtmlNodebyId(varHTMLTagConfig, varCampo)
            vNodeConfig = cHTML.CreateNode(varHTMLTagCFG)

            If IsNothing(vNodeConfig) Then
            Else
                If vNodeConfig.Id = varCampo Then
                    Return vNodeConfig.InnerText
                End If
            End If

        End If

        Return ""
    End Function

#End Region
#Region "Funções e Procedimentos Imprimem Objetos Gráficos"
    ''' <summary>
    ''' Resolves src the same way links are resolved. A missing file draws nothing here, unlike the
    ''' public overload, which marks the spot in red. The cursor is moved by the style first; the
    ''' result is then redrawn with Absoluto, so the second positioning keeps that place. A zero
    ''' style width or height is then replaced by the image's pixel size.
    ''' </summary>
    Private Sub Imprime_Imagem(ByRef vNode1 As HtmlAgilityPack.HtmlNode)

        Dim varPathImage As String = cHTML.GetAttribute(vNode1, "src", "").Replace("..\", App_Path() & "\").Replace("../", App_Path() & "/")

        If File.Exists(varPathImage) = False Then Exit Sub 'Sair sem imprimir se não localizar Imagem

        Dim varPosition As RecPosition = GetRecPosition(vNode1)

        Dim vRC As XRect = PosicionaRectanguloAtual(varPosition, GetRectangle(vNode1))
        ' The Double coordinates are converted to Integer parameters here, so fractional positions
        ' are rounded.
        Imprime_Imagem(RecPosition.Absoluto, vRC.Top, vRC.Left, vRC.Height, vRC.Width, varPathImage)

    End Sub
    ''' <summary>
    ''' A missing file is shown as a red outline at the requested position, and that outline also
    ''' moves the cursor. Zero sizes take the image's pixel dimensions as points. The image is
    ''' disposed once drawn.
    ''' </summary>
    Public Sub Imprime_Imagem(varPosicao As RecPosition, varTop As Integer, varLeft As Integer, Optional varHeight As Integer = 0, Optional varWidth As Integer = 0, Optional vPathImage As String = "")
        If cFile.Exists(vPathImage) = False Then
            Imprime_Retangulo(varPosicao, varTop, varLeft, varHeight, varWidth, XColors.Red)
            Exit Sub
        End If

        Dim img As XImage = XImage.FromFile(vPathImage)
        If varHeight = 0 Then varHeight = img.PixelHeight
        If varWidth = 0 Then varWidth = img.PixelWidth

        PosicionaRectanguloAtual(varPosicao, varTop, varLeft, varHeight, varWidth)

        gfx.DrawImage(img, vgRetanguloAtual)
        If _ModoDesign Then Imprime_Retangulo(vgRetanguloAtual)
        img.Dispose()

    End Sub

    ''' <summary>
    ''' An hr is drawn as an outlined rectangle with the default thin black pen. Padding trims both
    ''' sides of the width, and a zero width starts from the full page width. A zero left centers
    ''' the bar. With a 595-point page, width 500 and padding 10 give width 480 and left 57.5, which
    ''' becomes 58 when passed as an Integer.
    ''' </summary>
    Private Sub Imprime_NodeHR(ByRef vNode1 As HtmlAgilityPack.HtmlNode)
        '<hr style="top:10px; width:500px; height:1px; padding:10px; left: 50%; transform:translateY(50%);" />

        Dim varPosition As RecPosition = GetRecPosition(vNode1)

        Dim varTop As String = cHTML.GetStyleValue(vNode1, "top", "0").Replace("px", "")
        Dim varLeft As String = cHTML.GetStyleValue(vNode1, "left", "0").Replace("px", "")
        Dim varHeight As String = cHTML.GetStyleValue(vNode1, "height", "0").Replace("px", "")
        Dim varWidth As String = cHTML.GetStyleValue(vNode1, "width", "0").Replace("px", "")
        Dim varPadding As String = cHTML.GetStyleValue(vNode1, "padding", "0").Replace("px", "")
        If varPadding > 0 Then
            If varWidth = 0 Then varWidth = CDbl(varPage.Width)
            varWidth = varWidth - (2 * varPadding)
        End If

        If varLeft = 0 Then
            varLeft = (varPage.Width.Value - (varWidth * 1)) / 2 'Tem que ser Double para não dar erro de tipo.
        End If

        PosicionaRectanguloAtual(varPosition, varTop, varLeft, varHeight, varWidth)

        Imprime_Retangulo(vgRetanguloAtual)

    End Sub


    ''' <summary>
    ''' Picks the value, applies styles, fits it to the rectangle, breaks the page if needed, and
    ''' draws. By default the value is the inner text. A "#" id uses a predefined token, or else a
    ''' JSON lookup with the "#" kept. A "&amp;" id uses a JSON lookup without the "&amp;". A
    ''' Nothing result prints as "".
    ''' </summary>
    Private Sub Imprime_NodeId(ByRef vNode1 As HtmlAgilityPack.HtmlNode)

        Dim vDataValue As String = vNode1.InnerText

        If cFormat.Left(vNode1.Id, 1) = "#" Then
            'Imprimir Textos Livres
            'Ex.: vNode.id="Preço R$ 1.300,00" 
            '     vNode.id="#data"
            '------------------

            Dim vTextoPreDefinido As String = DadosPreDefinidos(vNode1.Id)
            If vTextoPreDefinido <> "" Then
                vDataValue = vTextoPreDefinido
            Else
                vDataValue = cJSon.GetJSonValue(JSonObj, vNode1.Id)
            End If
        End If
        If cFormat.Left(vNode1.Id, 1) = "&" Then
            'Imprimir Dados de Json campo:
            'Ex.: vNode.id="&nome"
            vDataValue = cJSon.GetJSonValue(JSonObj, vNode1.Id.Replace("&", ""))
        End If

        If IsNothing(vDataValue) Then vDataValue = ""

        ' Definir a posição para imprimir o texto deste Node
        Dim varPosition As RecPosition = GetRecPosition(vNode1) 'Verificar o position do CSS "style" equivale ao left e top
        Dim vRC As Rectangle = GetRectangle(vNode1) 'Verificar o height e width e margin no padding dos estilos "style"

        ' The alignment is set on the shared formatter and copied into objTextImp below, and
        ' Imprime_Texto then applies it again from the font.
        Dim vAlign As String = cHTML.GetStyleValue(vNode1, "text-align", "left")
        If vAlign = "left" Then tf.Alignment = XParagraphAlignment.Left
        If vAlign = "right" Then tf.Alignment = XParagraphAlignment.Right
        If vAlign = "center" Then tf.Alignment = XParagraphAlignment.Center

        ' A fresh copy per span, so font-size and weight changes apply to this span only.
        ' MemberwiseClone shares the FontColor brush with objTextSpan.
        objTextImp = objTextSpan.Clone   '--> Imprime utilizando Font Livre

        Dim varFSize As String = cHTML.GetStyleValue(vNode1, "font-size", "10").Replace("px", "")
        Dim varFWeigth As String = cHTML.GetStyleValue(vNode1, "font-weight", "normal")

        Dim varWordBreak As String = cHTML.GetStyleValue(vNode1, "word-break", "unset")

        ' Non-numeric sizes keep the base size of 10. A fractional size is rounded into the
        ' Integer FontSize.
        If IsNumeric(varFSize) Then objTextImp.FontSize = varFSize
        If varFWeigth = "bold" Then objTextImp.FontStyle = XFontStyleEx.Bold
        ' "italic" is read from font-weight here, not from font-style.
        If varFWeigth = "italic" Then objTextImp.FontStyle = XFontStyleEx.Italic

        objTextImp.Alignment = tf.Alignment
        ' Without "word-break: break-word", the text is cut to fit on one line; a zero width
        ' leaves it whole. With it, the height is measured unless the style already gives one.
        If varWordBreak <> "break-word" Then
            vDataValue = PDFBreakWord_Cut(vDataValue, vRC.Width)
        Else
            vRC.Height = PDFCalc_Height(vDataValue, vRC.Height, vRC.Width)
        End If


        ' On overflow, the new page gets its header from PDFAddPage. The cursor then steps to just
        ' below that header, at this node's left, so a ProximaLinha span lands under it. Absoluto
        ' spans ignore this step.
        If GetProximoRectanguloPage(varPosition, vRC) = True Then
            PDFAddPage()
            PosicionaRectanguloAtual(RecPosition.ProximaLinha, 0, vRC.Left, 0, 0)
        End If
        Imprime_Texto(vDataValue, objTextImp, varPosition, vRC)

    End Sub
    ''' <summary>
    ''' Writes every DataTable in DatatableObj to Teste.txt under App_Path(). Each table starts with
    ''' a "--(name)--" line, followed by one line per row with values joined by " | ".
    ''' </summary>
    Public Sub Export_Datatable()
        Dim varArquivoDataTable As String = App_Path() & "/Teste.txt"
        Dim vTB As DataTable
        For rwTBL As Integer = 0 To DatatableObj.Count - 1
            vTB = DatatableObj(rwTBL)
            cFile.GravaTXT(varArquivoDataTable, "--(" & DatatableObj(rwTBL).TableName & ")--", False, False)

            For rwTB As Integer = 0 To vTB.Rows.Count - 1
                Dim vRows As String = ""
                For clTB As Integer = 0 To vTB.Columns.Count - 1
                    vRows &= vTB.Rows(rwTB).Item(clTB).ToString & " | "
                Next
                cFile.GravaTXT(varArquivoDataTable, vRows, False, False)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Prints one DataTable through a table template. The child with id "Titulos" is the heading,
    ''' printed once and again on each new page except on Bobina. The first tr is the row template,
    ''' drawn once per data row. Nothing is printed when no table matches and the list does not hold
    ''' exactly one.
    ''' </summary>
    Public Sub Imprime_DataTableNode(ByRef vNodeTb As HtmlAgilityPack.HtmlNode)

        Dim vTB As DataTable
        For rwTBL As Integer = 0 To DatatableObj.Count - 1
            If vNodeTb.Id = DatatableObj(rwTBL).TableName Then
                'Caso Tenha definido uma datatable para dados, passa esta pra imprimir
                'caso não utiliza a primeira do objeto.
                vTB = DatatableObj(rwTBL)
                Exit For
            End If
        Next
        If IsNothing(vTB) Then
            If DatatableObj.Count = 1 Then
                vTB = DatatableObj(0)
            Else
                Exit Sub
            End If
        End If


        Dim varPosition As RecPosition = GetRecPosition(vNodeTb) 'Verificar o position do CSS "style" equivale ao left e top
        ' The table's own style places the cursor. Its left edge becomes the left margin for every
        ' row.
        Dim vRC As XRect = PosicionaRectanguloAtual(varPosition, GetRectangle(vNodeTb)) 'Verificar o height e width e margin no padding dos estilos "style"

        'Imprimir os Titulos
        Dim vHTMLTitulos As String = cHTML.Get_HtmlNodebyId(vNodeTb.InnerHtml, "Titulos")
        Dim vNodeTitulos As HtmlNode = cHTML.CreateNode(vHTMLTitulos)

        ' The heading is rendered like a div, so its spans follow their own position styles from
        ' the table's cursor.
        Imprime_Div(vNodeTitulos)

        'Imprimir o Corpo e Colunas com base nos ID 
        Dim vHTMLCorpo As String = cHTML.Get_HtmlNodebyTag(vNodeTb.InnerHtml, "tr", 0)
        ' Only the first tr is used as a template; any other rows in the markup are ignored.
        Dim vNodeCorpo As HtmlNode = cHTML.CreateNode(vHTMLCorpo)
        For rwTB As Integer = 0 To vTB.Rows.Count - 1
            ' A zero-size ProximaLinha step puts the cursor under the previous row at the table's
            ' left. Cells positioned "initial" (RelativoLeft) then chain to the right from there.
            ' For example, cursor (40,110,0,0) and a first cell with left 0 and width 80 start at
            ' x=40, and the next cell starts at x=120.
            PosicionaRectanguloAtual(RecPosition.ProximaLinha, 0, vRC.Left, 0, 0)
            If vgNovaPagina = True Then
                ' The new page already carries the "cabecalho" div. The table heading is added
                ' below it, and the cursor steps under both before the row is drawn.
                PDFAddPage()
                If _TipoPapel <> TipoPapel.Bobina Then
                    'No caso de Papel tipo Bobinas, só imprime o Cabeçalho uma unica vez
                    Imprime_Div(vNodeTitulos) 'Impressão preventiva do cabeçalho
                Else
                    If varDocument.PageCount = 1 Then Imprime_Div(vNodeTitulos) 'Impressão preventiva do cabeçalho
                End If
                PosicionaRectanguloAtual(RecPosition.ProximaLinha, 0, vRC.Left, 0, 0)
            End If

            For rw As Integer = 0 To vNodeCorpo.ChildNodes.Count - 1
                Dim vNodeColuna As HtmlNode = vNodeCorpo.ChildNodes(rw)
                If vNodeColuna.Name = "td" Then
                    ' An empty td names a DataTable column by its id. A td with content is static
                    ' markup repeated on every row.
                    If vNodeColuna.HasChildNodes = False Then
                        Try
                            'Está ID é uma coluna desta Datatable
                            vNodeColuna.InnerHtml = vTB.Rows(rwTB).Item(vNodeColuna.Id).ToString
                            Imprime_NodeId(vNodeColuna)
                            ' Clearing the cell removes the text node just added. Otherwise
                            ' HasChildNodes would be True on the next row, and the cell would be
                            ' treated as static content.
                            vNodeColuna.InnerHtml = ""
                        Catch ex As Exception
                            Try
                                'Tratando valor ID ASCII PURO
                                vNodeColuna.InnerHtml = vTB.Rows(rwTB).Item(cFormat.ASCII_Puro(vNodeColuna.Id)).ToString
                                Imprime_NodeId(vNodeColuna)
                                vNodeColuna.InnerHtml = ""
                            Catch ex2 As Exception

                            End Try
                        End Try

                    Else
                        'Ignorando estás ID, pois não tem a função de capturar dados de uma coluna da Datatable
                        Imprime_Div(vNodeColuna)
                    End If
                End If
            Next rw

        Next rwTB

    End Sub
#End Region
#Region "Componentes"
    ''' <summary>
    ''' Font settings for one text element. Clone copies the fields, but the FontColor brush object
    ''' stays shared between copies.
    ''' </summary>
    Public Class PDF_Text '-> Auxiliar para imprimir texto com estilo usando html
        Public FontName As String
        Public FontSize As Integer
        Public FontStyle As XFontStyleEx
        Public FontColor As XSolidBrush
        Public Alignment As XParagraphAlignment

        Public Function Clone() As PDF_Text
            Return CType(Me.MemberwiseClone, PDF_Text)
        End Function
    End Class

    ''' <summary>
    ''' Placement rules interpreted by PosicionaRectanguloAtual and GetProximoRectanguloPage,
    ''' relative to the shared cursor.
    ''' </summary>
    Public Enum RecPosition
        ProximaLinha
        Absoluto
        RelativoTop
        RelativoLeft
        RelativoAll
        Fixa
    End Enum
    ''' <summary>
    ''' Paper types: A4 uses _varHeight+102, Bobina uses _varHeight+30 and is 220 points wide, and
    ''' Etiqueta uses exactly _varHeight by _varWidth.
    ''' </summary>
    Public Enum TipoPapel
        A4
        Bobina
        Etiqueta
    End Enum
#End Region
#Region "PDF Gerenciador para apoio ao documento HTML"
    Public Sub SplitPdfPageIntoTwo(ByVal inputFile As String, ByVal outputFolder As String, ByVal pageNumber As Integer)
        Using doc As PdfDocument = PdfReader.Open(inputFile, PdfDocumentOpenMode.Import)
            Dim totalPages As Integer = doc.PageCount
            ' pageNumber is 1-based: it is checked against PageCount and reduced by one for
            ' indexing. Numbers above the count only write a console message.
            If pageNumber <= totalPages Then
                Dim page As PdfPage = doc.Pages(pageNumber - 1)
                ' Half the page width in points, e.g. a 595-point page gives 297.5.
                Dim pageWidth As XUnit = page.Width.Point / 2
                Dim outputDoc1 As New PdfDocument
                outputDoc1.AddPage(CType(page.Clone(), PdfPage))
                outputDoc1.Pages(0).Width = pageWidth
                Dim outputDoc2 As New PdfDocument
                Dim newPage As New PdfSharp.Pdf.PdfPage()
                newPage.Width = pageWidth
                newPage.Height = page.Height
                outputDoc2.AddPage(newPage)

                Dim gfx As XGraphics = XGraphics.FromPdfPage(newPage)
            Else
                Console.WriteLine("O número da página especificado está fora do intervalo do arquivo.")
            End If
        End Using
    End Sub
    Public Shared Function PDF2TXT(ByVal varArquivoPDF As String, ByVal varArquivoTXT As String)
        Try

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

End Class
