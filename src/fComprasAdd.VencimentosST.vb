' Validates the due-date and value cells of the installments grid when an edit ends, putting back
' the previous value when the input is bad. It spreads the ST expenses over the tax rows and works
' out their unit cost, and it opens an external XML portal. grdTributacao and grdProdutos are read
' with the same row index, so their rows must stay aligned.
Imports System.Data.OleDb
Imports HtmlAgilityPack
Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

    Private Sub grdVencimentos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdVencimentos.CellEndEdit
        ' The column index goes through a string and back to Integer by late-bound multiplication.
        Dim varColunaNumero As Integer = e.ColumnIndex.ToString * 1
        Dim varColunaNome As String = sender.Columns(varColunaNumero).Name
        Dim varLinhaNumero As Integer = sender.CurrentRow.Index
        'So quero arrumar o valor na hora de sair da celula
        If varColunaNome = "colrVencimento" Then
            ' The date is reformatted before IsDate runs, so the check is made on the reformatted
            ' text, and varValorAnteriorCell is the fallback.
            sender.Rows(varLinhaNumero).Cells("colrVencimento").Value = cFormat.Data(sender.Rows(varLinhaNumero).Cells("colrVencimento").FormattedValue)
            If IsDate(sender.Rows(varLinhaNumero).Cells("colrVencimento").FormattedValue) = False Then
                'Não é uma data, volta com o valor anterior
                sender.Rows(varLinhaNumero).Cells("colrVencimento").Value = cFormat.Data(varValorAnteriorCell)
            End If
        End If
        If varColunaNome = "colrValor" Then
            If IsNumeric(sender.Rows(varLinhaNumero).Cells("colrValor").FormattedValue) = False Then
                'Não é numero, volta com valor anterior
                sender.Rows(varLinhaNumero).Cells("colrValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
            Else
                ' Zero and negative amounts are rejected like non-numeric input.
                If sender.Rows(varLinhaNumero).Cells("colrValor").FormattedValue * 1 <= 0 Then
                    'Não tem valor, volta valor anterior
                    sender.Rows(varLinhaNumero).Cells("colrValor").Value = cFormat.Moeda(varValorAnteriorCell, "", -1)
                End If
            End If
            'Arruma o valor da forma correta
            sender.Rows(varLinhaNumero).Cells("colrValor").Value = cFormat.Moeda(sender.Rows(varLinhaNumero).Cells("colrValor").FormattedValue, "", -1)
        End If
    End Sub

    Private Sub btnCalcSTPF_Click(sender As Object, e As EventArgs) Handles btnCalcSTPF.Click
        Call CalculaSTPF()
    End Sub

    Private Sub CalculaSTPF()
        ' An empty box becomes "0" so that the conversion by multiplication below does not fail.
        If txtDespesasST.Text = "" Then txtDespesasST.Text = "0"
        Dim varDespesas As Double = txtDespesasST.Text * 1
        Dim varTotais As Double = 0
        Dim varIndice As Double = 0
        For i = 0 To grdTributacao.RowCount - 1
            ' Only rows whose CST cell is coloured DarkGreen and that have a product description
            ' take part.
            If grdTributacao.Rows(i).Cells("coltCST_ICMSXml").Style.ForeColor <> Color.DarkGreen Then Continue For
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue = "" Then Continue For
            varTotais += grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue
        Next

        ' For example, expenses 100 over qualifying subtotals of 1000 give 0.1. With no qualifying
        ' rows the total is 0 and the Double division gives Infinity or NaN.
        varIndice = varDespesas / varTotais

        For i = 0 To grdTributacao.RowCount - 1
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue = "" Then Continue For
            If grdTributacao.Rows(i).Cells("coltCST_ICMSXml").Style.ForeColor <> Color.DarkGreen Then Continue For

            ' A subtotal of 400 times 0.1, over a quantity of 20, gives 2 of expense per unit,
            ' which is added to the unit value below.
            grdTributacao.Rows(i).Cells("coltpDespesaCC").Value = cFormat.Moeda((grdProdutos.Rows(i).Cells("colbSubtotal").FormattedValue * varIndice) / (grdProdutos.Rows(i).Cells("colbQtdTotal").FormattedValue), "", -1)
            grdTributacao.Rows(i).Cells("coltCustoUnitario").Value = cFormat.Moeda((grdTributacao.Rows(i).Cells("coltValorUnitario").FormattedValue * 1) + (grdTributacao.Rows(i).Cells("coltpDespesaCC").FormattedValue * 1), "", -1)
            ' Marks the expense cell as calculated.
            grdTributacao.Rows(i).Cells("coltpDespesaCC").Style.ForeColor = Color.DarkGreen

        Next


    End Sub
    Public Class cPermissoes
        ''' <summary>
        ''' Shared by every form instance, starting False.
        ''' </summary>
        Public Shared Incluir As Boolean = False

    End Class

    Private Sub btnMeuXML_Click(sender As Object, e As EventArgs) Handles btnMeuXML.Click
        ' "-" is the default when no key is configured, and it selects the branch below.
        Dim varUser As String = mBDRaldevel.Config_VeltaTia2("MeuXML-Key", "-", False, False)
        If varUser <> "-" Then
            ' The configured key is sent as the user parameter of the login address.
            Process.Start("http://pn.meuxml.com/Login.aspx?user=" & varUser)
        Else
            Process.Start("www.MeuXML.com")
        End If
    End Sub
End Class
