' Drives Excel through COM interop to build, fill, format and save workbooks, and converts files:
' semicolon-separated text to .xlsx, and a worksheet to SQL scripts with backtick-quoted names. An
' instance holds a hidden Excel application, one workbook and a current worksheet. The
' constructor, Novo or Open create these, the cell, row, column and sheet methods act on the
' current worksheet, and Save or Close end the instance's use. CellSetValue records the highest
' row written. GetLastRow returns that row and ColSetProperty uses it to size whole-column ranges,
' so data should be written before column formatting is applied. The shared converters start and
' quit their own Excel instances.
Imports System.IO
Imports Microsoft.Office.Interop

Public Class cExcel

    ''' <summary>
    ''' Formatting request for a cell or range. Every field is nullable, and CellSetProperty skips
    ''' any field left as Nothing, so one object changes only what was set on it.
    ''' </summary>
    Public Class CellProperties
        ''' <summary>
        ''' The integer values matter: CellSetProperty selects on CInt(Format) 0, 1 and 2, and
        ''' CellSetValue treats -1 as no conversion. Data (3) has no branch in CellSetProperty, so
        ''' it leaves cells unchanged there.
        ''' </summary>
        Public Enum CellFormat
            Nenhum = -1
            Text = 0
            Numeric = 1
            Moeda = 2
            Data = 3
        End Enum

        Public Format As CellFormat?
        Public FontBold As Boolean?
        Public FontSize As Double?
        Public Alignment As HorizontalAlignment?
        ''' <summary>
        ''' Applied as Excel ColumnWidth, so setting it on a single cell resizes that cell's whole
        ''' column.
        ''' </summary>
        Public Width As Double?
        Public BackColor As Color?
        Public ForeColor As Color?

    End Class

    Private vgExcelApp As Microsoft.Office.Interop.Excel.Application
    Private vgExcelBook As Microsoft.Office.Interop.Excel.Workbook
    ''' <summary>
    ''' Current worksheet. Every cell, row and column method targets it, and SheetIndex and SheetAdd
    ''' replace it.
    ''' </summary>
    Private vgExcelSheet As Microsoft.Office.Interop.Excel.Worksheet
    ''' <summary>
    ''' 1-based index of the current worksheet as last set through SheetIndex or SheetAdd. The
    ''' constructor, Novo and Open select sheet 1 without changing this value.
    ''' </summary>
    Private vpSheet As Integer = 1
    ''' <summary>
    ''' Set to Missing.Value only when a new workbook is added. Save passes it for the optional COM
    ''' arguments it skips.
    ''' </summary>
    Private vgMisValue As Object
    ''' <summary>
    ''' Highest row written by CellSetValue. A value of 0 means unknown, which makes GetLastRow scan
    ''' the sheet. Only GetLastRow with varReset clears it.
    ''' </summary>
    Private varUltimaRow As Integer = 0
    ''' <summary>
    ''' Target path that Save uses when it is given no path.
    ''' </summary>
    Private vgArquivo As String

    ''' <summary>
    ''' Keeps the path and starts a hidden Excel. An existing file is opened; otherwise a blank
    ''' workbook is created, and it reaches that path only through Save. The first worksheet becomes
    ''' current.
    ''' </summary>
    Public Sub New(ByVal varArquivo As String)

        vgArquivo = varArquivo
        vgExcelApp = New Microsoft.Office.Interop.Excel.Application
        vgExcelApp.Visible = False
        If File.Exists(varArquivo) = True Then
            vgExcelBook = vgExcelApp.Workbooks.Open(varArquivo)
        Else
            vgMisValue = System.Reflection.Missing.Value
            vgExcelBook = vgExcelApp.Workbooks.Add(vgMisValue)
        End If
        vgExcelSheet = vgExcelBook.Worksheets(1)
    End Sub

    ''' <summary>
    ''' Closes the current workbook without saving, quits that Excel and starts a fresh hidden one
    ''' with a blank workbook. vgArquivo is kept, so a later Save without a path targets the
    ''' previous file. Because the new workbook's FullName differs from that path, Save takes the
    ''' SaveAs branch and overwrites the file.
    ''' </summary>
    Sub Novo()
        FechaExcel(vgExcelApp, vgExcelBook)
        vgExcelApp = New Microsoft.Office.Interop.Excel.Application()
        vgExcelApp.Visible = False
        vgMisValue = System.Reflection.Missing.Value
        vgExcelBook = vgExcelApp.Workbooks.Add(vgMisValue)
        vgExcelSheet = vgExcelBook.Worksheets(1)
    End Sub

    ''' <summary>
    ''' Same steps as the constructor, but first discards the open workbook unsaved and quits its
    ''' Excel.
    ''' </summary>
    Sub Open(ByVal varArquivo As String)
        FechaExcel(vgExcelApp, vgExcelBook)
        vgArquivo = varArquivo
        vgExcelApp = New Microsoft.Office.Interop.Excel.Application
        vgExcelApp.Visible = False
        If File.Exists(varArquivo) = True Then
            vgExcelBook = vgExcelApp.Workbooks.Open(varArquivo)
        Else
            vgMisValue = System.Reflection.Missing.Value
            vgExcelBook = vgExcelApp.Workbooks.Add(vgMisValue)
        End If
        vgExcelSheet = vgExcelBook.Worksheets(1)
    End Sub

    ''' <summary>
    ''' Copies the visible grid columns and all grid rows to the current sheet. Data goes first;
    ''' then, for each column, the width, alignment, number format, header cell and a gray closing
    ''' cell. Hidden columns leave no gap, and the first visible column lands at varColIni + 1. With
    ''' varRowIni = 1 and 3 grid rows, the header is row 1, data fills rows 2 to 4 and the gray row
    ''' is 5.
    ''' </summary>
    Public Sub DataGridView2Excel(ByVal vGridview As DataGridView, ByVal varRowIni As Integer, ByVal varColIni As Integer,
                               Optional ByRef varLabel As System.Windows.Forms.Label = Nothing)

        For vpLin = 0 To vGridview.Rows.Count - 1
            If IsNothing(varLabel) = False Then
                ' Shows how many rows remain, counting down from Rows.Count to 1.
                varLabel.Text = "Gerando planilha... " & vGridview.Rows.Count - vpLin
            End If
            Threading.Thread.Yield()

            ' Data starts one row below the header row varRowIni.
            Dim vpLinExcel As Integer = varRowIni + 1
            Dim vpCol As Integer = varColIni

            For vpCollumn = 0 To vGridview.Columns.Count - 1
                If vGridview.Columns(vpCollumn).Visible = False Then
                    Continue For
                End If

                vpCol = vpCol + 1

                ' FormattedValue is the text the grid displays, so the sheet receives the
                ' displayed string, and CellSetValue then converts it according to the column
                ' format.
                Dim vpvalue = CStr(vGridview.Rows(vpLin).Cells(vpCollumn).FormattedValue)
                Dim varFormat As String = vGridview.Columns(vpCollumn).DefaultCellStyle.Format

                ' Only "d" and "N2" choose a conversion here. "N0" and every other format are
                ' written as raw strings that Excel interprets itself; "N0" is handled only in the
                ' column properties below.
                Select Case varFormat
                    Case "d"
                        CellSetValue(vpLin + vpLinExcel, vpCol, vpvalue, CellProperties.CellFormat.Data)
                    Case "N2"
                        CellSetValue(vpLin + vpLinExcel, vpCol, vpvalue, CellProperties.CellFormat.Moeda)
                    Case Else
                        CellSetValue(vpLin + vpLinExcel, vpCol, vpvalue)
                End Select


            Next
        Next

        ' This pass runs after all data is written, so varUltimaRow already holds the last data
        ' row, and ColSetProperty uses it as the end of each column range.
        Dim varColindex As Integer = varColIni

        For vpCollumn = 0 To vGridview.Columns.Count - 1
            If vGridview.Columns(vpCollumn).Visible = False Then
                Continue For
            End If

            Dim varPropriedades As New CellProperties
            ' The grid width in pixels divided by 6 becomes the Excel column width; a 120-pixel
            ' column gives 20.
            varPropriedades.Width = vGridview.Columns(vpCollumn).Width / 6

            ' Only MiddleCenter and MiddleRight are mapped. Any other grid alignment leaves
            ' Excel's alignment untouched.
            If vGridview.Columns(vpCollumn).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter Then
                varPropriedades.Alignment = HorizontalAlignment.Center
            End If

            If vGridview.Columns(vpCollumn).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight Then
                varPropriedades.Alignment = HorizontalAlignment.Right
            End If
            Dim varFormat As String = vGridview.Columns(vpCollumn).DefaultCellStyle.Format

            If varFormat = "d" Then
                varPropriedades.Format = CellProperties.CellFormat.Data
            End If

            If varFormat = "N0" Then
                varPropriedades.Format = CellProperties.CellFormat.Numeric
            End If

            If varFormat = "N2" Then
                varPropriedades.Format = CellProperties.CellFormat.Moeda
            End If

            varColindex = varColindex + 1
            ' Covers rows 1 through the last written row of that column, so it also reaches the
            ' header cell, whose text and style are set next.
            ColSetProperty(varColindex, varPropriedades)

            CellSetValue(varRowIni, varColindex, vGridview.Columns(vpCollumn).HeaderText)
            ' A fresh object keeps the column's width, alignment and format out of the header
            ' styling.
            varPropriedades = New CellProperties
            varPropriedades.FontBold = True
            varPropriedades.BackColor = Color.FromArgb(189, 215, 238)
            CellSetProperty(varRowIni, varColindex, varPropriedades)

            ' The same object is reused, so the closing row below the data is bold as well, with a
            ' gray fill instead of the header's light blue.
            varPropriedades.BackColor = Color.FromArgb(128, 128, 128)
            ' varRowIni + Rows.Count + 1 is the first row after the data.
            CellSetProperty(varRowIni + vGridview.Rows.Count + 1, varColindex, varPropriedades)

        Next

    End Sub

    Public Sub CellSetFormula(ByVal varRow As Integer, ByVal varCol As Integer, ByVal varValue As String)
        vgExcelSheet.Cells(varRow, varCol).Formula = varValue
    End Sub

    ''' <summary>
    ''' Any COM error yields the empty string instead of an exception.
    ''' </summary>
    Public Function CellGetFormula(ByVal varRow As Integer, ByVal varCol As Integer)
        Dim varResult As String = ""
        Try
            varResult = vgExcelSheet.Cells(varRow, varCol).Formula()
        Catch ex As Exception

        End Try
        Return varResult
    End Function

    ''' <summary>
    ''' The cached last row is raised before the write, so it updates even if the write fails. The
    ''' default -1 assigns the string and lets Excel interpret it. Text forces literal text. Numeric
    ''' and Moeda parse with CDbl under the current culture and fall back to the raw string. Data
    ''' writes real dates or an error-marked string.
    ''' </summary>
    Public Sub CellSetValue(ByVal varRow As Integer, ByVal varCol As Integer, ByVal varValue As String, Optional ByVal varProperties As cExcel.CellProperties.CellFormat = CType(-1, CellProperties.CellFormat))
        If varUltimaRow < varRow Then
            varUltimaRow = varRow
        End If
        If varProperties = CType(-1, CellProperties.CellFormat) Then
            vgExcelSheet.Cells(varRow, varCol) = varValue
        Else
            If varProperties = CellProperties.CellFormat.Text Then
                ' The leading apostrophe makes Excel keep the entry as text even if it looks like
                ' a number or a date.
                vgExcelSheet.Cells(varRow, varCol) = "'" & varValue
            End If
            If varProperties = CellProperties.CellFormat.Numeric Then
                Try
                    ' CDbl throws on text such as "abc", so the Catch writes the string unchanged.
                    vgExcelSheet.Cells(varRow, varCol).value = CDbl(varValue) * 1
                Catch ex As Exception
                    vgExcelSheet.Cells(varRow, varCol).value = varValue
                End Try

            End If
            If varProperties = CellProperties.CellFormat.Moeda Then
                Try
                    vgExcelSheet.Cells(varRow, varCol).value = CDbl(varValue) * 1
                    ' The number format is set only after a successful conversion; a failed parse
                    ' leaves the cell without it.
                    vgExcelSheet.Cells(varRow, varCol).NumberFormat = "#,###,###.00"
                Catch ex As Exception
                    vgExcelSheet.Cells(varRow, varCol).value = varValue
                End Try

            End If
            If varProperties = CellProperties.CellFormat.Data Then
                ' Strings that IsDate rejects are written with an "Err-Data" prefix. A bad date
                ' therefore shows up in the sheet instead of raising an error.
                If IsDate(varValue) Then
                    Try
                        vgExcelSheet.Cells(varRow, varCol) = CDate(varValue)
                    Catch ex As Exception
                        vgExcelSheet.Cells(varRow, varCol) = "Err-Data: : " & varValue
                    End Try
                Else
                    vgExcelSheet.Cells(varRow, varCol) = "Err-Data : " & varValue
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the cell value converted to String. An empty cell gives Nothing, and so does any
    ''' exception.
    ''' </summary>
    Public Function CellGetValue(ByVal varRow As Integer, ByVal varCol As Integer) As String
        Dim varRetorno As String = ""
        Try
            varRetorno = vgExcelSheet.Cells(varRow, varCol).value
            Return varRetorno
        Catch ex As Exception

        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' varFormat is an Excel number format code such as "@" or "#,###,###.00".
    ''' </summary>
    Public Sub CellSetFormat(ByVal varRow As Integer, ByVal varCol As Integer, ByVal varFormat As String)
        vgExcelSheet.Cells(varRow, varCol).NumberFormat = varFormat
    End Sub

    ''' <summary>
    ''' Applies only the fields that are set. Text switches the cell to the "@" format and turns off
    ''' number-as-text error checking for the whole Excel application, not just this cell. Numeric
    ''' and Moeda read the value as Double and write it back, turning numeric text into a number. A
    ''' value that cannot convert, such as "abc", throws and is left unchanged, and for Moeda it
    ''' also gets no number format.
    ''' </summary>
    Public Sub CellSetProperty(ByVal varRow As Integer, ByVal varCol As Integer, ByVal varProperties As CellProperties)
        If IsNothing(varProperties.Format) = False Then
            Select Case CInt(varProperties.Format)
                Case 0
                    vgExcelSheet.Cells(varRow, varCol).NumberFormat = "@"
                    vgExcelSheet.Cells(varRow, varCol).Application().ErrorCheckingOptions.NumberAsText = False
                Case 1
                    Try
                        Dim varValor As Double = vgExcelSheet.Cells(varRow, varCol).value
                        vgExcelSheet.Cells(varRow, varCol).value = varValor
                    Catch ex As Exception

                    End Try
                Case 2
                    Try
                        Dim varValor As Double = vgExcelSheet.Cells(varRow, varCol).value
                        vgExcelSheet.Cells(varRow, varCol).value = varValor
                        vgExcelSheet.Cells(varRow, varCol).NumberFormat = "#,###,###.00"
                    Catch ex As Exception

                    End Try

            End Select
        End If

        If IsNothing(varProperties.Alignment) = False Then
            ' The WinForms HorizontalAlignment values Left 0, Right 1 and Center 2 are each mapped
            ' to the matching Excel alignment constant.
            If CInt(varProperties.Alignment) = 0 Then vgExcelSheet.Cells(varRow, varCol).HorizontalAlignment = -4131
            If CInt(varProperties.Alignment) = 2 Then vgExcelSheet.Cells(varRow, varCol).HorizontalAlignment = -4108
            If CInt(varProperties.Alignment) = 1 Then vgExcelSheet.Cells(varRow, varCol).HorizontalAlignment = -4152
        End If
        If IsNothing(varProperties.Width) = False Then vgExcelSheet.Cells(varRow, varCol).ColumnWidth = varProperties.Width
        If IsNothing(varProperties.FontBold) = False Then vgExcelSheet.Cells(varRow, varCol).Font().Bold = varProperties.FontBold
        If IsNothing(varProperties.FontSize) = False Then vgExcelSheet.Cells(varRow, varCol).Font().Size = varProperties.FontSize
        ' ColorTranslator.ToOle converts the System.Drawing color into the integer form that
        ' Excel's Color properties take.
        If IsNothing(varProperties.ForeColor) = False Then vgExcelSheet.Cells(varRow, varCol).Font().Color = ColorTranslator.ToOle(varProperties.ForeColor.Value)
        If IsNothing(varProperties.BackColor) = False Then vgExcelSheet.Cells(varRow, varCol).Interior.Color = ColorTranslator.ToOle(varProperties.BackColor.Value)
    End Sub

    ''' <summary>
    ''' Range version, used by ColSetProperty with addresses such as "C1:C4". Here Numeric does
    ''' nothing, and Moeda only sets the number format without converting text to numbers.
    ''' </summary>
    Public Sub CellSetProperty(ByVal varRange As String, ByVal varProperties As CellProperties)
        If IsNothing(varProperties.Format) = False Then
            Select Case CInt(varProperties.Format)
                Case 0
                    vgExcelSheet.Range(varRange).NumberFormat = "@"
                    vgExcelSheet.Range(varRange).Application().ErrorCheckingOptions.NumberAsText = False

                Case 1
                    Try
                    Catch ex As Exception

                    End Try
                Case 2
                    Try
                        vgExcelSheet.Range(varRange).NumberFormat = "#,###,###.00"
                    Catch ex As Exception

                    End Try
            End Select
        End If

        If IsNothing(varProperties.Alignment) = False Then
            If CInt(varProperties.Alignment) = 0 Then vgExcelSheet.Range(varRange).HorizontalAlignment = -4131
            If CInt(varProperties.Alignment) = 2 Then vgExcelSheet.Range(varRange).HorizontalAlignment = -4108
            If CInt(varProperties.Alignment) = 1 Then vgExcelSheet.Range(varRange).HorizontalAlignment = -4152
        End If
        If IsNothing(varProperties.Width) = False Then vgExcelSheet.Range(varRange).ColumnWidth = varProperties.Width
        If IsNothing(varProperties.FontBold) = False Then vgExcelSheet.Range(varRange).Font().Bold = varProperties.FontBold
        If IsNothing(varProperties.FontSize) = False Then vgExcelSheet.Range(varRange).Font().Size = varProperties.FontSize
        If IsNothing(varProperties.ForeColor) = False Then vgExcelSheet.Range(varRange).Font().Color = varProperties.ForeColor
        If IsNothing(varProperties.BackColor) = False Then vgExcelSheet.Range(varRange).Interior.Color = varProperties.BackColor

    End Sub

    Public Sub MergeCells(ByVal varRange As String)
        vgExcelSheet.Range(varRange).Merge()
    End Sub

    ''' <summary>
    ''' Shifts rows down without adjusting varUltimaRow, so GetLastRow keeps returning the earlier
    ''' value.
    ''' </summary>
    Public Sub InsertRow(ByVal varRow As Integer)
        vgExcelSheet.Rows(varRow).Insert()
    End Sub

    ''' <summary>
    ''' Shifts the rows below up; varUltimaRow is not adjusted.
    ''' </summary>
    Public Sub RemoveRow(ByVal varRow As Integer)
        vgExcelSheet.Rows(varRow).Delete()
    End Sub
    Public Sub InsertCol(ByVal varCol As Integer)
        vgExcelSheet.Columns(varCol).Insert()
    End Sub

    ''' <summary>
    ''' Formats the used part of a column, from row 1 to GetLastRow. When a row has already been
    ''' written, that end row is the cached highest written row.
    ''' </summary>
    Public Sub ColSetProperty(ByVal varCol As Integer, ByVal varProperties As CellProperties)

        Dim bUltimaLinha As Integer = GetLastRow(varCol)
        ' Converts a 1-based index to column letters. 3 gives "C". For 28, (27 \ 26) + 64 gives
        ' "A" and (27 Mod 26) + 65 gives "B", so "AB". The two-letter form reaches "ZZ" at 702.
        Dim varLetra As String = Chr(varCol + 64)
        If varCol > 26 Then varLetra = Chr((varCol - 1) \ 26 + 64) & Chr((varCol - 1) Mod 26 + 65)
        Dim varRange As String = varLetra & "1:" & varLetra & bUltimaLinha
        CellSetProperty(varRange, varProperties)
    End Sub

    ''' <summary>
    ''' Returns the cached row when it is nonzero. Otherwise scans varCol downward from varRowIni
    ''' and returns and caches the first empty row: ToString on an empty cell's value throws, which
    ''' ends the scan. After a scan the result is one past the filled block; after CellSetValue it
    ''' is the last row written. varCol matters only for the scan.
    ''' </summary>
    Public Function GetLastRow(ByVal varCol As Integer, Optional ByVal varReset As Boolean = False, Optional varRowIni As Integer = 1)
        If varReset = True Then varUltimaRow = 0

        If varUltimaRow <> 0 Then
            Return varUltimaRow
        Else
            For vpRow = varRowIni To 999999
                Try
                    Dim varValue As String = vgExcelSheet.Cells(vpRow, varCol).value.ToString()
                Catch ex As Exception
                    varUltimaRow = vpRow
                    Return vpRow
                End Try
            Next
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Adds three conditional formats to the range, for values below, equal to and above varValor.
    ''' Each takes its font color from the matching properties object, and its fill only when
    ''' BackColor is set. Repeated calls add more conditions instead of replacing existing ones.
    ''' </summary>
    Public Sub ColSetMacroValue(ByVal varRange As String, ByVal varValor As Double, ByVal varPropertyMenor As CellProperties, ByVal varPropertyIgual As CellProperties, ByVal varPropertyMaior As CellProperties)
        With vgExcelSheet.Range(varRange).FormatConditions.Add(Excel.XlFormatConditionType.xlCellValue, Excel.XlFormatConditionOperator.xlLess, varValor)
            .Font.Color = varPropertyMenor.ForeColor
            If IsNothing(varPropertyMenor.BackColor) = False Then
                .Interior.Color = varPropertyMenor.BackColor
            End If
        End With
        With vgExcelSheet.Range(varRange).FormatConditions.Add(Excel.XlFormatConditionType.xlCellValue, Excel.XlFormatConditionOperator.xlEqual, varValor)
            .Font.Color = varPropertyIgual.ForeColor
            If IsNothing(varPropertyIgual.BackColor) = False Then
                .Interior.Color = varPropertyIgual.BackColor
            End If
        End With
        With vgExcelSheet.Range(varRange).FormatConditions.Add(Excel.XlFormatConditionType.xlCellValue, Excel.XlFormatConditionOperator.xlGreater, varValor)
            .Font.Color = varPropertyMaior.ForeColor
            If IsNothing(varPropertyMaior.BackColor) = False Then
                .Interior.Color = varPropertyMaior.BackColor
            End If
        End With

    End Sub

    ''' <summary>
    ''' Works only on fixed addresses of the current sheet (A1, B2 and E1:E10) and takes no input.
    ''' </summary>
    Sub AddMacro()
        vgExcelSheet.Cells(1, 1).Formula = "="
        ' Deleting B2's conditions first makes the one added next FormatConditions(1), which the
        ' following With block styles.
        vgExcelSheet.Cells(2, 2).FormatConditions.Delete()

        vgExcelSheet.Cells(2, 2).FormatConditions.Add(Excel.XlFormatConditionType.xlCellValue, Excel.XlFormatConditionOperator.xlEqual, "$B$3>0")

        With vgExcelSheet.Cells(2, 2).FormatConditions(1).Interior
            .ColorIndex = 46
        End With

        ' E1:E10 gets bold font and colored borders wherever a value is greater than A1.
        With vgExcelSheet.Range("e1:e10").FormatConditions.Add(Type:=Excel.XlFormatConditionType.xlCellValue, Operator:=Excel.XlFormatConditionOperator.xlGreater, Formula1:="=$a$1")
            'BORDA'
            With .Borders
                .ColorIndex = 6
            End With
            'FONTE'
            With .Font
                .Bold = True
                .ColorIndex = 3
            End With
        End With

        With vgExcelSheet.Cells(2, 2).FormatConditions.Add(Excel.XlFormatConditionType.xlCellValue, Excel.XlFormatConditionOperator.xlGreater, "5")

            'FUNDO'
            With .Interior
                .ColorIndex = 46
            End With
        End With

    End Sub

    ''' <summary>
    ''' A non-empty path replaces the stored one. The workbook's own existing file is saved in
    ''' place; any other path is saved as .xlsx, over a file already there. The workbook is then
    ''' closed and Excel quit, so this object cannot be used afterwards. An error still closes the
    ''' workbook and quits Excel, and then reaches the caller.
    ''' </summary>
    Public Sub Save(Optional ByVal varArquivo As String = "")
        If varArquivo <> "" Then
            vgArquivo = varArquivo
        End If

        Try
            ' The workbook is saved in place only when the stored path resolves to its own file.
            ' Comparing full paths without regard to case also matches relative or differently
            ' cased spellings. A new workbook, or a different target, goes through SaveAs.
            If File.Exists(vgArquivo) = True AndAlso String.Equals(vgExcelBook.FullName, Path.GetFullPath(vgArquivo), StringComparison.OrdinalIgnoreCase) Then
                vgExcelBook.Save()
            Else
                ' Suppresses Excel's overwrite prompt, which would otherwise wait on the hidden
                ' instance when the target exists.
                vgExcelApp.DisplayAlerts = False
                vgExcelBook.SaveAs(vgArquivo, Excel.XlFileFormat.xlOpenXMLWorkbook, vgMisValue, vgMisValue,
                                   vgMisValue, vgMisValue, Excel.XlSaveAsAccessMode.xlExclusive, vgMisValue,
                                   vgMisValue, vgMisValue, vgMisValue, vgMisValue)
            End If
            vgExcelBook.Close(True, vgMisValue, vgMisValue)
            vgExcelApp.Quit()
        Catch ex As Exception
            FechaExcel(vgExcelApp, vgExcelBook)
            Throw
        Finally
            ' Runs on success and on failure, releasing the COM wrappers after Excel has been
            ' quit.
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Converts a semicolon-separated text file into an .xlsx beside it with the same base name;
    ''' "C:\in\a.csv" gives "C:\in\a.xlsx". A missing input does nothing. Save errors are swallowed
    ''' after Excel is closed, so the caller gets no sign of failure.
    ''' </summary>
    Public Shared Sub CSV2XLSX(ByVal varArquivo As String)

        If System.IO.File.Exists(varArquivo) = False Then
            Exit Sub
        End If
        Dim varInfo As New FileInfo(varArquivo)
        Dim varSaida As String = varInfo.FullName.Replace(varInfo.Extension, ".xlsx")
        Try
            ' Removes an old output first; the error raised when there is none is ignored.
            Kill(varSaida)
        Catch ex As Exception

        End Try

        Dim varLinhas = File.ReadAllLines(varArquivo)

        Dim varExcelApp As New Microsoft.Office.Interop.Excel.Application

        Dim varMisValue = System.Reflection.Missing.Value
        Dim varExcelBook = varExcelApp.Workbooks.Add(varMisValue)

        Dim varExcelSheet As Microsoft.Office.Interop.Excel.Worksheet = varExcelBook.Worksheets(1)


        Dim vpLin As Integer = 1
        For Each varLinha As String In varLinhas
            ' No quoting is recognised: every ';' starts a new column.
            Dim varColunas = varLinha.Split(";")
            For vpCol = 0 To varColunas.Count - 1
                ' Text that IsNumeric accepts is stored as a Double parsed under the current
                ' culture; anything else stays text.
                If IsNumeric(varColunas(vpCol)) = True Then
                    varExcelSheet.Cells(vpLin, vpCol + 1) = CDbl(varColunas(vpCol)) * 1
                Else
                    varExcelSheet.Cells(vpLin, vpCol + 1) = varColunas(vpCol)
                End If
            Next
            vpLin = vpLin + 1
        Next

        Try
            varExcelBook.SaveAs(varSaida, Excel.XlFileFormat.xlOpenXMLWorkbook, varMisValue, varMisValue,
                                   varMisValue, varMisValue, Excel.XlSaveAsAccessMode.xlExclusive, varMisValue,
                                   varMisValue, varMisValue, varMisValue, varMisValue)

            varExcelBook.Close(True, varMisValue, varMisValue)
            varExcelApp.Quit()


        Catch ex As Exception
            FechaExcel(varExcelApp, varExcelBook)
        End Try

    End Sub

    ''' <summary>
    ''' Turns the first worksheet into two SQL files next to the workbook: "name.sql", with one
    ''' INSERT per data row appended line by line, and "name-c.sql", with a CREATE TABLE. Row 1
    ''' supplies the column names, and reading stops at the first row whose column A is empty. Every
    ''' column is declared VARCHAR(750).
    ''' </summary>
    Shared Sub XLS2Sql(ByVal varArquivo As String)
        If System.IO.File.Exists(varArquivo) = False Then
            Exit Sub
        End If

        Dim varInfo As New FileInfo(varArquivo)

        ' The table name is the file name without ".xlsx"; "Vendas.xlsx" gives "Vendas".
        Dim varTabela As String = varInfo.Name.Replace(".xlsx", "")

        Dim varExcelApp As New Microsoft.Office.Interop.Excel.Application
        varExcelApp.Visible = False

        Dim varExcelBook As Microsoft.Office.Interop.Excel.Workbook = varExcelApp.Workbooks.Open(varArquivo)

        Dim varExcelSheet As Microsoft.Office.Interop.Excel.Worksheet = varExcelBook.Worksheets(1)

        Dim varCel As String = ""
        Dim varColunas As New List(Of String)

        Try
            ' GravaLinha appends, so the previous .sql is removed first; the error raised when it
            ' does not exist is ignored.
            Kill(Path.ChangeExtension(varArquivo, ".sql"))
        Catch ex As Exception

        End Try

        For vpLin = 1 To 999999

            Try
                varCel = varExcelSheet.Cells(vpLin, 1).value.ToString()
            Catch ex As Exception
                Exit For
            End Try

            If vpLin = 1 Then
                ' Header names are read from row 1 up to the first empty cell, so a gap in the
                ' header drops every column after it.
                For vpCol = 1 To 9999
                    Try
                        varCel = varExcelSheet.Cells(1, vpCol).value.ToString()
                    Catch ex As Exception
                        Exit For
                    End Try
                    varColunas.Add(varCel)
                Next
            Else
                Dim varInsert As String = "Insert into `" & varTabela & "` ("
                For vpColIns = 0 To varColunas.Count - 1
                    varInsert = varInsert & "`" & varColunas(vpColIns) & "`, "
                Next
                ' Length - 2 matches the ", " appended after each column name.
                varInsert = cFormat.Left(varInsert, varInsert.Length - 2)
                varInsert = varInsert & ") Values ("

                For vpColIns = 0 To varColunas.Count - 1
                    varCel = ""
                    Try
                        ' An empty cell throws here and leaves varCel as "". It is inserted as ''
                        ' rather than NULL unless a format rule below turns it into Nothing.
                        varCel = varExcelSheet.Cells(vpLin, vpColIns + 1).value.ToString()
                    Catch ex As Exception

                    End Try
                    Dim varFormato As Object = varExcelSheet.Cells(vpLin, vpColIns + 1).NumberFormat

                    ' Single quotes are dropped and backslashes doubled so the value fits inside
                    ' the quoted literal built below.
                    varCel = varCel.Replace("'", "").Replace("\", "\\")
                    ' Only the exact formats "m/d/yyyy" and "0.00" are converted through cFormat.
                    ' A value that fails the date or number check, or a date giving "0000-00-00",
                    ' becomes NULL. Other formats keep the text.
                    If varFormato = "m/d/yyyy" Then
                        If IsDate(varCel) = True Then
                            varCel = cFormat.DataMySQL(CDate(varCel))
                            If varCel = "0000-00-00" Then varCel = Nothing
                        Else
                            varCel = Nothing
                        End If
                    End If

                    If varFormato = "0.00" Then
                        If IsNumeric(varCel) = True Then
                            varCel = cFormat.MoedaMySQL(varCel, "")
                        Else
                            varCel = Nothing
                        End If
                    End If

                    ' Nothing becomes an unquoted NULL; any other value is quoted.
                    varInsert = varInsert & If(IsNothing(varCel), " Null, ", " '" & varCel & "', ")
                Next
                varInsert = cFormat.Left(varInsert, varInsert.Length - 2)
                varInsert = varInsert & ");"
                GravaLinha(Path.ChangeExtension(varArquivo, ".sql"), varInsert)
            End If

        Next

        ' Excel is quit before the CREATE script is written, since only the collected column names
        ' are needed for it.
        FechaExcel(varExcelApp, varExcelBook)

        Dim varCreate As String = "CREATE TABLE `" & varTabela & "` ( "

        For vpColIns = 0 To varColunas.Count - 1
            varCreate = varCreate & "`" & varColunas(vpColIns) & "` VARCHAR(750),"
        Next
        ' Length - 1 drops the comma after the last column definition.
        varCreate = cFormat.Left(varCreate, varCreate.Length - 1) & ")"

        ' ChangeExtension with Nothing strips the extension, so "Vendas.xlsx" yields
        ' "Vendas-c.sql".
        cFile.GravaTXT(Path.ChangeExtension(varArquivo, Nothing) & "-c.sql", varCreate, False, False)
    End Sub

    ''' <summary>
    ''' Opens the file in append mode, creating it if missing, for each line and closes it again.
    ''' Any error returns False, which XLS2Sql does not check.
    ''' </summary>
    Private Shared Function GravaLinha(ByVal varArquivoTXT As String, ByVal varLinhaTXT As String) As Boolean
        Try
            Dim varArq As StreamWriter
            varArq = File.AppendText(varArquivoTXT)
            varArq.Write(varLinhaTXT & vbCrLf)
            varArq.Flush()
            varArq.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Setting an index beyond the sheet count appends sheets after the last one until that index
    ''' exists, then makes it current; with 1 sheet, setting 3 adds two. Get returns the stored
    ''' index, which Novo and Open do not reset.
    ''' </summary>
    Public Property SheetIndex As Integer
        Get
            Return vpSheet
        End Get
        Set(ByVal varValue As Integer)
            vpSheet = varValue
            Do While vpSheet > vgExcelBook.Sheets.Count
                vgExcelSheet = vgExcelBook.Worksheets(vgExcelBook.Sheets.Count)
                vgExcelBook.Sheets.Add(After:=vgExcelSheet)
            Loop

            vgExcelSheet = vgExcelBook.Worksheets(vpSheet)

        End Set
    End Property

    ''' <summary>
    ''' Releases the sheet, workbook and application wrappers in that order. It neither closes the
    ''' workbook nor quits Excel; Save and FechaExcel do that.
    ''' </summary>
    Public Sub Close()
        releaseObject(vgExcelSheet)
        releaseObject(vgExcelBook)
        releaseObject(vgExcelApp)
        Finalize()
    End Sub

    ''' <summary>
    ''' Appends a sheet after the last one, makes it current and updates vpSheet. A name Excel
    ''' refuses, such as a duplicate, is ignored and the sheet keeps its default name. Returns the
    ''' new sheet's index.
    ''' </summary>
    Function SheetAdd(ByVal varNome As String) As Integer
        vgExcelSheet = vgExcelBook.Worksheets(vgExcelBook.Sheets.Count)
        vgExcelBook.Sheets.Add(After:=vgExcelSheet)
        vpSheet = vgExcelBook.Sheets.Count
        vgExcelSheet = vgExcelBook.Worksheets(vpSheet)
        Try
            vgExcelSheet.Name = varNome
        Catch ex As Exception

        End Try

        Return vgExcelSheet.Index
    End Function


    ''' <summary>
    ''' Closes without saving, then quits. Each step has its own Try, so a failed close still quits
    ''' Excel, and Nothing arguments are skipped.
    ''' </summary>
    Private Shared Sub FechaExcel(ByVal varApp As Microsoft.Office.Interop.Excel.Application, ByVal varBook As Microsoft.Office.Interop.Excel.Workbook)
        Try
            If IsNothing(varBook) = False Then varBook.Close(False)
        Catch ex As Exception

        End Try
        Try
            If IsNothing(varApp) = False Then varApp.Quit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Releases one COM wrapper, and GC.Collect runs on every call, even when the release throws.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub

End Class
