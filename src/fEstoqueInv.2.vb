Imports SolviVo.mFuncoes
Imports SolviVo.mForms

Partial Public Class fEstoqueInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Normalizes the comparison grid, colours each difference, hides rows by both difference
    ''' filters and refreshes the totals. A row stays visible only if neither filter hides it.
    ''' </summary>
    Private Sub Pinta_grdComparativo()
        lblProcessando.Text = "Processando..."
        lblProcessando.Visible = True
        grdComparativo.Visible = False
        ' Hiding the grid and yielding here lets the progress label paint before the loop starts.
        Application.DoEvents()

        Dim vCustA As Double = 0
        Dim vCustB As Double = 0

        For i = 0 To grdComparativo.Rows.Count - 1
            lblProcessando.Text = "Processando... " & grdComparativo.Rows.Count - i - 1
            Application.DoEvents()

            Dim vRow As DataGridViewRow = grdComparativo.Rows(i)

            ' Filters only ever hide rows, so each pass starts with every row visible again.
            vRow.Visible = True

            For Each vLT As String In {"A", "B"}
                ' Blank, non-numeric or zero quantities become 0.0 so the Double conversions below
                ' cannot fail. They are greyed out.
                If Not IsNumeric(vRow.Cells("colPQtd" & vLT).FormattedValue) Or vRow.Cells("colPQtd" & vLT).FormattedValue = "0" Then
                    vRow.Cells("colPQtd" & vLT).Value = 0.0
                    vRow.Cells("colPQtd" & vLT).Style.ForeColor = Color.WhiteSmoke
                Else
                    Dim vValor As Object = vRow.Cells("colPQtd" & vLT).FormattedValue
                    ' Only fractional quantities are reformatted, to three decimals, for example
                    ' 2.5 becomes "2.500". Whole numbers keep their text.
                    If vValor <> Int(vValor) Then
                        vRow.Cells("colPQtd" & vLT).Value = Format(vValor * 1, "0.000")
                    End If
                End If

                ' A zero cost only matches when its text is exactly "0,00".
                If Not IsNumeric(vRow.Cells("colPCusto" & vLT).FormattedValue) Or vRow.Cells("colPCusto" & vLT).FormattedValue = "0,00" Then
                    vRow.Cells("colPCusto" & vLT).Value = 0.0
                    vRow.Cells("colPCusto" & vLT).Style.ForeColor = Color.WhiteSmoke
                End If
            Next

            Dim vQtdA As Double = vRow.Cells("colPQtdA").FormattedValue
            Dim vQtdB As Double = vRow.Cells("colPQtdB").FormattedValue
            ' The difference is B minus A. For example, A = 10 and B = 7 gives -3, shown in red.
            Dim vQtdD As Double = vQtdB - vQtdA
            vRow.Cells("colPQtdD").Style.ForeColor = Color.WhiteSmoke
            vRow.Cells("colPQtdD").Value = vQtdD
            If vQtdD > 0 Then
                vRow.Cells("colPQtdD").Style.ForeColor = Color.DarkGreen
                If mForms.cCombobox.GetValue(cboDifQtd) = "A" Then
                    vRow.Visible = False
                End If
            ElseIf vQtdD < 0 Then
                vRow.Cells("colPQtdD").Style.ForeColor = Color.Firebrick
                If mForms.cCombobox.GetValue(cboDifQtd) = "B" Then
                    vRow.Visible = False
                End If
            Else
                If mForms.cCombobox.GetValue(cboDifQtd) <> "(Todos)" Then
                    vRow.Visible = False
                End If
            End If

            ' The A and B cost totals include every row, visible or hidden.
            Dim vCustoA As Double = vRow.Cells("colPCustoA").FormattedValue
            vCustA += vCustoA
            Dim vCustoB As Double = vRow.Cells("colPCustoB").FormattedValue
            vCustB += vCustoB
            Dim vCustoD As Double = vCustoB - vCustoA
            vRow.Cells("colPCustoD").Style.ForeColor = Color.WhiteSmoke
            vRow.Cells("colPCustoD").Value = vCustoD
            If vCustoD > 0 Then
                vRow.Cells("colPCustoD").Style.ForeColor = Color.DarkGreen
                If mForms.cCombobox.GetValue(cboDifCusto) = "A" Then
                    vRow.Visible = False
                End If
            ElseIf vCustoD < 0 Then
                vRow.Cells("colPCustoD").Style.ForeColor = Color.Firebrick
                If mForms.cCombobox.GetValue(cboDifCusto) = "B" Then
                    vRow.Visible = False
                End If
            Else
                If mForms.cCombobox.GetValue(cboDifCusto) <> "(Todos)" Then
                    vRow.Visible = False
                End If
            End If
        Next

        LblCustoTotalA.Text = cFormat.Moeda(vCustA)
        LblCustoTotalB.Text = cFormat.Moeda(vCustB)

        ' The overall difference sums the cost difference of visible rows only. It is kept as text
        ' and converted back on each step.
        LblDiferenca.Text = "0"
        For i = 0 To grdComparativo.Rows.Count - 1
            Dim vRow As DataGridViewRow = grdComparativo.Rows(i)
            If vRow.Visible = True Then
                LblDiferenca.Text = LblDiferenca.Text * 1 + vRow.Cells("colPCustoD").FormattedValue * 1
                Application.DoEvents()
            End If
        Next

        LblDiferenca.Text = cFormat.Moeda(LblDiferenca.Text)
        ' A zero difference is shown green.
        If LblDiferenca.Text * 1 >= 0 Then
            LblDiferenca.ForeColor = Color.DarkGreen
        Else
            LblDiferenca.ForeColor = Color.Firebrick
        End If

        grdComparativo.Visible = True
        lblProcessando.Visible = False
    End Sub

    Private Sub cboDifCusto_SelectedValueChanged(sender As Object, e As EventArgs)
        Pinta_grdComparativo()
    End Sub

    Private Sub cboDifQtd_SelectedValueChanged(sender As Object, e As EventArgs)
        Pinta_grdComparativo()
    End Sub

    Private Sub btnGerar_Click(sender As Object, e As EventArgs)
        ' The button stays hidden after one click; nothing here shows it again.
        btnGerar.Visible = False

        cBDEstoque.Gera_InventarioDesc(vlADOCom, vgEmpresaCodigo, dtpInventarioGerar.Value)
    End Sub

    ''' <summary>
    ''' Lists one line per inventory date and open/closed state, valued at counted quantity times
    ''' cost, newest first. Rows with an empty product code are left out.
    ''' </summary>
    Private Sub btnAtuEstoqueAtual_Click(sender As Object, e As EventArgs) Handles btnAtuEstoqueAtual.Click
        Dim SQL As String = "select sum(EstoqueContado * Custo_NF) as ValorTotal, DataInventario, Fechado from produtos_inventario where codigoproduto <> '' group by datainventario, Fechado order by datainventario Desc"
        Dim vDT As DataTable = vlADOCom.FillTable(SQL)

        grdInventarios.Visible = False
        cGridview.Fill(grdInventarios, vDT, lblProcessando)
        grdInventarios.Visible = True
    End Sub

    Private Sub PN_BtnFA3_Click(sender As Object, e As EventArgs)
        cBDEstoque.Gerar_InventarioPI2(vlADOCom, vgEmpresaCodigo, lblProcInventario)
    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Records an inventory for the chosen date from current stock, plus a matching stock movement
    ''' per product.
    ''' </summary>
    Private Sub PN_BtnFA4_Click(sender As Object, e As EventArgs)
        Dim vDataInventario As Date = dtpInventarioGerar.Value
        Dim vTipoProduto As String = cCombobox.GetValue(cboCusto)
        Dim WHERE As String = Config_WhereEst()
        WHERE &= " and produtos.tipoitem = '00' "
        Dim vTabelaProduto As String = ""

        Dim SQL As String = "Select produtos.* from produtos "
        SQL &= vTabelaProduto & WHERE
        Dim vDT As DataTable = vlADOCom.FillTable(SQL)

        For i = 0 To vDT.Rows.Count - 1
            Dim vValorCusto As Double = 0
            Dim vValorQuant As Double = 0

            vValorQuant = vDT.Rows(i).Item("EstQuantidade_000001").ToString

            ' Matches the open ('A') row for this store, product and date. Quotes are doubled and
            ' the date is written as yyyy-MM-dd.
            SQL = "Fechado = 'A' and CodigoLoja = '" & Replace(vgEmpresaCodigo, "'", "''") & "' and CodigoProduto = '" & Replace(vDT.Rows(i).Item("CodigoProduto").ToString, "'", "''") & "' and DataInventario = '" & Format(vDataInventario, "yyyy-MM-dd") & "' ;"
            Dim row As DataRow = vlADOCom.FindRow("produtos_inventario", SQL)

            row("CodigoLoja") = vgEmpresaCodigo
            row("DataInventario") = vDataInventario
            row("Fechado") = "A"
            row("CodigoProduto") = vDT.Rows(i).Item("CodigoProduto").ToString
            row("Unidade") = vDT.Rows(i).Item("Unidade").ToString
            row("EstoqueContado") = vValorQuant * 1
            vValorCusto = vDT.Rows(i).Item("UCusto_NotaFiscalGeral").ToString
            row("Custo_NF") = vValorCusto * 1

            ' The row is saved before reading its ID, because the movement below uses "INV-" plus
            ' that ID as its reference.
            vlADOCom.UpdateRow()

            Dim vID_Inv As String = vlADOCom.GetRowID()

            cBDEstoque.Produtos_MovEstoque(vlADOCom, "INV-" & vID_Inv, vDataInventario, vgEmpresaCodigo, vDT.Rows(i).Item("CodigoProduto").ToString, vValorQuant * 1, "A", "Inventario", "Inventário - A", vValorCusto * 1)
        Next
    End Sub

    ''' <summary>
    ''' Products counted in an inventory: stock items (tipoitem 00 and 04).
    ''' </summary>
    Private Function Config_WhereEst() As String
        Config_WhereEst = "Where produtos.Id <> '' and (produtos.tipoitem = '00' or produtos.tipoitem = '04') "
    End Function

End Class
