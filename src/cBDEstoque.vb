' Keeps per-store stock figures for products and rebuilds or audits them from the movement
' history. Produtos_MovEstoque is the write path: it adjusts the store's EstQuantidade_ column in
' Produtos and appends a produtos_movestoquef row whose Calc_SaldoEstoque holds the balance after
' that move. Kit items are expanded recursively into their subProdutos components. The inventory
' and correction routines read that history back: Gerar_InventarioPI2 turns it into monthly
' snapshots through Grava_Inventario, Gera_InventarioDesc snapshots one date and logs an "A"
' movement per product, and Corrige_SaldoMovEstoque replays movements to rewrite stored balances.
' All database work goes through the cBancoDados passed in: FillTable for reads, FindRow then
' UpdateRow for single-row saves, and Comando_SQL for direct statements.
Partial Public Class cBDEstoque


    Public Shared StatusTexto As String
    Public Shared vcsADOCom As cBancoDados
    Public Shared Processando As Boolean = False

    Sub New()

    End Sub

    ''' <summary>
    ''' Turns any value into text with Convert.ToString and escapes it for MySQL, so Nothing or
    ''' DBNull become an empty string. The result is only the inside of a literal; callers still
    ''' wrap it in single quotes.
    ''' </summary>
    Private Shared Function SqlTexto(varValor As Object) As String
        Return Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(Convert.ToString(varValor))
    End Function

    ''' <summary>
    ''' Backtick-quotes an identifier and doubles any backtick inside it. This matters because the
    ''' store code is glued into the column name, e.g. "EstQuantidade_" &amp; "000001" becomes
    ''' `EstQuantidade_000001`.
    ''' </summary>
    Private Shared Function SqlColuna(varNome As String) As String
        Return "`" & varNome.Replace("`", "``") & "`"
    End Function

    ''' <summary>
    ''' varTipoES drives the balance: "E" adds the quantity, "S" subtracts it, and "A" and "C"
    ''' replace it. A movement row is written for any product that is not a kit, including a code
    ''' with no Produtos row; its recorded balance is then 0. varCusto goes straight into
    ''' CustoFiscal.
    ''' </summary>
    Shared Sub Produtos_MovEstoque(ByRef vcADOCom As cBancoDados, varIDReferencia As String, varDataMovimento As Date, varCodigoLoja As String,
                                   varCodigoProduto As String, varQuantidade As Double, varTipoES As String, varCodigoHistorico As String,
                                   varComplemento As String, Optional varCusto As Double = 0)

        '************************************************************************
        '*** SUBPRODUTO
        '************************************************************************
        Dim vSQL As String

        ' The store code picks the column, so one query reads both the item type and that store's
        ' current quantity, aliased as Estoque.
        vSQL = "SELECT TipoItem, " & SqlColuna("EstQuantidade_" & varCodigoLoja) & " as Estoque FROM Produtos Where CodigoProduto = '" & SqlTexto(varCodigoProduto) & "'"
        Dim vTBProduto As DataTable = vcADOCom.FillTable(vSQL)
        Dim vEstoqueQuantidade As Double = 0.0

        If vTBProduto.Rows.Count > 0 Then

            ' A TipoItem of "05" holds no stock of its own here. Each subProdutos row is moved
            ' instead, by a recursive call, so components that are kits themselves are expanded in
            ' turn.
            If vTBProduto.Rows(0)("TipoItem").ToString = "05" Then

                vSQL = "SELECT * FROM subProdutos Where CodigoProduto = '" & SqlTexto(varCodigoProduto) & "'"
                Dim vTBSubProduto As DataTable = vcADOCom.FillTable(vSQL)

                Dim vCodigoComponente As String
                Dim vQuantidadeComponente As Double

                For vLinhaSP = 0 To vTBSubProduto.Rows.Count - 1

                    vCodigoComponente = vTBSubProduto.Rows(vLinhaSP)("CodigoComponente").ToString
                    ' Component quantity scales with the parent's: 2 units per kit times 3 kits
                    ' gives a move of 6 units. The complement gains " - subprod.:" plus the kit
                    ' code at each nesting level, which traces the movement back to its kit.
                    vQuantidadeComponente = CDbl(vTBSubProduto.Rows(vLinhaSP)("Quantidade").ToString) * varQuantidade

                    Produtos_MovEstoque(vcADOCom, varIDReferencia, varDataMovimento, varCodigoLoja, vCodigoComponente,
                                        vQuantidadeComponente, varTipoES, varCodigoHistorico, varComplemento & " - subprod.:" & varCodigoProduto, varCusto)

                Next

                ' Leaving here means the kit gets neither a column update nor a movement row. Only
                ' its components are recorded.
                Exit Sub

            End If

            If vTBProduto.Rows(0)("TipoItem").ToString = "09" Then

                ' For TipoItem "09" the stock column is left alone. The movement is logged with
                ' zero quantity, and vEstoqueQuantidade stays 0, so its recorded balance is 0.
                varQuantidade = "0"
                varComplemento = "Serviço - " & varComplemento

            Else

                ' A NULL or non-numeric stored quantity counts as 0 before the movement is
                ' applied.
                If IsNumeric(vTBProduto.Rows(0)("Estoque").ToString) = True Then
                    vEstoqueQuantidade = CDbl(vTBProduto.Rows(0)("Estoque").ToString) * 1
                Else
                    vEstoqueQuantidade = 0
                End If

                ' Worked values with a stored 10 and a quantity of 4: "E" gives 14, "S" gives 6,
                ' and "A" or "C" gives 4. Any other code keeps 10 and still writes it back.
                If varTipoES = "E" Then vEstoqueQuantidade += varQuantidade
                If varTipoES = "S" Then vEstoqueQuantidade -= varQuantidade
                If varTipoES = "A" Then vEstoqueQuantidade = varQuantidade
                If varTipoES = "C" Then vEstoqueQuantidade = varQuantidade

                ' An "A" movement leaves the Produtos column untouched. Its value lives only in
                ' the movement row's Calc_SaldoEstoque, which the inventory routines exclude when
                ' reading balances.
                If varTipoES <> "A" Then
                    ' The three-decimal text has any comma turned into a dot, so a comma-decimal
                    ' locale still produces a MySQL number: 14.5 becomes "14,500" and then
                    ' "14.500".
                    vSQL = "Update Produtos set " & SqlColuna("EstQuantidade_" & varCodigoLoja) & " = '" & Replace(Format$(vEstoqueQuantidade, "0.000"), ",", ".") & "' Where CodigoProduto = '" & SqlTexto(varCodigoProduto) & "' "
                    vcADOCom.Comando_SQL(vSQL, False)
                End If

            End If

        End If

        '************************************************************************
        '************************************************************************

        Dim vDRow As DataRow = vcADOCom.FindRow("produtos_movestoquef", "+")
        ' DataLancamento is the clock time of the posting. DataMovimento is the business date that
        ' the inventory routines sort and filter on.
        vDRow("DataLancamento") = Date.Now
        vDRow("DataMovimento") = varDataMovimento
        vDRow("CodigoLoja") = varCodigoLoja
        vDRow("ID_Referencia") = varIDReferencia
        vDRow("CodigoProduto") = varCodigoProduto
        vDRow("Quantidade") = varQuantidade
        vDRow("CodigoHistorico") = varCodigoHistorico
        vDRow("Complemento") = varComplemento
        vDRow("TipoES") = varTipoES
        vDRow("CustoFiscal") = CDbl(varCusto)
        ' Gerar_InventarioPI2 and Gera_InventarioDesc take this stored value as the product's
        ' running balance instead of summing quantities. It therefore has to match the sequence of
        ' movements; Corrige_SaldoMovEstoque rewrites it when it doesn't.
        vDRow("Calc_SaldoEstoque") = vEstoqueQuantidade
        vcADOCom.UpdateRow(Nothing)

        'TEMPORÁRIO
        vcADOCom.Comando_SQL("UPDATE produtos SET EstQuantidade_000002 = '0' where CodigoProduto = '" & SqlTexto(varCodigoProduto) & "' and EstQuantidade_000002 is null ", False)

    End Sub

    ''' <summary>
    ''' Finds the most recent inventory date still marked Fechado = 'A' for the store; Id Desc
    ''' breaks ties between rows on the same date. The DataInventario text is converted to Date on
    ''' return. With no such row, Nothing gives the default Date value.
    ''' </summary>
    Shared Function UltimoInventario(ByRef vcADOCom As cBancoDados, varCodigoLoja As String) As Date

        Dim vSQL As String
        vSQL = "Select * from produtos_inventario Where Fechado = 'A' and CodigoLoja = '" & SqlTexto(varCodigoLoja) & "' Order by DataInventario Desc, Id Desc Limit 1;"
        Dim vTBInventario As DataTable = vcADOCom.FillTable(vSQL)

        If vTBInventario.Rows.Count > 0 Then
            Return vTBInventario.Rows(0)("DataInventario").ToString
        End If

        Return Nothing

    End Function

    ''' <summary>
    ''' For each product, walks its non-"A" movements in date order and writes one Grava_Inventario
    ''' snapshot per month. The snapshot holds the balance and weighted unit cost at the close of
    ''' that month. Months without movements repeat the last figures, and the series runs up to the
    ''' month before the current one. The optional label shows how many products remain.
    ''' </summary>
    Shared Sub Gerar_InventarioPI2(ByRef vcADOCom As cBancoDados, varCodigoLoja As String, Optional ByRef varLabel As System.Windows.Forms.Label = Nothing)

        Dim vSQL As String
        vSQL = "Select * from produtos Order by CodigoProduto"
        Dim vTBProduto As DataTable = vcADOCom.FillTable(vSQL)

        Dim vMesAno As DateTime
        Dim vCodigoProduto As String = ""
        Dim vUnidade As String = ""
        Dim vSaldoEstoque = 0.0
        Dim vCustoUnitario = 0.0

        For vLinha = 0 To vTBProduto.Rows.Count - 1

            vCodigoProduto = vTBProduto.Rows(vLinha)("CodigoProduto").ToString
            vUnidade = vTBProduto.Rows(vLinha)("Unidade").ToString

            If vCodigoProduto = "002007" Then
                Beep()
            End If

            vSQL = "Select * from produtos_movestoquef Where TipoES <> 'A' and CodigoLoja = '" & SqlTexto(varCodigoLoja) & "' and CodigoProduto = '" & SqlTexto(vCodigoProduto) & "' Order by DataMovimento"
            Dim vTBMovEstoque As DataTable = vcADOCom.FillTable(vSQL)
            ' A product without movements has no months to write; vMesAno would still hold the
            ' previous product's month, or Date.MinValue for the first one.
            If vTBMovEstoque.Rows.Count = 0 Then Continue For
            ' An empty vMesAnoRef marks the product's first movement, which sets the starting
            ' month.
            Dim vMesAnoRef As String = ""

            ' Balance and cost restart at zero for each product, so nothing carries over from the
            ' previous product.
            vSaldoEstoque = 0.0
            vCustoUnitario = 0.0

            For vLinhaME = 0 To vTBMovEstoque.Rows.Count - 1

                'Exibe o processamento
                If IsNothing(varLabel) = False Then varLabel.Text = "Processando... " & (vTBProduto.Rows.Count - vLinha) & " - " & vCodigoProduto & " -> " & vTBMovEstoque.Rows(vLinhaME)("DataMovimento").ToString


                'E = Entrada de Estoque
                'S = Saida de Estoque
                'C = Cadastro
                'A = Acerto de Inventário

                If vMesAnoRef = "" Then
                    ' vMesAno starts one month before the first movement so the closing loop
                    ' begins at that movement's month. Example: first movement in March and
                    ' current month June makes the closing loop write March, April and May.
                    vMesAno = CDate(vTBMovEstoque.Rows(vLinhaME)("DataMovimento").ToString).AddMonths(-1)
                    vMesAnoRef = Format$(CDate(vTBMovEstoque.Rows(vLinhaME)("DataMovimento").ToString), "MM/yyyy")
                End If

                ' On a month change, the pending month is written with the balance and cost from
                ' before the current movement. Those are that month's closing figures.
                If vMesAnoRef <> Format$(CDate(vTBMovEstoque.Rows(vLinhaME)("DataMovimento").ToString), "MM/yyyy") Then

                    vMesAno = cFuncoes.Data_MesFim(CDate("01/" & vMesAnoRef))
                    Grava_Inventario(vMesAno, varCodigoLoja, vCodigoProduto, vUnidade, vSaldoEstoque, vCustoUnitario, vcADOCom)

                    ' Fills each month with no movements between the pending month and the current
                    ' movement's month, reusing the same balance and cost. Example: pending
                    ' January, movement in April writes January, then February and March.
                    Do Until Format$(vMesAno.AddMonths(1), "MM/yyyy") = Format$(CDate(vTBMovEstoque.Rows(vLinhaME)("DataMovimento").ToString), "MM/yyyy")
                        vMesAno = cFuncoes.Data_MesFim(vMesAno.AddMonths(1))
                        Grava_Inventario(vMesAno, varCodigoLoja, vCodigoProduto, vUnidade, vSaldoEstoque, vCustoUnitario, vcADOCom)
                    Loop

                    vMesAnoRef = Format$(CDate(vTBMovEstoque.Rows(vLinhaME)("DataMovimento").ToString), "MM/yyyy")

                End If

                ' Only "Compra" rows change the cost, and CustoFiscal is taken as the purchase's
                ' total value. Weighted average example: 10 units at 5.000 plus a purchase of 5
                ' units worth 40 gives (50 + 40) / 15 = 6.000. A zero resulting quantity skips the
                ' update to avoid dividing by zero.
                If vTBMovEstoque.Rows(vLinhaME)("CodigoHistorico").ToString = "Compra" Then

                    Dim vValorNota = CDbl(vTBMovEstoque.Rows(vLinhaME)("CustoFiscal").ToString)
                    Dim vQuantidade = CDbl(vTBMovEstoque.Rows(vLinhaME)("Quantidade").ToString)
                    If (vQuantidade + vSaldoEstoque) <> 0 Then vCustoUnitario = CDbl(Format$(((vSaldoEstoque * vCustoUnitario) + vValorNota) / (vQuantidade + vSaldoEstoque), "0.000"))

                End If

                ' The balance is read from the stored Calc_SaldoEstoque rather than computed from
                ' Quantidade and TipoES.
                vSaldoEstoque = CDbl(vTBMovEstoque.Rows(vLinhaME)("Calc_SaldoEstoque").ToString)

            Next

            'Inventário
            Do Until Format$(vMesAno.AddMonths(1), "MM/yyyy") = Format$(Date.Now, "MM/yyyy")
                ' After the last movement, keeps writing snapshots month by month until the next
                ' month would be the current one.
                vMesAno = cFuncoes.Data_MesFim(vMesAno.AddMonths(1))
                Grava_Inventario(vMesAno, varCodigoLoja, vCodigoProduto, vUnidade, vSaldoEstoque, vCustoUnitario, vcADOCom)
            Loop

        Next

        ' Runs only once all products have been processed.
        If IsNothing(varLabel) = False Then varLabel.Text = "Pronto"

    End Sub

    ''' <summary>
    ''' Writes (or rewrites) the open inventory row of one product for the store and date.
    ''' </summary>
    Shared Sub Grava_Inventario(varDataInventario As Date, varCodigoLoja As String, varCodigoProduto As String, varUnidade As String,
                                varSaldoEstoque As Double, varCustoUnitario As Double, ByRef vcADOCom As cBancoDados)

        ' The connection is opened explicitly because the lookup command runs directly on
        ' vADOComLoc instead of going through FillTable or FindRow.
        vcADOCom.OpenBD()
        Dim vCmd As New Global.MySql.Data.MySqlClient.MySqlCommand("Select Id from produtos_inventario Where Fechado = 'A' and CodigoLoja = @Loja and CodigoProduto = @Produto and DataInventario = @Data Limit 1", vcADOCom.vADOComLoc)
        vCmd.Parameters.AddWithValue("@Loja", varCodigoLoja)
        vCmd.Parameters.AddWithValue("@Produto", varCodigoProduto)
        ' Only the date part is compared and stored, so repeated runs on the same day target the
        ' same inventory row.
        vCmd.Parameters.AddWithValue("@Data", varDataInventario.Date)
        Dim vID As Object = vCmd.ExecuteScalar()

        ' ExecuteScalar returns Nothing when no open row matches, and "-1" is then passed to
        ' FindRow as the key. Otherwise the found Id is passed, so the existing row is the one
        ' filled and saved.
        Dim vDRowInventario As DataRow = vcADOCom.FindRow("produtos_inventario", If(IsNothing(vID), "-1", vID.ToString))
        vDRowInventario("CodigoLoja") = varCodigoLoja
        vDRowInventario("DataInventario") = varDataInventario.Date
        vDRowInventario("Fechado") = "A"
        vDRowInventario("CodigoProduto") = varCodigoProduto
        vDRowInventario("Unidade") = varUnidade
        vDRowInventario("EstoqueContado") = varSaldoEstoque
        vDRowInventario("Custo_NF") = varCustoUnitario
        vcADOCom.UpdateRow(Nothing)

    End Sub

    ''' <summary>
    ''' Declared without a return type, so it returns Object. That is the EstoqueContado text when
    ''' an open inventory row exists for the store, product and exact day, and the Integer 0
    ''' otherwise. The criteria string has no WHERE keyword because FindRow receives it with the
    ''' table name.
    ''' </summary>
    Shared Function Procura_SaldoInventario(ByRef vcADOCom As cBancoDados, varCodigoLoja As String, varDataInventario As Date, varCodigoProduto As String)

        Dim vSQL As String

        vSQL = "Fechado = 'A' and CodigoLoja = '" & SqlTexto(varCodigoLoja) & "' and CodigoProduto = '" & SqlTexto(varCodigoProduto) &
               "' and DataInventario = '" & Format$(varDataInventario, "yyyy-MM-dd") & "' ;"


        Dim vDRowInventario As DataRow
        vDRowInventario = vcADOCom.FindRow("produtos_inventario", vSQL)

        If vcADOCom.vIDNew = False And IsNothing(vDRowInventario) = False Then
            Return vDRowInventario("EstoqueContado").ToString
        End If

        Return 0

    End Function

    ''' <summary>
    ''' Snapshots every product at the date Data_MesFim returns for varDataInventario. The balance
    ''' is the Calc_SaldoEstoque of the latest non-"A" movement on or before that date, or 0 with
    ''' none. The cost comes from the product's fiscal cost columns. Each snapshot is saved to
    ''' produtos_inventario and then logged as an "A" movement, which updates no Produtos column.
    ''' </summary>
    Shared Sub Gera_InventarioDesc(ByRef vcADOCom As cBancoDados, varCodigoLoja As String, varDataInventario As Date)

        varDataInventario = cFuncoes.Data_MesFim(varDataInventario)

        Dim vLinhaStr = Date.Now & " ------> Analisando Estoque "
        Dim vPathLog As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PNLog.txt"
        ' Appends a start marker to PNLog.txt on the desktop, the same log the correction routines
        ' write to.
        cFile.GravaTXT(vPathLog, vLinhaStr, False, False)

        'PRODUTOS
        Dim vSQL As String
        vSQL = "Select * from produtos Order by CodigoProduto"
        Dim vTBProduto As DataTable = vcADOCom.FillTable(vSQL)

        For vLinhaP = 0 To vTBProduto.Rows.Count - 1

            Dim vUCusto As Double = 0
            Dim vEstoque As Double = 0

            ' Excluding TipoES 'A' keeps earlier snapshot movements from being read back as the
            ' balance. Id Desc picks the last posting when several share the newest date.
            vSQL = "Select * from produtos_movestoquef Where TipoES <> 'A' and " &
                    "DataMovimento <= '" & cFormat.DataMySQL(varDataInventario) & "' and CodigoLoja = '" & SqlTexto(varCodigoLoja) &
                    "' and CodigoProduto = '" & SqlTexto(vTBProduto.Rows(vLinhaP)("CodigoProduto")) & "' Order by DataMovimento Desc, Id Desc Limit 1 "
            Dim vDRow = vcADOCom.FindRow(vSQL)
            If vcADOCom.vIDNew = False And IsNothing(vDRow) = False Then
                vEstoque = CDbl(vDRow("Calc_SaldoEstoque").ToString)
            End If

            Dim vNovo As Boolean = True

            vSQL = "Fechado = 'A' and CodigoLoja = '" & SqlTexto(varCodigoLoja) & "' and CodigoProduto = '" & SqlTexto(vTBProduto.Rows(vLinhaP)("CodigoProduto").ToString) &
                   "' and DataInventario = '" & Format$(varDataInventario, "yyyy-MM-dd") & "' ;"
            Dim vDRowInventario As DataRow
            vDRowInventario = vcADOCom.FindRow("produtos_inventario", vSQL)

            vDRowInventario("CodigoLoja") = varCodigoLoja
            vDRowInventario("DataInventario") = varDataInventario
            vDRowInventario("Fechado") = "A"
            vDRowInventario("CodigoProduto") = vTBProduto.Rows(vLinhaP)("CodigoProduto").ToString
            vDRowInventario("Unidade") = vTBProduto.Rows(vLinhaP)("Unidade").ToString
            vDRowInventario("EstoqueContado") = vEstoque * 1

            ' MCusto_NotaFiscalGeral wins when both columns are numeric. If neither is numeric,
            ' the cost stays 0.
            If IsNumeric(vTBProduto.Rows(vLinhaP)("UCusto_NotaFiscalGeral").ToString) = True Then vUCusto = CDbl(vTBProduto.Rows(vLinhaP)("UCusto_NotaFiscalGeral").ToString)
            If IsNumeric(vTBProduto.Rows(vLinhaP)("MCusto_NotaFiscalGeral").ToString) = True Then vUCusto = CDbl(vTBProduto.Rows(vLinhaP)("MCusto_NotaFiscalGeral").ToString)

            vDRowInventario("Custo_NF") = vUCusto * 1
            vcADOCom.UpdateRow(Nothing)

            ' The value GetRowID gives after the save becomes the movement reference, prefixed
            ' "INV-", tying the "A" movement to this inventory row.
            Dim vIDRefInventario As String = vcADOCom.GetRowID()

            ' For a kit product, Produtos_MovEstoque spreads this "A" movement over its components
            ' and writes no row for the kit itself.
            Produtos_MovEstoque(vcADOCom, "INV-" & vIDRefInventario, varDataInventario, varCodigoLoja, vTBProduto.Rows(vLinhaP)("CodigoProduto").ToString,
                                vEstoque * 1, "A", "Inventario", "Inventário - A", vUCusto * 1)

        Next

    End Sub

    ''' <summary>
    ''' Replays each product's movements from a fixed cutoff date in date and Id order, rebuilding
    ''' the running balance. Stored Calc_SaldoEstoque values that differ are logged and rewritten.
    ''' The final balance is then compared with the store's Produtos column and overwritten there
    ''' when different. Every discrepancy goes to PNLog.txt.
    ''' </summary>
    Shared Sub Corrige_SaldoMovEstoque(ByRef vcADOCom As cBancoDados, varCodigoLoja As String)

        Dim vLinhaStr = Date.Now & " ------> Analisando MovEstoque "
        Dim vPathLog As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PNLog.txt"
        cFile.GravaTXT(vPathLog, vLinhaStr, False, False)

        'PRODUTOS
        Dim vSQL As String
        vSQL = "Select * from produtos Order by CodigoProduto Desc"
        Dim vTBProduto As DataTable = vcADOCom.FillTable(vSQL)

        Dim vIDMov As Long
        Dim vEstoqueQuantidade As Double
        Dim vEstoqueQuantidadeMe As String
        For vLinhaP = 0 To vTBProduto.Rows.Count - 1

            If vTBProduto.Rows(vLinhaP)("CodigoProduto").ToString = "001" Then
                Beep()
            End If

            ' The replay starts at zero, so any balance from before the cutoff date counts only
            ' through an "A" or "C" row inside the range.
            vEstoqueQuantidade = 0.000

            vSQL = "Select * from produtos_movestoquef Where DataMovimento >= '2021-12-31' and CodigoLoja = '" & SqlTexto(varCodigoLoja) &
                   "' and CodigoProduto = '" & SqlTexto(vTBProduto.Rows(vLinhaP)("CodigoProduto")) & "' Order by DataMovimento, Id "
            Dim vTBMovEstoque As DataTable = vcADOCom.FillTable(vSQL)

            For vLinhaE = 0 To vTBMovEstoque.Rows.Count - 1

                If vTBMovEstoque.Rows(vLinhaE)("TipoES").ToString = "E" Then vEstoqueQuantidade += CDbl(vTBMovEstoque.Rows(vLinhaE)("Quantidade").ToString) * 1
                If vTBMovEstoque.Rows(vLinhaE)("TipoES").ToString = "S" Then vEstoqueQuantidade -= CDbl(vTBMovEstoque.Rows(vLinhaE)("Quantidade").ToString) * 1
                If vTBMovEstoque.Rows(vLinhaE)("TipoES").ToString = "A" Then

                    ' An "A" row resets the running balance to its quantity. It is rewritten only
                    ' when that quantity differs from the replayed balance, not from its own
                    ' stored value.
                    If CDbl(vTBMovEstoque.Rows(vLinhaE)("Quantidade").ToString) * 1 <> vEstoqueQuantidade Then
                        vEstoqueQuantidade = CDbl(vTBMovEstoque.Rows(vLinhaE)("Quantidade").ToString) * 1

                        vIDMov = vcADOCom.Comando_SQL("Update produtos_movestoquef set Calc_SaldoEstoque = '" & Format$(vEstoqueQuantidade, "0.000").Replace(",", ".") & "' Where Id = '" & vTBMovEstoque.Rows(vLinhaE)("ID") & "'", False)
                    End If

                End If

                ' A "C" row sets the balance from its quantity, but a stored Calc_SaldoEstoque
                ' that differs takes precedence. Example: quantity 5 with stored 7 continues the
                ' replay from 7.
                If vTBMovEstoque.Rows(vLinhaE)("TipoES").ToString = "C" Then
                    vEstoqueQuantidade = CDbl(vTBMovEstoque.Rows(vLinhaE)("Quantidade").ToString) * 1
                    If CDbl(vTBMovEstoque.Rows(vLinhaE)("Calc_SaldoEstoque").ToString) * 1 <> vEstoqueQuantidade Then

                        vEstoqueQuantidade = CDbl(vTBMovEstoque.Rows(vLinhaE)("Calc_SaldoEstoque").ToString) * 1

                        vLinhaStr = "Dif. em Mov-C encontrado em : " & vTBProduto.Rows(vLinhaP)("CodigoProduto").ToString
                        vLinhaStr &= " : (err) " & vTBMovEstoque.Rows(vLinhaE)("Calc_SaldoEstoque").ToString
                        vLinhaStr &= " ---> (corr) " & vEstoqueQuantidade
                        vLinhaStr += "   : " & vTBMovEstoque.Rows(vLinhaE)("DataMovimento") & " : " & vTBMovEstoque.Rows(vLinhaE)("ID")
                        cFile.GravaTXT(vPathLog, vLinhaStr, False, False)
                        vIDMov = vcADOCom.Comando_SQL("Update produtos_movestoquef set Calc_SaldoEstoque = '" & Format$(vEstoqueQuantidade, "0.000").Replace(",", ".") & "' Where Id = '" & vTBMovEstoque.Rows(vLinhaE)("ID") & "'", False)

                    End If

                End If

                ' General check for every row. Example: running 10 plus an "E" of 2 gives 12; a
                ' stored 11 is logged as "(err) 11 ---> (corr) 12" and updated. Rows rewritten
                ' above still hold their old value in the DataTable, so this check also logs them.
                If CDbl(vTBMovEstoque.Rows(vLinhaE)("Calc_SaldoEstoque").ToString) * 1 <> vEstoqueQuantidade Then

                    vLinhaStr = "Dif. em Mov-G encontrado em : " & vTBProduto.Rows(vLinhaP)("CodigoProduto").ToString
                    vLinhaStr &= " : (err) " & vTBMovEstoque.Rows(vLinhaE)("Calc_SaldoEstoque").ToString
                    vLinhaStr &= " ---> (corr) " & vEstoqueQuantidade
                    vLinhaStr += "   : " & vTBMovEstoque.Rows(vLinhaE)("DataMovimento") & " : " & vTBMovEstoque.Rows(vLinhaE)("ID")
                    cFile.GravaTXT(vPathLog, vLinhaStr, False, False)
                    vIDMov = vcADOCom.Comando_SQL("Update produtos_movestoquef set Calc_SaldoEstoque = '" & Format$(vEstoqueQuantidade, "0.000").Replace(",", ".") & "' Where Id = '" & vTBMovEstoque.Rows(vLinhaE)("ID") & "'", False)

                End If

            Next

            ' A NULL or non-numeric store column is skipped rather than compared.
            vEstoqueQuantidadeMe = vTBProduto.Rows(vLinhaP)("EstQuantidade_" & varCodigoLoja).ToString
            If IsNumeric(vEstoqueQuantidadeMe) = True Then
                If CDbl(vEstoqueQuantidadeMe) * 1 <> vEstoqueQuantidade * 1 Then
                    vLinhaStr = "Dif. SALDO FINAL ME encontrado em : " & vTBProduto.Rows(vLinhaP)("CodigoProduto").ToString
                    vLinhaStr &= " : " & vTBProduto.Rows(vLinhaP)("EstQuantidade_" & varCodigoLoja).ToString
                    vLinhaStr &= " ---> " & vEstoqueQuantidade
                    vLinhaStr &= "   : " & vTBProduto.Rows(vLinhaP)("Descricao").ToString
                    cFile.GravaTXT(vPathLog, vLinhaStr, False, False)

                    vIDMov = vcADOCom.Comando_SQL("Update produtos set " & SqlColuna("EstQuantidade_" & varCodigoLoja) & " = '" & Format$(vEstoqueQuantidade, "0.000").Replace(",", ".") & "' Where CodigoProduto = '" & SqlTexto(vTBProduto.Rows(vLinhaP)("CodigoProduto")) & "'", False)
                    ' Logs whatever positive value Comando_SQL returned for the Produtos update.
                    If vIDMov > 0 Then
                        vLinhaStr = "Corrigido por Mov-e : " & vIDMov
                        cFile.GravaTXT(vPathLog, vLinhaStr, False, False)
                    End If

                End If
            End If

        Next

    End Sub

    ''' <summary>
    ''' Report only; nothing is updated. For each product it walks the store's "C" movements from a
    ''' cutoff date, newest first, and looks for a movement with codigohistorico containing "Venda"
    ''' on the same day. The first match is logged with date, code and description, and scanning
    ''' that product stops.
    ''' </summary>
    Shared Sub TmpWelvarix(ByRef vcADOCom As cBancoDados, varCodigoLoja As String)

        Dim vLinhaStr As String
        vLinhaStr = Date.Now & " ------> Analisando MovEstoque "
        Dim vPathLog As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PNLog.txt"
        cFile.GravaTXT(vPathLog, vLinhaStr, False, False)

        'PRODUTOS
        Dim vSQL As String
        vSQL = "Select * from produtos Order by CodigoProduto Desc"
        Dim vTBProduto As DataTable = vcADOCom.FillTable(vSQL)

        For vLinhaP = 0 To vTBProduto.Rows.Count - 1

            vSQL = "Select * from produtos_movestoquef Where TipoES = 'C' and DataMovimento >= '2020-12-31' and CodigoLoja = '" & SqlTexto(varCodigoLoja) &
                   "' and CodigoProduto = '" & SqlTexto(vTBProduto.Rows(vLinhaP)("CodigoProduto")) & "' Order by DataMovimento Desc, Id Desc "
            Dim vTBMovEstoque As DataTable = vcADOCom.FillTable(vSQL)

            For vLinhaE = 0 To vTBMovEstoque.Rows.Count - 1

                vSQL = "Select * from produtos_movestoquef Where DataMovimento = '" & cFormat.DataMySQL(vTBMovEstoque.Rows(vLinhaE)("DataMovimento")) & "' and CodigoLoja = '" & SqlTexto(varCodigoLoja) &
                       "' and CodigoProduto = '" & SqlTexto(vTBProduto.Rows(vLinhaP)("CodigoProduto")) & "' "

                vSQL &= " and codigohistorico like '%Venda%'"

                Dim vDRowX As DataRow = vcADOCom.FindRow(vSQL)
                ' A vIDNew of False after FindRow is taken as a matching row found.
                If vcADOCom.vIDNew = False Then
                    vLinhaStr = vTBMovEstoque.Rows(vLinhaE)("DataMovimento") & " ; " & vTBProduto.Rows(vLinhaP)("CodigoProduto") & " ; " & vTBProduto.Rows(vLinhaP)("Descricao")
                    cFile.GravaTXT(vPathLog, vLinhaStr, False, False)
                    Exit For
                End If

            Next

        Next

    End Sub

    Shared Function ImportaEstoqueExcel(varArquivoExcel As String, varCodigoLoja As String, varDataInventario As Date, ByRef vcADOCom As cBancoDados) As Boolean

    End Function

    ''' <summary>
    ''' Writes a carried fiscal cost, with two decimals, to Calc_CNFiscal on each of the store's
    ''' movements per product. The first non-zero CustoFiscal seeds it and each "NFCompras" row
    ''' replaces it. Example: CustoFiscal 0, NFCompras 8.5, another row, NFCompras 9 gives 0.00,
    ''' 8.50, 8.50, 9.00.
    ''' </summary>
    Shared Sub CorrigeCustoMovEstoque(ByRef vcADOCom As cBancoDados, varCodigoLoja As String)

        Dim vSQL As String
        vSQL = "Select * from produtos Order by CodigoProduto Desc"
        Dim vTBProduto As DataTable = vcADOCom.FillTable(vSQL)

        For vLinhaP = 0 To vTBProduto.Rows.Count - 1

            vSQL = "Select * from produtos_movestoquef Where CodigoLoja = '" & SqlTexto(varCodigoLoja) & "' and CodigoProduto = '" & SqlTexto(vTBProduto.Rows(vLinhaP)("CodigoProduto")) & "' Order by DataMovimento, Id"
            Dim vTBProdutosMoveEstoque As DataTable = vcADOCom.FillTable(vSQL)
            Dim vCustoFiscal = 0.0

            ' A product whose only movement is "Cadastro" is logged but still processed below.
            If vTBProdutosMoveEstoque.Rows.Count = 1 AndAlso vTBProdutosMoveEstoque.Rows(0)("CodigoHistorico").ToString = "Cadastro" Then
                Dim vLinhaStr As String = Date.Now & " * Somente Cadastro : " & vTBProduto.Rows(vLinhaP)("CodigoProduto")
                Dim vPathLog As String = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PNLog.txt"
                cFile.GravaTXT(vPathLog, vLinhaStr, False, False)
            End If

            For vLinhaM = 0 To vTBProdutosMoveEstoque.Rows.Count - 1

                If vCustoFiscal = 0 Then vCustoFiscal = CDbl(vTBProdutosMoveEstoque.Rows(vLinhaM)("CustoFiscal").ToString) * 1
                If vTBProdutosMoveEstoque.Rows(vLinhaM)("CodigoHistorico").ToString = "NFCompras" Then vCustoFiscal = CDbl(vTBProdutosMoveEstoque.Rows(vLinhaM)("CustoFiscal").ToString)

                Dim vCNF As String = Format$(vCustoFiscal, "0.00").Replace(",", ".")

                vcADOCom.Comando_SQL("Update produtos_movestoquef set Calc_CNFiscal = '" & vCNF & "' where id = '" & vTBProdutosMoveEstoque.Rows(vLinhaM)("ID").ToString & "'", False)

            Next

        Next

    End Sub

    Shared Sub Recalcula_Custos()

    End Sub

    ''' <summary>
    ''' NULLs are zeroed first because in MySQL NULL plus a number is NULL. Without this, one
    ''' missing store column would blank estoquetotal. Only the two store columns named are summed.
    ''' </summary>
    Shared Sub Calcula_EstoqueTotal(ByRef vcADOCom As cBancoDados)

        vcADOCom.Comando_SQL("UPDATE produtos SET EstQuantidade_000001 = '0' where EstQuantidade_000001 is null", False)
        vcADOCom.Comando_SQL("UPDATE produtos SET EstQuantidade_000002 = '0' where EstQuantidade_000002 is null", False)
        vcADOCom.Comando_SQL("UPDATE produtos SET estoquetotal = EstQuantidade_000001 + EstQuantidade_000002", False)

    End Sub

    ''' <summary>
    ''' Resets every product to zero before applying the totals, so products with no matching order
    ''' lines end at 0 instead of keeping an old figure.
    ''' </summary>
    Shared Sub Calcula_EstoqueComprometido(ByRef vcADOCom As cBancoDados)

        vcADOCom.Comando_SQL("UPDATE produtos SET EstoqueComprometido = '0'", False)

        ' Item lines are matched to their header when Id_Referencia equals "OPC-" followed by the
        ' header Id. They are then filtered by store, Situacao and CodigoTipoOp, and quantities
        ' are summed per product.
        Dim vSQL As String = "SELECT opinternai.CodigoProduto, SUM(opinternai.Quantidade) AS QtdTotal FROM opinternai
                                    LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) 
                                    Where opinternai.Id <> '' And opinternac.CodigoLoja = '000001' 
                                    And opinternac.Situacao = '1' And opinternac.CodigoTipoOp = 'PRE' 
                                    GROUP BY codigoproduto"
        Dim vTBOPI = vcADOCom.FillTable(vSQL)

        Dim vDRow As DataRow
        For vLinha = 0 To vTBOPI.Rows.Count - 1

            vDRow = vTBOPI.Rows(vLinha)

            ' Each summed total is written to its product's EstoqueComprometido. Products absent
            ' from the result keep the zero set above.
            vcADOCom.Comando_SQL("UPDATE produtos SET EstoqueComprometido = '" & cFormat.MoedaMySQL(CStr(vDRow("QtdTotal")), "") & "' Where CodigoProduto = '" & SqlTexto(vDRow("CodigoProduto")) & "'", False)

        Next

    End Sub

End Class
