' Shared DataTable helpers that add a typed column, find a column or row index (optionally
' appending it when it is missing) and insert a blank row.
Imports System.Data

Public Class cDatatable

    Public Enum colType
        vString = 0
        vInt = 1
        vDouble = 2
        vDate = 3
    End Enum

    ''' <summary>
    ''' Maps each of the four colType values to its .NET type name.
    ''' </summary>
    Public Shared Sub AddCol(ByRef vDatatable As DataTable, varNome As String, vTipo As colType)
        Dim vConv As String = ""
        If vTipo = colType.vString Then vConv = "System.String"
        If vTipo = colType.vInt Then vConv = "System.Int32"
        If vTipo = colType.vDouble Then vConv = "System.Double"
        If vTipo = colType.vDate Then vConv = "System.DateTime"
        Dim vColumn As New DataColumn(varNome, Type.GetType(vConv))
        vDatatable.Columns.Add(vColumn)
    End Sub

    Public Shared Function Find_Col(ByRef varGrid As DataTable, varNomeCol As String, Optional varAcrescentaFim As Boolean = False, Optional vTipo As colType = 0) As Integer
        'esta retornando o numero da coluna
        For varCol = 0 To varGrid.Columns.Count - 1
            ' Column names match case-insensitively. If the name is absent, -1 is returned unless
            ' appending, which adds a column of vTipo (vString by default) and returns its index.
            If varGrid.Columns(varCol).ColumnName.ToLower = varNomeCol.ToLower Then Return varCol
        Next
        If varAcrescentaFim Then
            AddCol(varGrid, varNomeCol, vTipo)
            Return varGrid.Columns.Count - 1
        Else
            Return -1
        End If
    End Function

    Public Shared Function Find_Row(ByRef varGrid As DataTable, varColuna As String, varValor As String, Optional varAcrescentaFim As Boolean = False) As Integer
        For varLin = 0 To varGrid.Rows.Count - 1
            ' Cells are compared as text, case-sensitively. Appending adds a row that holds only
            ' varValor in that column.
            If varGrid.Rows(varLin)(varColuna).ToString = varValor Then Return varLin
        Next
        If varAcrescentaFim Then
            varGrid.Rows.Add()
            varGrid.Rows(varGrid.Rows.Count - 1)(varColuna) = varValor
            Return varGrid.Rows.Count - 1
        Else
            Return -1
        End If
    End Function

    Public Shared Function AddRow(ByRef varGrid As DataTable, Optional varPosicao As Long = -1) As Long
        Dim vItemNovo As DataRow = varGrid.NewRow()
        ' -1 means the end of the table; the position used is returned.
        If varPosicao = -1 Then varPosicao = varGrid.Rows.Count
        varGrid.Rows.InsertAt(vItemNovo, varPosicao)
        Return varPosicao
    End Function


End Class
