' Stand-in for Microsoft.Office.Interop.Excel (Excel's automation library), written for this
' project (SolviVo). There is no Excel and no COM here: these classes keep the shape cExcel.vb
' uses (Application, Workbooks, Workbook, Sheets, Worksheet, Range, Font, Interior, Borders,
' FormatConditions and the enums it names) and read and write real .xlsx files through ClosedXML.
' Only the members cExcel.vb calls are here.

Imports System.Drawing
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlFormatConditionType
        xlCellValue = 1
        xlExpression = 2
    End Enum

    Public Enum XlFormatConditionOperator
        xlBetween = 1
        xlNotBetween = 2
        xlEqual = 3
        xlNotEqual = 4
        xlGreater = 5
        xlLess = 6
        xlGreaterEqual = 7
        xlLessEqual = 8
    End Enum

    Public Enum XlSaveAsAccessMode
        xlNoChange = 1
        xlShared = 2
        xlExclusive = 3
    End Enum

    Public Enum XlFileFormat
        xlOpenXMLWorkbook = 51
    End Enum

    ''' <summary>
    ''' The Excel application. It has no window; Visible and DisplayAlerts are kept only as values.
    ''' </summary>
    <ProgId("Excel.Application")>
    <ComVisible(True)>
    Public Class Application
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean
        Public ReadOnly Property Workbooks As Workbooks
        Public ReadOnly Property ErrorCheckingOptions As New ErrorCheckingOptions

        Public Sub New()
            Workbooks = New Workbooks(Me)
        End Sub

        ''' <summary>Closes every workbook without saving.</summary>
        Public Sub Quit()
            ' DisplayAlerts is not consulted, so nothing is asked even when it is True. Excel with
            ' alerts on asks about unsaved workbooks before quitting.
            For Each vBook In Workbooks.Lista.ToArray()
                vBook.Close(False)
            Next
        End Sub
    End Class

    ''' <summary>Application-wide options: held as values, none is written to a file.</summary>
    Public Class ErrorCheckingOptions
        Public Property NumberAsText As Boolean = True
    End Class

    Public Class Workbooks
        Private ReadOnly vApp As Application
        Friend ReadOnly Lista As New List(Of Workbook)

        Friend Sub New(varApp As Application)
            vApp = varApp
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Lista.Count
            End Get
        End Property

        Public Function Open(ByVal Filename As String) As Workbook
            Dim vBook As New Workbook(vApp, New XLWorkbook(Filename), Filename)
            Lista.Add(vBook)
            Return vBook
        End Function

        ''' <summary>A new workbook with one sheet, named as Excel in Portuguese names it.</summary>
        Public Function Add(Optional ByVal Template As Object = Nothing) As Workbook
            ' Template is ignored, and the workbook always starts blank with one sheet. Excel
            ' builds the new workbook from the template file or sheet type when one is given.
            Dim vXL As New XLWorkbook()
            vXL.Worksheets.Add("Planilha1")
            Dim vBook As New Workbook(vApp, vXL, "")
            Lista.Add(vBook)
            Return vBook
        End Function
    End Class

    Public Class Workbook
        Friend ReadOnly XL As XLWorkbook
        Friend vArquivo As String
        Public ReadOnly Property Application As Application
        Public ReadOnly Property Sheets As Sheets

        Friend Sub New(varApp As Application, varXL As XLWorkbook, varArquivo As String)
            Application = varApp
            XL = varXL
            vArquivo = varArquivo
            Sheets = New Sheets(Me)
        End Sub

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return Sheets
            End Get
        End Property

        Public ReadOnly Property FullName As String
            Get
                Return vArquivo
            End Get
        End Property

        Public Sub Save()
            ' A workbook that was never saved throws here. Excel's Save on a new workbook writes
            ' it under its default name instead.
            If vArquivo = "" Then Throw New InvalidOperationException("A pasta de trabalho ainda não tem arquivo: use SaveAs.")
            XL.SaveAs(vArquivo)
        End Sub

        ''' <summary>Only the .xlsx format is written; the other arguments are accepted and left unused.</summary>
        Public Sub SaveAs(ByVal Filename As Object, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing,
                          Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing,
                          Optional ByVal CreateBackup As Object = Nothing, Optional ByVal AccessMode As XlSaveAsAccessMode = XlSaveAsAccessMode.xlNoChange,
                          Optional ByVal ConflictResolution As Object = Nothing, Optional ByVal AddToMru As Object = Nothing,
                          Optional ByVal TextCodepage As Object = Nothing, Optional ByVal TextVisualLayout As Object = Nothing,
                          Optional ByVal Local As Object = Nothing)
            vArquivo = CStr(Filename)
            XL.SaveAs(vArquivo)
        End Sub

        ''' <summary>
        ''' With SaveChanges True the workbook is saved first (to Filename when given, else to its
        ''' own file when it has one).
        ''' </summary>
        Public Sub Close(Optional ByVal SaveChanges As Object = Nothing, Optional ByVal Filename As Object = Nothing, Optional ByVal RouteWorkbook As Object = Nothing)
            ' With SaveChanges left out, the workbook is dropped unsaved. Excel instead asks the
            ' user whether to save changes when SaveChanges is omitted.
            If TypeOf SaveChanges Is Boolean AndAlso CBool(SaveChanges) Then
                If TypeOf Filename Is String AndAlso CStr(Filename) <> "" Then
                    SaveAs(Filename)
                ElseIf vArquivo <> "" Then
                    Save()
                End If
            End If
            Application.Workbooks.Lista.Remove(Me)
            XL.Dispose()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly vBook As Workbook

        Friend Sub New(varBook As Workbook)
            vBook = varBook
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return vBook.XL.Worksheets.Count
            End Get
        End Property

        ''' <summary>A sheet by its 1-based position or by its name.</summary>
        Default Public ReadOnly Property Item(ByVal Index As Object) As Object
            Get
                If TypeOf Index Is String Then Return New Worksheet(vBook, vBook.XL.Worksheet(CStr(Index)))
                Return New Worksheet(vBook, vBook.XL.Worksheet(CInt(Index)))
            End Get
        End Property

        ''' <summary>
        ''' Adds a sheet after After, or before Before, or else before the first sheet, and
        ''' returns it. It is named PlanilhaN with the next free N.
        ''' </summary>
        Public Function Add(Optional ByVal Before As Object = Nothing, Optional ByVal After As Object = Nothing,
                            Optional ByVal Count As Object = Nothing, Optional ByVal Type As Object = Nothing) As Object
            ' With neither Before nor After, the sheet goes first, whereas Excel puts it before
            ' the active sheet. Count and Type are ignored, so one worksheet is added where Excel
            ' would add Count of them.
            Dim vPosicao As Integer = 1
            If TypeOf After Is Worksheet Then
                vPosicao = CType(After, Worksheet).Index + 1
            ElseIf TypeOf Before Is Worksheet Then
                vPosicao = CType(Before, Worksheet).Index
            End If
            Dim vNumero As Integer = vBook.XL.Worksheets.Count + 1
            Do While vBook.XL.Worksheets.Contains("Planilha" & vNumero)
                vNumero += 1
            Loop
            Return New Worksheet(vBook, vBook.XL.Worksheets.Add("Planilha" & vNumero, vPosicao))
        End Function
    End Class

    Public Class Worksheet
        Friend ReadOnly XL As IXLWorksheet
        Friend ReadOnly Book As Workbook

        Friend Sub New(varBook As Workbook, varXL As IXLWorksheet)
            Book = varBook
            XL = varXL
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Book.Application
            End Get
        End Property

        Public Property Name As String
            Get
                Return XL.Name
            End Get
            Set(value As String)
                XL.Name = value
            End Set
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return XL.Position
            End Get
        End Property

        ''' <summary>Every cell of the sheet; Cells(row, column) is one cell.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, Excel.Range.Tipo.Celulas)
            End Get
        End Property

        ''' <summary>Rows(n) is the whole row n.</summary>
        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, Excel.Range.Tipo.Linhas)
            End Get
        End Property

        ''' <summary>Columns(n) is the whole column n.</summary>
        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber, Excel.Range.Tipo.Colunas)
            End Get
        End Property

        ''' <summary>A range by its A1 address ("B2", "e1:e10"), or from Cell1 to Cell2.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim vEnd As IXLRangeAddress = EnderecoDe(Cell1)
                If Cell2 IsNot Nothing AndAlso Not TypeOf Cell2 Is System.Reflection.Missing Then
                    Dim vFim As IXLRangeAddress = EnderecoDe(Cell2)
                    Return New Range(Me, Math.Min(vEnd.FirstAddress.RowNumber, vFim.FirstAddress.RowNumber),
                                     Math.Min(vEnd.FirstAddress.ColumnNumber, vFim.FirstAddress.ColumnNumber),
                                     Math.Max(vEnd.LastAddress.RowNumber, vFim.LastAddress.RowNumber),
                                     Math.Max(vEnd.LastAddress.ColumnNumber, vFim.LastAddress.ColumnNumber), Excel.Range.Tipo.Celulas)
                End If
                Return New Range(Me, vEnd.FirstAddress.RowNumber, vEnd.FirstAddress.ColumnNumber,
                                 vEnd.LastAddress.RowNumber, vEnd.LastAddress.ColumnNumber, Excel.Range.Tipo.Celulas)
            End Get
        End Property

        Private Function EnderecoDe(varCelula As Object) As IXLRangeAddress
            If TypeOf varCelula Is Range Then Return CType(varCelula, Range).XL.RangeAddress
            Return XL.Range(CStr(varCelula)).RangeAddress
        End Function
    End Class

    ''' <summary>
    ''' A block of cells (rows R1 to R2, columns C1 to C2). Indexing follows its kind: a block of
    ''' cells takes (row, column) from its top-left corner; the sheet's Rows and Columns take a
    ''' row or column number.
    ''' </summary>
    Public Class Range
        Friend Enum Tipo
            Celulas
            Linhas
            Colunas
        End Enum

        Private ReadOnly vPlan As Worksheet
        Private ReadOnly R1, C1, R2, C2 As Integer
        Private ReadOnly vTipo As Tipo

        Friend Sub New(varPlan As Worksheet, varR1 As Integer, varC1 As Integer, varR2 As Integer, varC2 As Integer, varTipo As Tipo)
            vPlan = varPlan
            R1 = varR1 : C1 = varC1 : R2 = varR2 : C2 = varC2
            vTipo = varTipo
        End Sub

        Friend ReadOnly Property XL As IXLRange
            Get
                Return vPlan.XL.Range(R1, C1, R2, C2)
            End Get
        End Property

        Private ReadOnly Property Celula As IXLCell
            Get
                Return vPlan.XL.Cell(R1, C1)
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return vPlan.Application
            End Get
        End Property

        Public ReadOnly Property Worksheet As Worksheet
            Get
                Return vPlan
            End Get
        End Property

        Public ReadOnly Property Row As Integer
            Get
                Return R1
            End Get
        End Property

        Public ReadOnly Property Column As Integer
            Get
                Return C1
            End Get
        End Property

        ''' <summary>
        ''' Reading gives a one-cell Range (or a whole row or column); writing sets that cell's
        ''' value, as Excel does.
        ''' </summary>
        Default Public Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Object
            Get
                Select Case vTipo
                    Case Tipo.Linhas
                        Dim vLinha As Integer = R1 + CInt(RowIndex) - 1
                        Return New Range(vPlan, vLinha, C1, vLinha, C2, Tipo.Linhas)
                    Case Tipo.Colunas
                        Dim vColuna As Integer = C1 + CInt(RowIndex) - 1
                        Return New Range(vPlan, R1, vColuna, R2, vColuna, Tipo.Colunas)
                    Case Else
                        Dim vLinha As Integer = R1 + CInt(RowIndex) - 1
                        ' A single index on a block of cells is taken as a row of its first
                        ' column: Item(3) on B2:D4 gives row 2+3-1 = 4, column 2, so B4. Excel
                        ' counts across each row first, so its Item(3) there is D2.
                        Dim vColuna As Integer = C1 + If(ColumnIndex Is Nothing, 1, CInt(ColumnIndex)) - 1
                        Return New Range(vPlan, vLinha, vColuna, vLinha, vColuna, Tipo.Celulas)
                End Select
            End Get
            Set(value As Object)
                CType(Item(RowIndex, ColumnIndex), Range).Value = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing for an empty cell; Double, String, Date or Boolean otherwise. Writing text
        ''' works as typing it: a leading apostrophe keeps it as text, and text that reads as a
        ''' number in the current culture is stored as a number. A date gets a date format.
        ''' </summary>
        Public Property Value As Object
            Get
                ' Only the top-left cell is read, even for a larger block. Excel returns a
                ' two-dimensional array of all the block's values.
                Dim v As XLCellValue = Celula.Value
                If v.IsBlank Then Return Nothing
                If v.IsNumber Then Return v.GetNumber()
                If v.IsText Then Return v.GetText()
                If v.IsDateTime Then Return v.GetDateTime()
                If v.IsBoolean Then Return v.GetBoolean()
                If v.IsTimeSpan Then Return v.GetTimeSpan().TotalDays
                Return v.ToString()
            End Get
            Set(value As Object)
                For vLinha = R1 To R2
                    For vColuna = C1 To C2
                        GravaValor(vPlan.XL.Cell(vLinha, vColuna), value)
                    Next
                Next
            End Set
        End Property

        Private Shared Sub GravaValor(varCelula As IXLCell, varValor As Object)
            If varValor Is Nothing OrElse TypeOf varValor Is DBNull Then
                varCelula.Clear(XLClearOptions.Contents)
            ElseIf TypeOf varValor Is String Then
                Dim vTexto As String = CStr(varValor)
                Dim vNumero As Double
                If vTexto.StartsWith("'") Then
                    varCelula.SetValue(vTexto.Substring(1))
                    varCelula.Style.IncludeQuotePrefix = True
                ElseIf vTexto.StartsWith("=") AndAlso vTexto.Length > 1 Then
                    varCelula.FormulaA1 = vTexto.Substring(1)
                ElseIf Double.TryParse(vTexto, NumberStyles.Number, CultureInfo.CurrentCulture, vNumero) Then
                    varCelula.SetValue(vNumero)
                Else
                    varCelula.SetValue(vTexto)
                End If
            ElseIf TypeOf varValor Is Date Then
                varCelula.SetValue(CDate(varValor))
            ElseIf TypeOf varValor Is Boolean Then
                varCelula.SetValue(CBool(varValor))
            ElseIf TypeOf varValor Is TimeSpan Then
                varCelula.SetValue(CType(varValor, TimeSpan))
            ElseIf IsNumeric(varValor) Then
                varCelula.SetValue(CDbl(varValor))
            Else
                varCelula.SetValue(varValor.ToString())
            End If
        End Sub

        ''' <summary>"=..." when the cell holds a formula, else its value as text.</summary>
        Public Property Formula As Object
            Get
                If Celula.HasFormula Then Return "=" & Celula.FormulaA1
                ' For a cell with no formula, this gives the displayed text with the number format
                ' applied: 0.5 formatted "0%" gives "50%". Excel's Formula returns the constant
                ' itself, "0.5".
                Return Celula.GetFormattedString()
            End Get
            Set(value As Object)
                Me.Value = value
            End Set
        End Property

        ''' <summary>Excel's code of the format: "General" when none is set.</summary>
        Public Property NumberFormat As Object
            Get
                Dim vFormato = Celula.Style.NumberFormat
                If vFormato.Format <> "" Then Return vFormato.Format
                Select Case vFormato.NumberFormatId
                    Case 1 : Return "0"
                    Case 2 : Return "0.00"
                    Case 3 : Return "#,##0"
                    Case 4 : Return "#,##0.00"
                    Case 9 : Return "0%"
                    Case 10 : Return "0.00%"
                    Case 14 : Return "m/d/yyyy"
                    Case 22 : Return "m/d/yyyy h:mm"
                    Case 49 : Return "@"
                    Case Else : Return "General"
                End Select
            End Get
            Set(value As Object)
                If CStr(value) = "@" Then
                    XL.Style.NumberFormat.NumberFormatId = 49
                ElseIf CStr(value) = "General" Then
                    XL.Style.NumberFormat.NumberFormatId = 0
                Else
                    XL.Style.NumberFormat.Format = CStr(value)
                End If
            End Set
        End Property

        ''' <summary>Excel's codes: -4131 left, -4108 centre, -4152 right, 1 general.</summary>
        Public Property HorizontalAlignment As Object
            Get
                Select Case Celula.Style.Alignment.Horizontal
                    Case XLAlignmentHorizontalValues.Left : Return -4131
                    Case XLAlignmentHorizontalValues.Center : Return -4108
                    Case XLAlignmentHorizontalValues.Right : Return -4152
                    Case Else : Return 1
                End Select
            End Get
            Set(value As Object)
                ' Excel's other codes, such as -4130 justify, 5 fill and -4117 distributed, all
                ' become General here. The getter likewise reports those alignments as 1.
                Select Case CInt(value)
                    Case -4131 : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Left
                    Case -4108 : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                    Case -4152 : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Right
                    Case Else : XL.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.General
                End Select
            End Set
        End Property

        ''' <summary>The width of the range's columns, in characters.</summary>
        Public Property ColumnWidth As Object
            Get
                ' Only the first column's width is returned. Excel returns Null when the range's
                ' columns differ in width.
                Return vPlan.XL.Column(C1).Width
            End Get
            Set(value As Object)
                If value Is Nothing Then Exit Property
                For vColuna = C1 To C2
                    vPlan.XL.Column(vColuna).Width = CDbl(value)
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(XL.Style)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(XL.Style)
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(XL.Style)
            End Get
        End Property

        Public ReadOnly Property FormatConditions As FormatConditions
            Get
                Return New FormatConditions(Me)
            End Get
        End Property

        Public Sub Merge(Optional ByVal Across As Object = Nothing)
            ' Across is ignored, so the whole block becomes one merged cell. Excel with Across
            ' True merges each row of it separately.
            XL.Merge()
        End Sub

        ''' <summary>A row or column opens a new one before it; a block of cells shifts down.</summary>
        Public Sub Insert(Optional ByVal Shift As Object = Nothing, Optional ByVal CopyOrigin As Object = Nothing)
            ' Shift and CopyOrigin are ignored, so a block of cells always moves down. Excel's
            ' Shift can move it right, and without Shift Excel picks the direction from the
            ' range's shape.
            Select Case vTipo
                Case Tipo.Linhas : vPlan.XL.Row(R1).InsertRowsAbove(R2 - R1 + 1)
                Case Tipo.Colunas : vPlan.XL.Column(C1).InsertColumnsBefore(C2 - C1 + 1)
                Case Else : XL.InsertRowsAbove(R2 - R1 + 1)
            End Select
        End Sub

        Public Sub Delete(Optional ByVal Shift As Object = Nothing)
            ' Shift is ignored, so a deleted block of cells always pulls the cells below up. Excel
            ' can shift cells left instead, and without Shift it decides from the range's shape.
            Select Case vTipo
                Case Tipo.Linhas
                    For vLinha = R2 To R1 Step -1
                        vPlan.XL.Row(vLinha).Delete()
                    Next
                Case Tipo.Colunas
                    For vColuna = C2 To C1 Step -1
                        vPlan.XL.Column(vColuna).Delete()
                    Next
                Case Else : XL.Delete(XLShiftDeletedCells.ShiftCellsUp)
            End Select
        End Sub
    End Class

    ''' <summary>Colours are given as System.Drawing.Color or as Excel's RGB number (red in the low byte).</summary>
    Friend Module mCores
        Friend Function CorXL(varCor As Object) As XLColor
            If TypeOf varCor Is Color Then Return XLColor.FromColor(CType(varCor, Color))
            Return XLColor.FromColor(ColorTranslator.FromOle(CInt(varCor)))
        End Function

        Friend Function CorOle(varCor As XLColor) As Integer
            Try
                Return ColorTranslator.ToOle(varCor.Color)
            Catch ex As Exception
                Return 0
            End Try
        End Function

        ''' <summary>Excel's ColorIndex n is entry n + 7 of the file's indexed colours.</summary>
        Friend Function CorIndice(varIndice As Object) As XLColor
            ' Excel's special values, -4142 for no colour and -4105 for automatic, get no special
            ' case here and are passed on as indexes like any other number.
            Return XLColor.FromIndex(CInt(varIndice) + 7)
        End Function
    End Module

    Public Class Font
        Private ReadOnly vEstilo As IXLStyle

        Friend Sub New(varEstilo As IXLStyle)
            vEstilo = varEstilo
        End Sub

        Public Property Bold As Object
            Get
                Return vEstilo.Font.Bold
            End Get
            Set(value As Object)
                If value IsNot Nothing Then vEstilo.Font.Bold = CBool(value)
            End Set
        End Property

        Public Property Size As Object
            Get
                Return vEstilo.Font.FontSize
            End Get
            Set(value As Object)
                If value IsNot Nothing Then vEstilo.Font.FontSize = CDbl(value)
            End Set
        End Property

        Public Property Color As Object
            Get
                Return CorOle(vEstilo.Font.FontColor)
            End Get
            Set(value As Object)
                If value IsNot Nothing Then vEstilo.Font.FontColor = CorXL(value)
            End Set
        End Property

        Public WriteOnly Property ColorIndex As Object
            Set(value As Object)
                vEstilo.Font.FontColor = CorIndice(value)
            End Set
        End Property
    End Class

    Public Class Interior
        Private ReadOnly vEstilo As IXLStyle

        Friend Sub New(varEstilo As IXLStyle)
            vEstilo = varEstilo
        End Sub

        Public Property Color As Object
            Get
                Return CorOle(vEstilo.Fill.BackgroundColor)
            End Get
            Set(value As Object)
                If value IsNot Nothing Then vEstilo.Fill.BackgroundColor = CorXL(value)
            End Set
        End Property

        Public WriteOnly Property ColorIndex As Object
            Set(value As Object)
                vEstilo.Fill.BackgroundColor = CorIndice(value)
            End Set
        End Property
    End Class

    Public Class Borders
        Private ReadOnly vEstilo As IXLStyle

        Friend Sub New(varEstilo As IXLStyle)
            vEstilo = varEstilo
        End Sub

        ''' <summary>Draws a thin outline in the colour.</summary>
        Public WriteOnly Property ColorIndex As Object
            Set(value As Object)
                ' Only the outer edge of the range gets the thin line here. Excel's
                ' Borders.ColorIndex colours every border of the range, including the lines
                ' between its cells.
                vEstilo.Border.OutsideBorder = XLBorderStyleValues.Thin
                vEstilo.Border.OutsideBorderColor = CorIndice(value)
            End Set
        End Property
    End Class

    ''' <summary>The conditional formats that touch a range.</summary>
    Public Class FormatConditions
        Private ReadOnly vRange As Range

        Friend Sub New(varRange As Range)
            vRange = varRange
        End Sub

        Private Function Lista() As List(Of IXLConditionalFormat)
            Dim vEnd = vRange.XL.RangeAddress
            Return vRange.Worksheet.XL.ConditionalFormats.Where(Function(f) f.Range.RangeAddress.Intersects(vEnd)).ToList()
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Lista().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As FormatCondition
            Get
                Return New FormatCondition(Lista()(CInt(Index) - 1).Style)
            End Get
        End Property

        Public Sub Delete()
            Dim vApagar = Lista()
            vRange.Worksheet.XL.ConditionalFormats.Remove(Function(f) vApagar.Contains(f))
        End Sub

        ''' <summary>
        ''' A cell-value rule (equal, greater, less and the rest) against Formula1: a number, or
        ''' text read as a formula when it starts with "=" and as a value otherwise.
        ''' </summary>
        Public Function Add(ByVal Type As XlFormatConditionType, Optional ByVal [Operator] As Object = Nothing,
                            Optional ByVal Formula1 As Object = Nothing, Optional ByVal Formula2 As Object = Nothing) As FormatCondition
            Dim vFormato = vRange.XL.AddConditionalFormat()
            Dim vTexto As String = If(Formula1 Is Nothing, "", Formula1.ToString())
            Dim vNumerico As Boolean = TypeOf Formula1 Is Double OrElse TypeOf Formula1 Is Integer OrElse TypeOf Formula1 Is Decimal OrElse TypeOf Formula1 Is Single
            Dim vNumero As Double = If(vNumerico, CDbl(Formula1), 0)
            If Type = XlFormatConditionType.xlExpression Then
                Return New FormatCondition(vFormato.WhenIsTrue(vTexto))
            End If
            Dim vEstilo As IXLStyle
            Select Case CType([Operator], XlFormatConditionOperator)
                Case XlFormatConditionOperator.xlEqual
                    vEstilo = If(vNumerico, vFormato.WhenEquals(vNumero), vFormato.WhenEquals(vTexto))
                Case XlFormatConditionOperator.xlNotEqual
                    vEstilo = If(vNumerico, vFormato.WhenNotEquals(vNumero), vFormato.WhenNotEquals(vTexto))
                Case XlFormatConditionOperator.xlGreater
                    vEstilo = If(vNumerico, vFormato.WhenGreaterThan(vNumero), vFormato.WhenGreaterThan(vTexto))
                Case XlFormatConditionOperator.xlLess
                    vEstilo = If(vNumerico, vFormato.WhenLessThan(vNumero), vFormato.WhenLessThan(vTexto))
                Case XlFormatConditionOperator.xlGreaterEqual
                    vEstilo = If(vNumerico, vFormato.WhenEqualOrGreaterThan(vNumero), vFormato.WhenEqualOrGreaterThan(vTexto))
                Case XlFormatConditionOperator.xlLessEqual
                    vEstilo = If(vNumerico, vFormato.WhenEqualOrLessThan(vNumero), vFormato.WhenEqualOrLessThan(vTexto))
                Case Else
                    Dim vTexto2 As String = If(Formula2 Is Nothing, "", Formula2.ToString())
                    If CType([Operator], XlFormatConditionOperator) = XlFormatConditionOperator.xlNotBetween Then
                        vEstilo = vFormato.WhenNotBetween(vTexto, vTexto2)
                    Else
                        vEstilo = vFormato.WhenBetween(vTexto, vTexto2)
                    End If
            End Select
            Return New FormatCondition(vEstilo)
        End Function
    End Class

    Public Class FormatCondition
        Private ReadOnly vEstilo As IXLStyle

        Friend Sub New(varEstilo As IXLStyle)
            vEstilo = varEstilo
        End Sub

        Public ReadOnly Property Font As Font
            Get
                Return New Font(vEstilo)
            End Get
        End Property

        Public ReadOnly Property Interior As Interior
            Get
                Return New Interior(vEstilo)
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return New Borders(vEstilo)
            End Get
        End Property
    End Class

End Namespace
