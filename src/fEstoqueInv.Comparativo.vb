' Lists saved inventories by date, creates inventory rows from current product stock, deletes open
' inventories, and compares two inventory dates side by side. btnComparativo_Click loads both
' dates into grdComparativo with one row per product code, then Pinta_grdComparativo works out the
' quantity and cost differences, colours them, and hides rows according to the two difference
' filters. Those filter combos run the same pass again whenever their selection changes. Database
' work goes through vlADOCom, which Load picks from the web or local connection and Activated
' opens on every activation. Comando_Inventario binds the store, date and group parameters shared
' by the delete, comparison and group lookup queries.
Imports SolviVo.mFuncoes
Imports SolviVo.mForms

Partial Public Class fEstoqueInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes a single pass over every grid row. A row hidden by the quantity filter stays hidden
    ''' even when its cost passes, because the cost branch can only set Visible to False. After the
    ''' pass, cost totals cover all rows, while the difference total covers only visible rows.
    ''' </summary>
    Private Sub Pinta_grdComparativo()
        lblProcessando.Text = "Processando..."
        lblProcessando.Visible = True
        grdComparativo.Visible = False
        ' DoEvents lets the label paint before the loop starts, and hiding the grid keeps the
        ' per-row edits from redrawing it.
        Application.DoEvents()

        Dim vCustA As Double = 0
        Dim vCustB As Double = 0

        For i = 0 To grdComparativo.Rows.Count - 1
            ' Shows how many rows remain: with 10 rows, the first iteration shows 9 and the last
            ' shows 0.
            lblProcessando.Text = "Processando... " & grdComparativo.Rows.Count - i - 1
            Application.DoEvents()

            Dim vRow As DataGridViewRow = grdComparativo.Rows(i)

            ' Resets visibility left over from an earlier run, since the filters below can only
            ' hide rows.
            vRow.Visible = True

            For Each vLT As String In {"A", "B"}
                ' A product counted in only one inventory has blank cells for the other side;
                ' blank, non-numeric or zero quantities become 0.0 and are faded to WhiteSmoke.
                If Not IsNumeric(vRow.Cells("colPQtd" & vLT).FormattedValue) Or vRow.Cells("colPQtd" & vLT).FormattedValue = "0" Then
                    vRow.Cells("colPQtd" & vLT).Value = 0.0
                    vRow.Cells("colPQtd" & vLT).Style.ForeColor = Color.WhiteSmoke
                Else
                    Dim vValor As Object = vRow.Cells("colPQtd" & vLT).FormattedValue
                    ' Only fractional quantities are rewritten, with three decimals, so 2.5
                    ' becomes "2.500" and 4 is left untouched.
                    If vValor <> Int(vValor) Then
                        vRow.Cells("colPQtd" & vLT).Value = Format(vValor * 1, "0.000")
                    End If
                End If

                ' Cost cells hold currency text, so a zero cost is matched by its formatted form
                ' "0,00" rather than numerically.
                If Not IsNumeric(vRow.Cells("colPCusto" & vLT).FormattedValue) Or vRow.Cells("colPCusto" & vLT).FormattedValue = "0,00" Then
                    vRow.Cells("colPCusto" & vLT).Value = 0.0
                    vRow.Cells("colPCusto" & vLT).Style.ForeColor = Color.WhiteSmoke
                End If
            Next

            ' The formatted cell text is converted implicitly to Double, which is why blank cells
            ' had to be set to 0.0 above.
            Dim vQtdA As Double = vRow.Cells("colPQtdA").FormattedValue
            Dim vQtdB As Double = vRow.Cells("colPQtdB").FormattedValue
            ' B minus A: for A = 3 and B = 5 the difference is 2, shown in DarkGreen and hidden
            ' under the "Maior em A" filter.
            Dim vQtdD As Double = vQtdB - vQtdA
            ' WhiteSmoke is set first so a zero difference stays faded; the positive and negative
            ' branches override it.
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

            ' These totals run over every row, whether hidden or not, so the two total labels
            ' ignore the filters.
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

        ' The label text serves as the running sum, coerced to a number with * 1; visible
        ' differences of 10 and -4 leave 6.
        LblDiferenca.Text = "0"
        For i = 0 To grdComparativo.Rows.Count - 1
            Dim vRow As DataGridViewRow = grdComparativo.Rows(i)
            If vRow.Visible = True Then
                LblDiferenca.Text = LblDiferenca.Text * 1 + vRow.Cells("colPCustoD").FormattedValue * 1
                Application.DoEvents()
            End If
        Next

        LblDiferenca.Text = cFormat.Moeda(LblDiferenca.Text)
        ' The formatted total is read back as a number to pick the colour, and zero counts as
        ' green.
        If LblDiferenca.Text * 1 >= 0 Then
            LblDiferenca.ForeColor = Color.DarkGreen
        Else
            LblDiferenca.ForeColor = Color.Firebrick
        End If

        grdComparativo.Visible = True
        lblProcessando.Visible = False
    End Sub

    ''' <summary>
    ''' Any change of a filter repaints and refilters the rows already loaded, without querying the
    ''' database again.
    ''' </summary>
    Private Sub cboDifCusto_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboDifCusto.SelectedValueChanged
        Pinta_grdComparativo()
    End Sub

    Private Sub cboDifQtd_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboDifQtd.SelectedValueChanged
        Pinta_grdComparativo()
    End Sub

    ''' <summary>
    ''' The button is hidden before the call, so while it stays hidden a repeated click cannot start
    ''' a second generation.
    ''' </summary>
    Private Sub btnGerar_Click(sender As Object, e As EventArgs) Handles btnGerar.Click
        btnGerar.Visible = False

        cBDEstoque.Gera_InventarioDesc(vlADOCom, vgEmpresaCodigo, dtpInventarioGerar.Value)
    End Sub

    Private Sub btnAtuEstoqueAtual_Click(sender As Object, e As EventArgs) Handles btnAtuEstoqueAtual.Click
        ' Returns one row per date and closed flag, totalling counted quantity times invoice cost,
        ' newest date first; rows with an empty product code are left out.
        Dim SQL As String = "select sum(EstoqueContado * Custo_NF) as ValorTotal, DataInventario, Fechado from produtos_inventario where codigoproduto <> '' group by datainventario, Fechado order by datainventario Desc"
        Dim vDT As DataTable = vlADOCom.FillTable(SQL)

        ' The grid is hidden while cGridview.Fill loads it, and lblProcessando is passed along for
        ' its use.
        grdInventarios.Visible = False
        cGridview.Fill(grdInventarios, vDT, lblProcessando)
        grdInventarios.Visible = True
    End Sub

    Private Sub PN_BtnFA3_Click(sender As Object, e As EventArgs) Handles PN_BtnFA3.Click
        cBDEstoque.Gerar_InventarioPI2(vlADOCom, vgEmpresaCodigo, lblProcInventario)
    End Sub

    ''' <summary>
    ''' Deletes the open inventory of the date selected in grdInventarios, with its "INV-" stock
    ''' adjustments, and lists the inventories again.
    ''' </summary>
    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        If IsNothing(grdInventarios.CurrentRow) Then Exit Sub
        ' Quits without a message when no row is selected or the date column does not hold a date.
        If Not IsDate(grdInventarios.CurrentRow.Cells("DataGridViewTextBoxColumn8").Value) Then Exit Sub
        Dim vDataInventario As Date = CDate(grdInventarios.CurrentRow.Cells("DataGridViewTextBoxColumn8").Value)

        ' DefaultButton2 makes "No" the default answer.
        If MsgBox("Excluir o inventário de " & Format(vDataInventario, "dd/MM/yyyy") & " ?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Excluir") <> MsgBoxResult.Yes Then Exit Sub

        ' The stock movements must go first: they are found through the Ids of the inventory rows,
        ' and once those rows are deleted the subquery would match nothing. Only open inventories
        ' (Fechado = 'A') are touched.
        Comando_Inventario("Delete from produtos_movestoquef Where TipoES = 'A' and CodigoLoja = @Loja and ID_Referencia in " &
                           "(Select Concat('INV-', Id) from produtos_inventario Where Fechado = 'A' and CodigoLoja = @Loja and DataInventario = @Data)", vDataInventario).ExecuteNonQuery()
        Comando_Inventario("Delete from produtos_inventario Where Fechado = 'A' and CodigoLoja = @Loja and DataInventario = @Data", vDataInventario).ExecuteNonQuery()

        ' Reloads the inventory list so the deleted date disappears.
        btnAtuEstoqueAtual.PerformClick()
    End Sub

    ''' <summary>
    ''' For each stock product, writes the current quantity and last invoice cost into the open
    ''' inventory row that vlADOCom.FindRow returns for this store, product and date. It then saves
    ''' that row and records a matching "INV-" stock movement.
    ''' </summary>
    Private Sub PN_BtnFA4_Click(sender As Object, e As EventArgs) Handles PN_BtnFA4.Click
        Dim vDataInventario As Date = dtpInventarioGerar.Value
        Dim vTipoProduto As String = cCombobox.GetValue(cboCusto)
        ' Config_WhereEst admits types 00 and 04, and the extra condition narrows the selection to
        ' type 00 only.
        Dim WHERE As String = Config_WhereEst()
        WHERE &= " and produtos.tipoitem = '00' "
        Dim vTabelaProduto As String = ""

        Dim SQL As String = "Select produtos.* from produtos "
        SQL &= vTabelaProduto & WHERE
        Dim vDT As DataTable = vlADOCom.FillTable(SQL)

        For i = 0 To vDT.Rows.Count - 1
            Dim vValorCusto As Double = 0
            Dim vValorQuant As Double = 0

            ' A non-numeric stock value leaves the quantity at 0.
            If IsNumeric(vDT.Rows(i).Item("EstQuantidade_000001").ToString) Then vValorQuant = vDT.Rows(i).Item("EstQuantidade_000001").ToString

            ' Quotes in the store and product codes are doubled, and the date is written as
            ' yyyy-MM-dd for the filter.
            SQL = "Fechado = 'A' and CodigoLoja = '" & Replace(vgEmpresaCodigo, "'", "''") & "' and CodigoProduto = '" & Replace(vDT.Rows(i).Item("CodigoProduto").ToString, "'", "''") & "' and DataInventario = '" & Format(vDataInventario, "yyyy-MM-dd") & "' ;"
            Dim row As DataRow = vlADOCom.FindRow("produtos_inventario", SQL)

            row("CodigoLoja") = vgEmpresaCodigo
            row("DataInventario") = vDataInventario
            row("Fechado") = "A"
            row("CodigoProduto") = vDT.Rows(i).Item("CodigoProduto").ToString
            row("Unidade") = vDT.Rows(i).Item("Unidade").ToString
            row("EstoqueContado") = vValorQuant * 1
            If IsNumeric(vDT.Rows(i).Item("UCusto_NotaFiscalGeral").ToString) Then vValorCusto = vDT.Rows(i).Item("UCusto_NotaFiscalGeral").ToString
            row("Custo_NF") = vValorCusto * 1

            vlADOCom.UpdateRow()

            ' The Id of the row just saved forms the "INV-" reference, which btnExcluir_Click
            ' later matches with Concat('INV-', Id) to delete the movement.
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

    '=== MOVE FORM ===
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove, lblStatus.MouseMove
        ' With no button pressed, only the grab point is recorded; while a button is held, the
        ' form moves by the pointer's offset from that point.
        If e.Button = Windows.Forms.MouseButtons.None Then
            vMouseX = e.X : vMouseY = e.Y
        Else
            Me.Left = Me.Left + (e.X - vMouseX) : Me.Top = Me.Top + (e.Y - vMouseY)
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            ' The panel keeps its own grab point because its mouse coordinates are relative to the
            ' panel, not to the labels.
            vMouseX2 = e.X : vMouseY2 = e.Y
        Else
            Me.Left = Me.Left + (e.X - vMouseX2) : Me.Top = Me.Top + (e.Y - vMouseY2)
        End If
    End Sub
    Private Sub btnMenuH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form a third of the way down the main form's free body height, just to the
        ' right of its fixed menu.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The connection is checked on every activation, and a failure closes the form.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        ' vLoad makes the combo setup and first load run only on the first activation.
        If vLoad = False Then
            vLoad = True
            ' The difference filters keep rows by the side that holds more: Pinta_grdComparativo
            ' reads the values "(Todos)", "A" and "B".
            cboDifQtd.Items.Clear() : cboDifCusto.Items.Clear()
            For Each vCbo As ComboBox In {cboDifQtd, cboDifCusto}
                cCombobox.AddItem(vCbo, "(Todos)", "(Todos)")
                cCombobox.AddItem(vCbo, "Maior em A", "A")
                cCombobox.AddItem(vCbo, "Maior em B", "B")
                vCbo.SelectedIndex = 0
            Next
            cboCusto.Items.Clear()
            cCombobox.AddItem(cboCusto, "Custo Médio", "M")
            cCombobox.AddItem(cboCusto, "Último Custo", "U")
            ' Preselects the cost type stored in the "Estoque.Custo" setting, with "M" as the
            ' default.
            cCombobox.SetIndex(cboCusto, vlADOCom.Config_Get("Estoque.Custo", "M", "*"), -1)

            Carrega_CboTipoMov()
            ' Opens the inventory tab, which loads the list the first time.
            btnAEstoque.PerformClick()
        End If
    End Sub

    Private Sub btnAEstoque_Click(sender As Object, e As EventArgs) Handles btnAEstoque.Click
        tabAbas.SelectedTab = TabPage1
        ' Loads only when the grid is empty; btnAtuEstoqueAtual forces a reload.
        If grdInventarios.Rows.Count = 0 Then btnAtuEstoqueAtual.PerformClick()
    End Sub

    Private Sub btnAGerar_Click(sender As Object, e As EventArgs) Handles btnAGerar.Click
        tabAbas.SelectedTab = TabPage2
    End Sub

    Private Sub btnAComparativo_Click(sender As Object, e As EventArgs) Handles btnAComparativo.Click
        tabAbas.SelectedTab = TabPage4
    End Sub

    ''' <summary>
    ''' A command on the open inventories of this store for one date; @Grupo holds the group
    ''' prefix of the comparison filter.
    ''' </summary>
    Private Function Comando_Inventario(varSQL As String, varDataInventario As Date) As MySql.Data.MySqlClient.MySqlCommand
        ' Opens the connection before building the command on vADOComLoc. Every command gets all
        ' three parameters, even when its SQL uses only some of them.
        vlADOCom.OpenBD()
        Dim vCmd As New MySql.Data.MySqlClient.MySqlCommand(varSQL, vlADOCom.vADOComLoc)
        vCmd.Parameters.AddWithValue("@Loja", vgEmpresaCodigo)
        vCmd.Parameters.AddWithValue("@Data", varDataInventario.Date)
        ' The trailing % turns the group code into a prefix match, so "01" becomes "01%" and
        ' matches all its subgroups.
        vCmd.Parameters.AddWithValue("@Grupo", txtCGrupoInt.Text & "%")
        Return vCmd
    End Function

    ''' <summary>
    ''' Lists inventory A (dtInventarioA) beside inventory B (dtInventarioB), one row per product;
    ''' products counted only in B get a row of their own. Pinta_grdComparativo then works out
    ''' the differences.
    ''' </summary>
    Private Sub btnComparativo_Click(sender As Object, e As EventArgs) Handles btnComparativo.Click
        Dim vSQL As String = "Select produtos_inventario.CodigoProduto, produtos.Descricao as DescricaoProduto, produtos_inventario.Unidade, " &
                             "produtos_inventario.EstoqueContado, produtos_inventario.EstoqueContado * produtos_inventario.Custo_NF as CustoTotal " &
                             "from produtos_inventario Left Join produtos On produtos.CodigoProduto = produtos_inventario.CodigoProduto " &
                             "Where produtos_inventario.Fechado = 'A' and produtos_inventario.CodigoLoja = @Loja and produtos_inventario.DataInventario = @Data "
        ' The group filter applies only when Procura_GrupoInt found a description. When it
        ' applies, the condition on produtos drops inventory rows that have no matching product.
        If lblCGrupoInt.Text <> "" Then vSQL &= "and produtos.Grupo like @Grupo "
        vSQL &= "Order by produtos_inventario.CodigoProduto"

        lblProcessando.Text = "Carregando..." : lblProcessando.Visible = True
        Application.DoEvents()

        grdComparativo.Rows.Clear()
        ' Maps each product code to its grid row index, so the B pass fills the same row that the
        ' A pass created.
        Dim vLinhas As New Dictionary(Of String, Integer)

        For Each vLT As String In {"A", "B"}
            Dim vDT As New DataTable
            ' A is loaded first, so products counted only in B get new rows whose A cells stay
            ' blank until Pinta_grdComparativo zeroes them.
            Dim vData As Date = If(vLT = "A", dtInventarioA.Value, dtInventarioB.Value)
            Dim vAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter(Comando_Inventario(vSQL, vData))
            vAdapter.Fill(vDT)

            For Each vRow As DataRow In vDT.Rows
                Dim vCodigo As String = vRow("CodigoProduto").ToString
                If Not vLinhas.ContainsKey(vCodigo) Then
                    vLinhas(vCodigo) = grdComparativo.Rows.Add()
                    grdComparativo.Rows(vLinhas(vCodigo)).Cells("colPCodigo").Value = vCodigo
                    grdComparativo.Rows(vLinhas(vCodigo)).Cells("colPDescricao").Value = vRow("DescricaoProduto").ToString
                    grdComparativo.Rows(vLinhas(vCodigo)).Cells("colPUnidade").Value = vRow("Unidade").ToString
                End If
                grdComparativo.Rows(vLinhas(vCodigo)).Cells("colPQtd" & vLT).Value = vRow("EstoqueContado")
                ' The cost is stored as currency text, which Pinta_grdComparativo reads back and
                ' compares with "0,00".
                grdComparativo.Rows(vLinhas(vCodigo)).Cells("colPCusto" & vLT).Value = cFormat.Moeda(vRow("CustoTotal").ToString)
            Next
        Next

        Call Pinta_grdComparativo()
    End Sub

    ''' <summary>
    ''' Fills and opens the group search dialog, copies the chosen code into txtCGrupoInt, and
    ''' disposes the dialog.
    ''' </summary>
    Private Sub btnFindCGI_Click(sender As Object, e As EventArgs) Handles btnFindCGI.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "descricao"
        mForms.cForms.OpenModal(pGeral)
        txtCGrupoInt.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()

        ' Selecting the main form and then this one brings focus back after the modal dialog
        ' closes.
        fPrincipal.Select()
        Me.Select()

        txtCGrupoInt.SetFocus()
        Procura_GrupoInt()
    End Sub

    ''' <summary>
    ''' An empty code clears lblCGrupoInt, which switches the group filter of the comparison off.
    ''' </summary>
    Private Sub Procura_GrupoInt()
        lblCGrupoInt.Text = ""
        If txtCGrupoInt.Text = "" Then Exit Sub

        ' The code is normalised by cFormat.SubGrupo before the lookup and is shown back to the
        ' user in that form.
        txtCGrupoInt.Text = cFormat.SubGrupo(txtCGrupoInt.Text)

        ' Comando_Inventario is reused for its open connection; the store and date parameters are
        ' simply unused by this query.
        Dim vCmd = Comando_Inventario("Select Descricao from produtos_grupos Where Codigo = @Codigo", Date.Now)
        vCmd.Parameters.AddWithValue("@Codigo", txtCGrupoInt.Text)
        Dim vDescricao As Object = vCmd.ExecuteScalar()
        ' With no matching group the label stays empty, which leaves the comparison unfiltered.
        If Not IsNothing(vDescricao) Then lblCGrupoInt.Text = vDescricao.ToString
    End Sub

    Private Sub txtCGrupoInt_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCGrupoInt.TextChangeComplete
        Procura_GrupoInt()
    End Sub

End Class
