' Copies active products, in id order, from the table read through vlADOCom into the local
' Produtos table, showing progress in lblStatus. Each source row with a non-empty Descricao gets a
' target row from FindRow and receives every same-named column plus two renamed ones. That row is
' then saved through UpdateRow.
Imports Newtonsoft.Json

Imports System.Windows.Forms

Imports Newtonsoft.Json.Linq
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Security.Cryptography.X509Certificates

Partial Public Class fManutencao
    Inherits System.Windows.Forms.Form

    Private Sub PN_BtnFA21_Click(sender As Object, e As EventArgs)

        lblStatus.Text = "Importando... "
        ' DoEvents lets the label repaint before the query and loop block the UI thread.
        Application.DoEvents()

        Dim vSQL As String, vDataTable As DataTable, vi As Integer, vDataRow As DataRow, vRow As DataRow
        Dim vii As Integer

        vSQL = "Select * from _produtos where ativo = '1' order by id"

        vDataTable = vlADOCom.FillTable(vSQL)

        For vi = 0 To vDataTable.Rows.Count - 1

            vDataRow = vDataTable.Rows(vi)

            ' Shows the rows still left, e.g. 10 rows at vi = 3 shows 7.
            lblStatus.Text = "Importando... " & CStr(vDataTable.Rows.Count - vi) & " - " & vDataRow("ID")
            Application.DoEvents()

            If vDataRow("Descricao").ToString = "" Then
                Continue For
            End If
            vRow = vgADOComLoc.FindRow("Produtos", "Id = '+'")

            For vii = 0 To vgADOComLoc.vDataSet.Columns.Count - 1

                Dim colName As String = vgADOComLoc.vDataSet.Columns(vii).ColumnName

                ' A source row without this column, or with an incompatible value, throws here;
                ' the error is swallowed and that field stays unchanged.
                Try
                    vRow(colName) = vDataRow(colName)
                Catch ex As Exception

                End Try

            Next

            ' These two source columns have different names from their target columns, so they are
            ' mapped explicitly.
            Try
                vRow("Grupo_Z") = vDataRow("GrupoF")
            Catch ex As Exception

            End Try
            Try
                vRow("EstoqueMinimo") = vDataRow("EstMinimo_000001")
            Catch ex As Exception

            End Try

            ' A failed save is only logged, and the loop goes on with the next product.
            If vgADOComLoc.UpdateRow(Nothing) = False Then cFile.AddLogArqTXT(" **ERRO** Importando... " + vgADOComLoc.vMessage, "")

        Next

        lblStatus.Text = "OK, pronto."

    End Sub

    Private Sub TabPage3_Click(sender As Object, e As EventArgs) Handles TabPage3.Click

    End Sub

End Class
