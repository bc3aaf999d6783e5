' Looks up sellers and products for the filter fields of the operations query form, and fills and
' styles its result grids: operations, sales per seller, sales per user group and sales per
' product group. Most Preenche_ methods store the chosen connection in the shared vlADOCom and
' switch to their tab. They then build SQL from ConfigWhere plus their own joins and GROUP BY,
' fill the grid through mForms.cGridview.Fill and pass it to a Pinta_ method. The Pinta_ methods
' restyle rows and sum columns into labels or an appended '--Totais--' row. For sellers,
' Pinta_grdVendedores also calls Calcula_grdVendedores, which reads lblValorTotalV, so that label
' must be set first. Filter text boxes run their lookups on TextChangeComplete, and the search
' buttons open modal picker forms and copy back their lblCodigo and lblDescricao.
Partial Public Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form

    Sub Procura_Vendedor()
        ' The code is formatted first, so the comparison with TextAnterior and the query both use
        ' the formatted value. An unchanged, non-empty code skips the lookup, while an empty one
        ' always queries.
        txtVendedor.Text = cFormat.Digito3(txtVendedor.Text)
        If txtVendedor.Text = txtVendedor.TextAnterior And txtVendedor.Text <> "" Then Exit Sub

        ' Cleared before the query so that a code with no matching seller leaves the name blank
        ' instead of showing the previous seller.
        lblVendedor.Text = ""
        ' Backslashes and single quotes are doubled before the code is placed inside the quoted
        ' literal. Only users with both Ativo = '1' and Vendedor = '1' match.
        Dim AWhere As String = "Where Codigo = '" & Replace(Replace(txtVendedor.Text, "\", "\\"), "'", "''") & "' and Ativo = '1' and Vendedor = '1' "
        Dim ACampos As String = ""
        Dim vSql As String = "Select * from usuarios "
        vSql += ACampos
        vSql += AWhere
        Dim vRow As DataRow = vlADOCom.FindRow(vSql)

        ' The code and name are replaced only when FindRow returned a row and vIDNew is not set;
        ' otherwise the label stays empty from above.
        If Not vlADOCom.vIDNew And Not IsNothing(vRow) Then
            txtVendedor.Text = vRow("Codigo").ToString
            lblVendedor.Text = vRow("Nome").ToString
        End If

    End Sub

    Sub Procura_Produto()
        ' Unlike the seller lookup, this one queries even when the code has not changed, and it
        ' has no Ativo filter.
        lblProduto.Text = ""
        txtCodProduto.Text = cFormat.Digito6(txtCodProduto.Text)
        Dim AWhere As String = "Where CodigoProduto = '" & Replace(Replace(txtCodProduto.Text, "\", "\\"), "'", "''") & "' "
        Dim ACampos As String = ""
        Dim vSql As String = "Select * from produtos "
        vSql += ACampos
        vSql += AWhere
        Dim vRow As DataRow = vlADOCom.FindRow(vSql)

        ' When vIDNew is not set, the row's stored code replaces the typed text and its Descricao
        ' goes to the label.
        If Not vlADOCom.vIDNew Then
            txtCodProduto.Text = vRow("CodigoProduto").ToString
            lblProduto.Text = vRow("Descricao").ToString
        End If
    End Sub

    Private Sub Pinta_grdOperacoes()
        Dim cont As Integer
        Dim contb As Integer
        Dim vValorTotal As Double = 0
        Dim vTotalTele As Double = 0

        ' A single pass restyles each row and accumulates the net and tele totals that are written
        ' to the labels after the loop.
        For cont = 0 To grdOperacoes.Rows.Count - 1
            ' Rows whose cSituacao shows '2' get firebrick strikethrough italic in every cell. The
            ' per-column styles set further down still override the cTipoOp, cTotalBruto and
            ' cDescontoRS cells of these rows.
            If grdOperacoes.Rows(cont).Cells("cSituacao").FormattedValue = "2" Then
                For contb = 0 To grdOperacoes.Columns.Count - 1
                    grdOperacoes.Rows(cont).Cells(contb).Style.ForeColor = Color.Firebrick
                    grdOperacoes.Rows(cont).Cells(contb).Style.Font = New Font("Segoe UI", 10, FontStyle.Strikeout Or FontStyle.Italic)
                Next
            End If

            grdOperacoes.Rows(cont).Cells("cTipoOp").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)
            ' The stored type code is replaced by a short display label with its own colour, for
            ' example 'VND' becomes 'Ped' in sea green. Codes outside these five keep their text
            ' and default colour.
            Select Case grdOperacoes.Rows(cont).Cells("cTipoOp").FormattedValue
                Case "ORC"
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Style.ForeColor = Color.SteelBlue
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Value = "Orç"
                Case "PRE"
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Style.ForeColor = Color.Black
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Value = "Pré"
                Case "VDR"
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Style.ForeColor = Color.IndianRed
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Value = "Res"
                Case "VND"
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Style.ForeColor = Color.SeaGreen
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Value = "Ped"
                Case "EST"
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Style.ForeColor = Color.Firebrick
                    grdOperacoes.Rows(cont).Cells("cTipoOp").Value = "Est"
            End Select

            ' The match is against the formatted text '0,00', so a zero tele value is greyed out
            ' only in this comma-decimal display.
            If grdOperacoes.Rows(cont).Cells("cValorTele").FormattedValue = "0,00" Then
                grdOperacoes.Rows(cont).Cells("cValorTele").Style.ForeColor = Color.Silver
                grdOperacoes.Rows(cont).Cells("cValorTele").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)
            End If

            grdOperacoes.Rows(cont).Cells("cTotalBruto").Style.ForeColor = Color.Silver
            grdOperacoes.Rows(cont).Cells("cTotalBruto").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)
            grdOperacoes.Rows(cont).Cells("cDescontoRS").Style.ForeColor = Color.Silver
            grdOperacoes.Rows(cont).Cells("cDescontoRS").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)

            ' FormattedValue is text, and IsNumeric guards the implicit conversion in the addition
            ' so blank cells are skipped. Under a comma-decimal culture, rows showing '100,00' and
            ' '50,50' add up to 150.5.
            If IsNumeric(grdOperacoes.Rows(cont).Cells("cTotalLiquido").FormattedValue) Then
                vValorTotal = vValorTotal + (grdOperacoes.Rows(cont).Cells("cTotalLiquido").FormattedValue)
            End If
            If IsNumeric(grdOperacoes.Rows(cont).Cells("cValorTele").FormattedValue) Then
                vTotalTele = vTotalTele + (grdOperacoes.Rows(cont).Cells("cValorTele").FormattedValue)
            End If
        Next
        lblValorTotalOp.Text = cFormat.Moeda(vValorTotal, "", -1)
        ' The count covers every grid row, and the net total also includes rows struck through as
        ' situation '2'.
        lblQtdOp.Text = "Total de " & CStr(grdOperacoes.Rows.Count) & " operações, no valor de R$"
        lblTele.Text = " Total tele : " & cFormat.Moeda(vTotalTele, "", -1)
    End Sub
    Private Sub txtCodCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodCliente.TextChangeComplete
        ' The code and CPF handlers differ only in the source text box and the Boolean passed to
        ' Procura_Cliente.
        Procura_Cliente(txtCodCliente.Text, False)
    End Sub
    Private Sub txtCPFCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPFCliente.TextChangeComplete
        Procura_Cliente(txtCPFCliente.Text, True)
    End Sub
    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click
        ' Nothing is opened when no row is selected. The child form is opened first, then the
        ' selected cId is placed in its lblIdOp before Procura_Operacao is called on it.
        If IsNothing(grdOperacoes.CurrentRow) Then Exit Sub
        mForms.cForms.openChildForm(My.Forms.fOperacoesInt)
        My.Forms.fOperacoesInt.lblIdOp.Text = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        My.Forms.fOperacoesInt.Procura_Operacao()
    End Sub
    Private Sub btnEmitir_Click(sender As Object, e As EventArgs) Handles btnEmitir.Click
        ' Same sequence as btnEditar, but targeting the NFe emission form.
        If IsNothing(grdOperacoes.CurrentRow) Then Exit Sub
        mForms.cForms.openChildForm(My.Forms.fEmissaoNFe)
        My.Forms.fEmissaoNFe.lblIdOp.Text = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        My.Forms.fEmissaoNFe.Procura_Operacao()
    End Sub
    Private Sub txtVendedor_TextChangeComplete(sender As Object, e As EventArgs) Handles txtVendedor.TextChangeComplete
        Procura_Vendedor()
    End Sub
    Private Sub txtCodProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodProduto.TextChangeComplete
        Procura_Produto()
    End Sub
    Private Sub btnFindVend_Click(sender As Object, e As EventArgs) Handles btnFindVend.Click
        ' Configures the shared pGeral search form (columns, title, table, extra filter and the
        ' column searched with LIKE) and runs a first search before showing it modally.
        My.Forms.pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        My.Forms.pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)
        My.Forms.pGeral.lblTitulo.Text = "Pesquisa de Vendedores"

        My.Forms.pGeral.vTabela = "usuarios"
        My.Forms.pGeral.vWhere = "and Ativo = '1' and Vendedor = '1' "
        My.Forms.pGeral.vCampoLike = "Nome"

        My.Forms.pGeral.Processa_Pesquisa()
        mForms.cForms.OpenModal(My.Forms.pGeral)

        ' After the modal closes, the picked code and name are read from pGeral's labels.
        txtVendedor.Text = My.Forms.pGeral.lblCodigo.Text
        lblVendedor.Text = My.Forms.pGeral.lblDescricao.Text

        ' Once pGeral is disposed, the next My.Forms.pGeral access creates a fresh instance, so
        ' the columns added above do not pile up across searches.
        My.Forms.pGeral.Dispose()

        ' Selecting fPrincipal and then this form returns focus here after the modal closes.
        My.Forms.fPrincipal.Select()
        Me.Select()
    End Sub
    Private Sub btnFindProduto_Click(sender As Object, e As EventArgs) Handles btnFindProduto.Click
        mForms.cForms.OpenModal(My.Forms.fConsultaProdutos)

        txtCodProduto.Text = My.Forms.fConsultaProdutos.lblCodigo.Text
        lblProduto.Text = My.Forms.fConsultaProdutos.lblDescricao.Text

        My.Forms.fConsultaProdutos.Dispose()

        My.Forms.fPrincipal.Select()
        Me.Select()
    End Sub
    Sub Preenche_grdVendedores()
        ' The connection is chosen on each call and kept in the shared vlADOCom, which the lookups
        ' and Preenche_grdGrupos use afterward.
        If varServidorWebBool = True Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
        tabAbas.SelectedTab = TabPage5
        Dim AWhere As String
        AWhere = ConfigWhere()
        ' Grouping by usuarios.nome gives one row per seller name. Items with no matching user
        ' fall into one group with an empty name, which Pinta_grdVendedores labels '(Sem
        ' Vendedor)'.
        AWhere = AWhere & "GROUP BY usuarios.nome "
        Dim AJoin As String = "LEFT JOIN usuarios ON usuarios.Codigo = opinternai.CodigoVendedor "
        ' SUBSTR from position 5 drops the four-character prefix of Id_Referencia, the same 'OPC-'
        ' prefix that Preenche_grdGrupos joins with CONCAT, so 'OPC-123' yields '123'.
        AJoin = AJoin & "LEFT JOIN opinternac ON opinternac.Id = SUBSTR(opinternai.Id_Referencia, 5) "
        If lblGrupoInternoFt.Text <> "" Then
            AJoin = AJoin & "LEFT JOIN produtos ON produtos.codigoProduto = opinternai.CodigoProduto "
        End If
        Dim vSql As String = "Select opinternai.*, SUM(opinternai.Subtotal) As 'TotalVendas', "
        ' SUM(IF(...)) adds a subtotal only for ItemAdicional = 1 items, and COUNT(IF(..., 1,
        ' NULL)) counts them because COUNT ignores NULL. Items of 30 (additional) and 70 give
        ' TotalVendas 100, TotalItensAd 30 and QtdItensAd 1.
        vSql += "sum(opinternai.Quantidade) As 'QtdItens', SUM(IF(opinternai.ItemAdicional = 1, opinternai.Subtotal, 0)) AS 'TotalItensAd', "
        vSql += "COUNT(IF(opinternai.ItemAdicional = 1, 1, NULL)) AS 'QtdItensAd', usuarios.nome as 'NomeVendedor' "
        vSql += "From opinternai "
        vSql += AJoin & AWhere
        Dim DtSource As DataTable = vlADOCom.FillTable(vSql)
        mForms.cGridview.Fill(grdVendedores, DtSource, Nothing)


        'COLUNA C
        vSql = "SELECT COUNT(id) AS Qtd, opinternac.CodigoVendedor "
        vSql += "From opinternac "
        ' The ConfigWhere filter is reused on opinternac by renaming the table in its text. The
        ' resulting operation count per CodigoVendedor becomes vQtdC, the divisor for the ticket
        ' average.
        vSql += ConfigWhere().Replace("opinternai", "opinternac") &
            " GROUP by opinternac.CodigoVendedor"
        Dim dS As DataTable = vlADOCom.FillTable(vSql)
        If Not IsNothing(dS) Then
            ' Each grid row is compared with every count row. A seller without a count keeps vQtdC
            ' empty, so Calcula_grdVendedores leaves that seller's ticket average at zero.
            For i = 0 To grdVendedores.Rows.Count - 1
                For n = 0 To dS.Rows.Count - 1
                    If grdVendedores.Rows(i).Cells("vCodVendedor").FormattedValue = dS.Rows(n)("CodigoVendedor") Then
                        grdVendedores.Rows(i).Cells("vQtdC").Value = dS.Rows(n)("Qtd")
                    End If
                Next
            Next
        End If


        Pinta_grdVendedores()
    End Sub
    Sub Preenche_grdVendedoresAnt()
        If varServidorWebBool = True Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
        tabAbas.SelectedTab = TabPage5
        Dim AWhere As String
        AWhere = ConfigWhere()
        AWhere = AWhere & "GROUP BY usuarios.nome "
        Dim AJoin As String = "LEFT JOIN usuarios ON usuarios.Codigo = opinternai.CodigoVendedor "
        AJoin = AJoin & "LEFT JOIN opinternac ON opinternac.Id = SUBSTR(opinternai.Id_Referencia, 5) "
        If lblGrupoInternoFt.Text <> "" Then
            AJoin = AJoin & "LEFT JOIN produtos ON produtos.codigoProduto = opinternai.CodigoProduto "
        End If
        ' The derived table tabelaC counts operations per seller. The inner GROUP BY collapses all
        ' items of one operation and seller into one row, and the outer query counts those rows,
        ' so an operation with three items by seller 5 counts once.
        AJoin = AJoin & "LEFT JOIN (SELECT count(id) AS QtdVendas, CodigoVendedor "
        AJoin = AJoin & "FROM (SELECT opinternac.id, opinternai.codigovendedor From opinternac "
        AJoin = AJoin & "LEFT JOIN opinternai ON opinternac.Id = SUBSTR(opinternai.Id_Referencia, 5) "
        AJoin = AJoin & "WHERE opinternac.Id <> '' "
        ' Only the checked date pickers limit this subquery; the rest of ConfigWhere applies to
        ' the outer query alone.
        If dtODataInicio.Checked Then
            AJoin = AJoin & "And opinternac.DataOperacao >= '" & cFormat.DataMySQL(dtODataInicio.Value) & " 00:00:00' "
        End If
        If dtODataFinal.Checked Then
            AJoin = AJoin & "And opinternac.DataOperacao <= '" & cFormat.DataMySQL(dtODataFinal.Value) & " 23:59:59' "
        End If
        AJoin = AJoin & "GROUP BY opinternac.Id, opinternai.codigovendedor) AS TabC GROUP BY codigovendedor)"
        AJoin = AJoin & "AS tabelaC ON tabelaC.codigovendedor = opinternai.CodigoVendedor "
        Dim vSql As String = "Select opinternai.*, SUM(opinternai.Subtotal) As 'TotalVendas', "
        vSql += "COUNT(opinternai.Id) As 'QtdItens', tabelaC.QtdVendas, SUM(IF(opinternai.ItemAdicional = 1, opinternai.Subtotal, 0)) AS 'TotalItensAd', "
        vSql += "COUNT(IF(opinternai.ItemAdicional = 1, 1, NULL)) AS 'QtdItensAd', usuarios.nome as 'NomeVendedor' "
        vSql += "From opinternai "
        vSql += AJoin & AWhere
        Dim DtSource As DataTable = vlADOCom.FillTable(vSql)
        mForms.cGridview.Fill(grdVendedores, DtSource, Nothing)

        Pinta_grdVendedores()
    End Sub
    Sub Preenche_grdUsuarios()
        If varServidorWebBool = True Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
        tabAbas.SelectedTab = TabPage7
        Dim AWhere As String
        AWhere = ConfigWhere()
        AWhere = AWhere & "GROUP BY usuarios.grupo "
        ' Items are attributed through CodigoTecnico rather than CodigoVendedor and grouped by the
        ' user's group, giving one row per group.
        Dim AJoin As String = "LEFT JOIN usuarios ON usuarios.Codigo = opinternai.CodigoTecnico "
        AJoin = AJoin & "LEFT JOIN usu_grupos ON usuarios.grupo  = usu_grupos.id "
        AJoin = AJoin & "LEFT JOIN opinternac ON opinternac.Id = SUBSTR(opinternai.Id_Referencia, 5) "
        Dim vSql As String = "Select usu_grupos.id, opinternai.*, SUM(opinternai.Subtotal) As 'TotalVendas', "
        vSql += "COUNT(opinternai.Id) As 'QtdItens', "
        vSql += "COUNT(IF(opinternai.ItemAdicional = 1, 1, NULL)) AS 'QtdItensAd', usu_grupos.grupo as 'GrupoUso' "
        vSql += "From opinternai "
        vSql += AJoin & AWhere
        Dim DtSource As DataTable = vlADOCom.FillTable(vSql)
        mForms.cGridview.Fill(grdGUsuarios, DtSource, Nothing)
        Pinta_grdUsuarios()
    End Sub
    Sub Preenche_grdUsuariosAnt()
        If varServidorWebBool = True Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
        tabAbas.SelectedTab = TabPage7
        Dim AWhere As String
        AWhere = ConfigWhere()
        AWhere = AWhere & "GROUP BY usuarios.grupo "
        Dim AJoin As String = "LEFT JOIN usuarios ON usuarios.Codigo = opinternai.CodigoTecnico "
        AJoin = AJoin & "LEFT JOIN usu_grupos ON usuarios.grupo  = usu_grupos.id "
        AJoin = AJoin & "LEFT JOIN opinternac ON opinternac.Id = SUBSTR(opinternai.Id_Referencia, 5) "
        ' Same per-operation count as in Preenche_grdVendedoresAnt, keyed by CodigoTecnico instead
        ' of the seller.
        AJoin = AJoin & "LEFT JOIN (SELECT count(id) AS QtdVendas, CodigoTecnico "
        AJoin = AJoin & "FROM (SELECT opinternac.id, opinternai.CodigoTecnico From opinternac "
        AJoin = AJoin & "LEFT JOIN opinternai ON opinternac.Id = SUBSTR(opinternai.Id_Referencia, 5) "
        AJoin = AJoin & "WHERE opinternac.Id <> '' "
        If dtODataInicio.Checked Then
            AJoin = AJoin & "And opinternac.DataOperacao >= '" & cFormat.DataMySQL(dtODataInicio.Value) & " 00:00:00' "
        End If
        If dtODataFinal.Checked Then
            AJoin = AJoin & "And opinternac.DataOperacao <= '" & cFormat.DataMySQL(dtODataFinal.Value) & " 23:59:59' "
        End If
        AJoin = AJoin & "GROUP BY opinternac.Id, opinternai.CodigoTecnico) AS TabC GROUP BY CodigoTecnico)"
        AJoin = AJoin & "AS tabelaC ON tabelaC.CodigoTecnico = opinternai.CodigoTecnico "
        Dim vSql As String = "Select usu_grupos.id, opinternai.*, SUM(opinternai.Subtotal) As 'TotalVendas', "
        vSql += "COUNT(opinternai.Id) As 'QtdItens', tabelaC.QtdVendas, SUM(IF(opinternai.ItemAdicional = 1, opinternai.Subtotal, 0)) AS 'TotalItensAd', "
        vSql += "COUNT(IF(opinternai.ItemAdicional = 1, 1, NULL)) AS 'QtdItensAd', usu_grupos.grupo as 'GrupoUso' "
        vSql += "From opinternai "
        vSql += AJoin & AWhere
        Dim DtSource As DataTable = vlADOCom.FillTable(vSql)
        mForms.cGridview.Fill(grdGUsuarios, DtSource, Nothing)
        Pinta_grdUsuarios()
    End Sub
    Private Sub Pinta_grdUsuarios()
        Dim vTotal As Double = 0

        'DELETAR LINHAS DE DESCRICAO EM BRANCOS
relook:
        ' Removing a row shifts the indexes under the For loop, so after each removal the scan
        ' restarts from the first row with the total reset. Rows with a blank colguDescricao are
        ' dropped and never counted.
        vTotal = 0
        For n = 0 To grdGUsuarios.Rows.Count - 1
            If grdGUsuarios.Rows(n).Cells("colguDescricao").FormattedValue = "" Then
                grdGUsuarios.Rows.Remove(grdGUsuarios.Rows(n))
                GoTo relook
            End If
            If IsNumeric(grdGUsuarios.Rows(n).Cells("colguValorTotal").FormattedValue) Then
                vTotal = vTotal + grdGUsuarios.Rows(n).Cells("colguValorTotal").FormattedValue
            End If
        Next
        'PINTAR TOTAIS 
        grdGUsuarios.Rows.Add()
        ' The totals row is appended after the loop, so it is not part of the sum, and its value
        ' is formatted through cFormat.Moeda.
        grdGUsuarios.Rows(grdGUsuarios.Rows.Count - 1).Cells("colguDescricao").Value = "--Totais--"
        grdGUsuarios.Rows(grdGUsuarios.Rows.Count - 1).Cells("colguDescricao").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic Or FontStyle.Bold)
        grdGUsuarios.Rows(grdGUsuarios.Rows.Count - 1).Cells("colguDescricao").Style.ForeColor = Color.Silver

        grdGUsuarios.Rows(grdGUsuarios.Rows.Count - 1).Cells("colguValorTotal").Value =
            cFormat.Moeda(vTotal, "", -1)
        grdGUsuarios.Rows(grdGUsuarios.Rows.Count - 1).Cells("colguValorTotal").Style.Font =
            New Font("Segoe UI", 10, FontStyle.Italic Or FontStyle.Bold)
        grdGUsuarios.Rows(grdGUsuarios.Rows.Count - 1).Cells("colguValorTotal").Style.ForeColor =
            Color.Silver
    End Sub
    Private Sub Pinta_grdVendedores()
        Dim vTotal As Double = 0

        For n = 0 To grdVendedores.Rows.Count - 1
            ' A blank name, such as the group of items with no matching user, is shown as '(Sem
            ' Vendedor)'.
            If grdVendedores.Rows(n).Cells("vNomeVendedor").FormattedValue = "" Then grdVendedores.Rows(n).Cells("vNomeVendedor").Value = "(Sem Vendedor)"

            If IsNumeric(grdVendedores.Rows(n).Cells("vTotalVendas").FormattedValue) Then
                vTotal = vTotal + grdVendedores.Rows(n).Cells("vTotalVendas").FormattedValue
            End If
        Next
        ' lblValorTotalV must hold the grand total before Calcula_grdVendedores runs, because the
        ' participation percentages divide by this label's text.
        lblValorTotalV.Text = cFormat.Moeda(vTotal, "", -1)
        ' The count is taken before the totals row is appended.
        lblQtdVendedor.Text = "Total de " & grdVendedores.Rows.Count & " vendedores, no valor de R$"
        Calcula_grdVendedores()
        grdVendedores.Rows.Add()
        grdVendedores.Rows(grdVendedores.Rows.Count - 1).Cells("vNomeVendedor").Value = "--Totais--"
        grdVendedores.Rows(grdVendedores.Rows.Count - 1).Cells("vNomeVendedor").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic Or FontStyle.Bold)
        grdVendedores.Rows(grdVendedores.Rows.Count - 1).Cells("vNomeVendedor").Style.ForeColor = Color.Silver
        ' Columns 2 to 6 are totalled by index, so the result depends on the grid's column order.
        ' The totals row's cells are still empty while their column is summed, so the row does not
        ' add itself.
        For x = 2 To 6
            Dim vValorTT As Double = 0
            For n = 0 To grdVendedores.Rows.Count - 1
                If IsNumeric(grdVendedores.Rows(n).Cells(x).FormattedValue) Then
                    vValorTT = vValorTT +
                    (grdVendedores.Rows(n).Cells(x).FormattedValue * 1)
                End If
            Next
            grdVendedores.Rows(grdVendedores.Rows.Count - 1).Cells(x).Value = vValorTT
            grdVendedores.Rows(grdVendedores.Rows.Count - 1).Cells(x).Style.Font =
                New Font("Segoe UI", 10, FontStyle.Bold)
        Next
    End Sub

    Private Sub Calcula_grdVendedores()
        For L = 0 To grdVendedores.Rows.Count - 1
            Dim vTktMedio As Double = 0
            ' The ticket average is computed only when vQtdC is numeric; TotalVendas 300 over a
            ' vQtdC of 4 gives 75. Otherwise the cell gets a formatted zero.
            If IsNumeric(grdVendedores.Rows(L).Cells("vQtdC").FormattedValue) Then
                'CÁLCULOS
                'TICKET MÉDIO

                vTktMedio = vTktMedio + cFormat.Moeda(grdVendedores.Rows(L).Cells("vTotalVendas").FormattedValue, "0,00", -1)
                vTktMedio = vTktMedio / grdVendedores.Rows(L).Cells("vQtdC").FormattedValue
            End If
            grdVendedores.Rows(L).Cells("vTicketMedio").Value = cFormat.Moeda(vTktMedio, "0,00", -1)
            Dim vParticip As Double = 0
            ' Participation is the row's share of the grand total in lblValorTotalV, rounded to a
            ' whole percent, so 250 out of 1000 gives '25%'.
            If IsNumeric(grdVendedores.Rows(L).Cells("vTotalVendas").FormattedValue) Then
                'PARTICIPÇÃO
                vParticip = vParticip + (grdVendedores.Rows(L).Cells("vTotalVendas").FormattedValue * 100)
                vParticip = vParticip / lblValorTotalV.Text
            End If
            grdVendedores.Rows(L).Cells("vParticipacao").Value = Format(vParticip, "0") & "%"
        Next
    End Sub

    ''' <summary>
    ''' Unlike the other Preenche_ methods, this one does not choose a connection and uses whichever
    ''' vlADOCom was set last.
    ''' </summary>
    Private Sub Preenche_grdGrupos()
        tabAbas.SelectedTab = TabPage3
        Dim AWhere As String
        AWhere = ConfigWhere()
        AWhere = AWhere & " "
        Dim AJoin As String = "LEFT JOIN produtos ON produtos.CodigoProduto = opinternai.CodigoProduto "
        ' This join builds 'OPC-' plus the header Id, the reverse of the SUBSTR join used
        ' elsewhere; both match 'OPC-123' to Id 123.
        AJoin &= "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "
        Dim vSql As String = "SELECT produtos.Grupo as 'CodigoGrupo', "
        vSql &= "opinternai.Subtotal AS 'TotalVendasG2', opinternai.quantidade AS 'QtdVendasG2' "
        vSql &= "FROM opinternai "
        vSql &= AJoin & AWhere

        ' The item-level query is wrapped as a derived table and summed per product group, giving
        ' one row per CodigoGrupo with its total value and quantity.
        vSql = "SELECT CodigoGrupo, SUM(TotalVendasG2) AS TotalVendasG, SUM(QtdVendasG2) AS QtdVendasG FROM (" & vSql
        vSql &= ") tabVendas GROUP BY CodigoGrupo"
        ' DoEvents lets the form repaint before the blocking query, and again once the loading
        ' label is shown.
        System.Windows.Forms.Application.DoEvents()
        Dim DtSource As DataTable = vlADOCom.FillTable(vSql)
        ' The grid stays hidden while it is filled and the descriptions are looked up, with
        ' lblCarregando shown in the meantime.
        grdGrupos.Visible = False
        mForms.cGridview.Fill(grdGrupos, DtSource, lblCarregando)
        lblCarregando.Visible = True
        System.Windows.Forms.Application.DoEvents()
        ' One FindRow query runs per grid row to fetch the group's Descricao; a group that is not
        ' found keeps an empty description.
        For n = 0 To grdGrupos.Rows.Count - 1
            Dim vGrupo As String = grdGrupos.Rows(n).Cells("gCodigoGrupo").FormattedValue
            Dim vRowG As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & Replace(Replace(vGrupo, "\", "\\"), "'", "''") & "'")
            If Not vlADOCom.vIDNew And Not IsNothing(vRowG) Then
                grdGrupos.Rows(n).Cells("gDescricaoGrupo").Value = vRowG("Descricao").ToString
            End If
        Next
        Pinta_grdGrupos()
        lblCarregando.Visible = False
        grdGrupos.Visible = True
    End Sub
End Class
