' Fills the purchase-entry grid and supplier fields of this form from database lookups through
' vlADOCom, and turns Brazilian tax codes into text. A code typed into a grdProdutos row goes to
' Procura_Produto, which reads the product joined with its ICMS rule and group, writes the row's
' cells and then calls Calcula_Total to recompute. Supplier lookup runs from the CPF/CNPJ box
' through Procura_ClienteCNPJ to Procura_Fornecedor, which fills txtCodigoFornec, lblFornecedor
' and txtCPF. Procura_Prod_Forn reads txtCodigoFornec, so a supplier must be loaded before
' supplier product codes can be resolved. Every query is built by string concatenation, and text
' values pass through Texto_SQL first.
Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one product into grid row varRowProd. A code with no match leaves the row with its
    ''' descriptive cells blanked and the typed code in place, and Calcula_Total is not called.
    ''' </summary>
    Public Sub Procura_Produto(ByVal varCodigo As String, ByVal varRowProd As Integer)
        ' Rows.Count - 1 is the index of the last row, so filling that row first appends another
        ' one, keeping a row free below the one being edited.
        If varRowProd = grdProdutos.Rows.Count - 1 Then
            grdProdutos.Rows.Add()
        End If

        ' Old values are cleared before the search so a failed lookup cannot leave the previous
        ' product's description, unit, price or margin showing.
        grdProdutos.Rows(varRowProd).Cells("colbDescricao").Value = ""
        grdProdutos.Rows(varRowProd).Cells("colbUnidade").Value = ""
        grdProdutos.Rows(varRowProd).Cells("colbVenda").Value = ""
        grdProdutos.Rows(varRowProd).Cells("colbMargem").Value = ""

        LblConcluidoB.Text = "Editando"
        LblConcluidoT.Text = "Editando"

        ' Empty or non-numeric input clears the code cell and stops before any query, so only
        ' numeric text reaches the SQL below.
        If varCodigo = "" Or IsNumeric(varCodigo) = False Then
            grdProdutos.Rows(varRowProd).Cells("colbCodigoProduto").Value = ""
            Exit Sub
        End If

        varCodigo = cFormat.Digito6(varCodigo)
        Dim varWhere As String = ""
        ' After cFormat.Digito6, a value of six characters or fewer must equal CodigoProduto
        ' exactly, while a longer one is matched as a substring of CodigoBarras. With a substring
        ' match, several products can match, and only the first returned row is used.
        If Not varCodigo.Length > 6 Then
            varCodigo = cFormat.Digito6(varCodigo)
            varWhere = "Where CodigoProduto = '" & varCodigo & "'"
        Else
            varWhere = "Where CodigoBarras like '%" & varCodigo & "%'"
        End If

        Dim varJoin As String = ""
        varJoin &= "Left Join tributacaoicms On tributacaoicms.id = produtos.idicms "
        varJoin &= "Left Join produtos_grupos On produtos_grupos.codigo = produtos.grupo "

        Dim varSQL As String = ""
        varSQL &= "Select produtos.*, produtos_grupos.gmargem, tributacaoicms.cstICMS "
        varSQL &= "from produtos "
        varSQL &= varJoin & varWhere

        Dim vTable As DataTable = vlADOCom.FillTable(varSQL)
        If vTable.Rows.Count > 0 Then
            grdProdutos.Rows(varRowProd).Cells("colbCodigoProduto").Value = vTable.Rows(0)("CodigoProduto").ToString

            ' The description cell was blanked above, so this test normally passes; the quantity
            ' defaults to "1" only when the user has not already typed one.
            If grdProdutos.Rows(varRowProd).Cells("colbDescricao").FormattedValue.ToString = "" Then
                If grdProdutos.Rows(varRowProd).Cells("colbQuantidade").FormattedValue.ToString = "" Then grdProdutos.Rows(varRowProd).Cells("colbQuantidade").Value = "1"
            End If
            ' Stored barcodes may contain "|" characters, which are removed before display.
            If vTable.Rows(0)("CodigoBarras").ToString <> "" Then
                grdProdutos.Rows(varRowProd).Cells("colbCodigoBarras").Value = vTable.Rows(0)("CodigoBarras").ToString.Replace("|", "")
            End If

            grdProdutos.Rows(varRowProd).Cells("colbDescricao").Value = vTable.Rows(0)("Descricao").ToString
            grdProdutos.Rows(varRowProd).Cells("colbUnidade").Value = vTable.Rows(0)("Unidade").ToString
            grdProdutos.Rows(varRowProd).Cells("colbNCMProd").Value = vTable.Rows(0)("NCM_SH").ToString
            grdProdutos.Rows(varRowProd).Cells("colbEstoque").Value = vTable.Rows(0)("EstoqueTotal").ToString

            ' Cost falls back in order: average cost if present and above zero (the * 1 forces a
            ' numeric comparison), else last cost if not null, else "0". Example: average 0 and
            ' last 12.5 gives "12.5".
            If Not IsDBNull(vTable.Rows(0)("MCusto_NotaFiscalGeral")) AndAlso vTable.Rows(0)("MCusto_NotaFiscalGeral") * 1 > 0 Then
                grdProdutos.Rows(varRowProd).Cells("colbCustoMedio").Value = vTable.Rows(0)("MCusto_NotaFiscalGeral").ToString
            Else
                If Not IsDBNull(vTable.Rows(0)("UCusto_NotaFiscalGeral")) Then
                    grdProdutos.Rows(varRowProd).Cells("colbCustoMedio").Value = vTable.Rows(0)("UCusto_NotaFiscalGeral").ToString
                Else
                    grdProdutos.Rows(varRowProd).Cells("colbCustoMedio").Value = "0"
                End If
            End If

            grdProdutos.Rows(varRowProd).Cells("colbDescricao").Style.ForeColor = System.Drawing.Color.Black
            grdProdutos.Rows(varRowProd).Cells("colbDescricao").Style.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular)

            If IsNumeric(vTable.Rows(0)("PrecoVenda").ToString) Then grdProdutos.Rows(varRowProd).Cells("colbVenda").Value = cFormat.Moeda(vTable.Rows(0)("PrecoVenda").ToString, "", -1)
            ' The product's own margin is shown with one decimal, e.g. 12.5 stays "12.5" and 30
            ' becomes "30.0".
            If vTable.Rows(0)("Margem").ToString <> "" Then grdProdutos.Rows(varRowProd).Cells("colbMargem").Value = Format(CDbl(vTable.Rows(0)("Margem").ToString) * 1, "0.0")

            ' With the varMargemGrupo flag set, the group margin from produtos_grupos replaces the
            ' product margin, and a missing or non-numeric group margin shows "0".
            If varMargemGrupo = True Then
                If IsNumeric(vTable.Rows(0)("GMargem").ToString) Then
                    grdProdutos.Rows(varRowProd).Cells("colbMargem").Value = Format(CDbl(vTable.Rows(0)("GMargem").ToString) * 1, "0.0")
                Else
                    grdProdutos.Rows(varRowProd).Cells("colbMargem").Value = "0"
                End If
            End If

            grdProdutos.Rows(varRowProd).Cells("colbCSTCadProd").Value = vTable.Rows(0)("cstICMS").ToString

            ' Totals are recomputed only after a successful load, since price, cost and quantity
            ' may all have changed.
            Calcula_Total(True)
        End If
    End Sub

    ''' <summary>
    ''' Maps a supplier's own product code to the internal CodigoProduto, scoped to the supplier in
    ''' txtCodigoFornec. When no row matches, the unassigned String is returned, i.e. Nothing rather
    ''' than "".
    ''' </summary>
    Private Function Procura_Prod_Forn(ByVal varCodigoProdutoFornecedor As String) As String
        ' Apostrophes are turned into an acute accent before escaping, so the stored supplier
        ' codes are expected to use the same substitution.
        varCodigoProdutoFornecedor = varCodigoProdutoFornecedor.Replace("'", "´")
        Dim varCodigoProduto As String

        Dim varJoin As String = ""
        varJoin &= ""

        Dim varWhere As String = ""
        varWhere &= "Where CodigoFornecedor = '" & Texto_SQL(txtCodigoFornec.Text) & "' and CodigoProdutoFornecedor = '" & Texto_SQL(varCodigoProdutoFornecedor) & "' "

        Dim varSQL As String = ""
        varSQL = "Select * from produtos_fornecedores "
        varSQL &= varJoin & varWhere

        Dim varTB As DataTable = vlADOCom.FillTable(varSQL)
        If varTB.Rows.Count > 0 Then
            varCodigoProduto = varTB.Rows(0)("CodigoProduto")
        End If

        Return varCodigoProduto
    End Function

    ''' <summary>
    ''' Resolves a barcode to a CodigoProduto in at most two searches: first with the value as
    ''' given, then once more with a zero-padded form. It returns "" when both miss or when the
    ''' input has no digits.
    ''' </summary>
    Function Procura_CodigoBarras(varCodigoBarras) As String
        Dim varProduto As String
        ' vTent is declared above the label so the GoTo does not reset it; it marks that the
        ' padded retry has already run.
        Dim vTent As Boolean = False

Proc_Primeira_Tentativa:
        varProduto = False

        ' Input with no numeric content after cFormat.Somente_Numero returns "" at once, on either
        ' pass.
        If IsNumeric(cFormat.Somente_Numero(varCodigoBarras, "")) = False Then
            varProduto = ""
            Return varProduto
        End If

        Dim varJoin As String = ""
        varJoin &= ""

        Dim varWhere As String = ""
        ' A substring match is used, so a partial barcode can find a product, and the first row
        ' returned wins.
        varWhere += "Where CodigoBarras like '%" & Texto_SQL(varCodigoBarras) & "%' "

        Dim varSQL As String = ""
        varSQL = "Select CodigoProduto from produtos "
        varSQL &= varJoin & varWhere

        Dim varTB As DataTable = vlADOCom.FillTable(varSQL)
        If varTB.Rows.Count > 0 Then
            varProduto = varTB.Rows(0)("CodigoProduto").ToString
            Return varProduto
        End If

        If vTent = True Then
            varProduto = ""
            Return varProduto
        Else
            vTent = True
        End If
        ' For the retry, the code is prefixed with twelve zeros and passed to cFormat.Rigth with
        ' length 13 before searching again.
        varCodigoBarras = cFormat.Rigth("000000000000" & varCodigoBarras, 13)
        GoTo Proc_Primeira_Tentativa

        Return varProduto
    End Function

    ''' <summary>
    ''' Looks up a client by the formatted CPF/CNPJ in txtCPF. A match loads that record as the
    ''' supplier through Procura_Fornecedor; no match flags the entry as new via LblNovo.
    ''' </summary>
    Private Sub Procura_ClienteCNPJ()
        If txtCPF.Text = "" Then Exit Sub

        Dim varCPF As String = cFormat.Format_CPFCNPJ(txtCPF.Text, False)
        Dim vRow As DataRow = vlADOCom.FindRow("Select Codigo from Clientes where CPF = '" & Texto_SQL(varCPF) & "'")

        ' vIDNew set to False after FindRow is treated as "row found"; only then is vRow read.
        If vlADOCom.vIDNew = False Then
            txtCodigoFornec.Text = vRow("Codigo").ToString
            ' An empty argument makes Procura_Fornecedor search by the code just written to
            ' txtCodigoFornec.
            Procura_Fornecedor("")
        Else
            LblNovo.Text = "Novo"
        End If
    End Sub

    ''' <summary>
    ''' Loads supplier data into the form and returns True on a match, False otherwise. The return
    ''' type is undeclared, so callers receive these Booleans as Object.
    ''' </summary>
    Private Function Procura_Fornecedor(Optional ByVal varCNPJ As String = "")
        Dim varWhere As String
        ' The argument only picks the branch: when non-empty, the CPF compared comes from txtCPF,
        ' not from varCNPJ.
        If varCNPJ = "" Then
            varWhere = "Where clientes.Codigo = '" & Texto_SQL(txtCodigoFornec.Text) & "'"
        Else
            varWhere = "Where clientes.CPF = '" & cFormat.Format_CPFCNPJ(txtCPF.Text, False) & "'"
        End If

        Dim varSQL As String = ""
        varSQL &= "Select Clientes.*, nfe_municipios.codigo as CodigoMunicipio from Clientes "

        Dim varJoin As String = ""
        ' Municipalities are matched by joining state abbreviation and city name on both sides,
        ' e.g. "SP" plus the city name, so spelling must agree exactly.
        varJoin &= "Left join nfe_municipios on concat(nfe_municipios.siglauf, nfe_municipios.nome) = concat(clientes.uf, clientes.municipio) "

        varSQL &= varJoin & varWhere
        Dim vTable As DataTable = vlADOCom.FillTable(varSQL)

        If vTable.Rows.Count > 0 Then
            txtCodigoFornec.Text = vTable.Rows(0)("Codigo").ToString
            lblFornecedor.Text = vTable.Rows(0)("Nome").ToString
            txtCPF.Text = vTable.Rows(0)("CPF").ToString
            LblNovo.Text = ""
            Return True
        Else
            lblFornecedor.Text = ""
            Return False
        End If
    End Function

    Public Sub Procura_DescPIS()
        ' Works on the grid's current row, so a row must be selected before calling; the CST typed
        ' in colbCST_PIS is the key.
        Dim varCodigoPIS As String = grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbCST_PIS").FormattedValue.ToString
        ' Cleared first so an unknown code leaves no stale description.
        grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbPISCofins").Value = ""

        Dim varWhere As String = ""
        varWhere &= "Where Codigo = '" & Texto_SQL(varCodigoPIS) & "' "

        Dim varSQL As String = ""
        varSQL &= "Select * from tributacaopiscofins "

        Dim varJoin As String = ""
        varJoin &= ""

        varSQL &= varJoin & varWhere
        Dim varTable As DataTable = vlADOCom.FillTable(varSQL)

        If varTable.Rows.Count > 0 Then
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbPISCofins").Value = varTable.Rows(0)("Descricao").ToString
        End If
    End Sub

    ''' <summary>
    ''' Returns the description of the first row in operacoes where the CFOP appears in any of the
    ''' eight CFOP columns. Which column matched is not reported.
    ''' </summary>
    Public Function Procura_DescCFOP(varCFOP As String) As String
        varCFOP = Texto_SQL(varCFOP)
        Dim varWhere As String = ""
        varWhere &= " CodigoCFOP = '" & varCFOP & "'"
        varWhere &= " Or CodigoCFOPST = '" & varCFOP & "'"
        varWhere &= " Or CodigoCFOPPP = '" & varCFOP & "'"
        varWhere &= " Or CodigoCFOPSTPP = '" & varCFOP & "'"
        varWhere &= " Or CodigoICFOP = '" & varCFOP & "'"
        varWhere &= " Or CodigoICFOPST = '" & varCFOP & "'"
        varWhere &= " Or CodigoICFOPPP = '" & varCFOP & "'"
        varWhere &= " Or CodigoICFOPSTPP = '" & varCFOP & "' "

        Dim vRow As DataRow = vlADOCom.FindRow("operacoes", varWhere)
        Return vRow("Descricao").ToString
    End Function

    ''' <summary>
    ''' Reduces an ICMS code to a two-digit CST. Three characters are read as origin plus CST, and
    ''' four as origin plus a Simples Nacional CSOSN, which the table maps. Other lengths fall
    ''' straight to the table and return "" if absent.
    ''' </summary>
    Private Function Converte_ICMS_CST(ByVal vICMS As String) As String
        ' Example: "010" becomes "10" and is returned as "60"; "000" returns "00". A bare
        ' three-digit CSOSN such as "500" is also cut here to "00", not mapped.
        If vICMS.Length = 3 Then
            vICMS = cFormat.Rigth(vICMS, 2)
            If vICMS = "10" Then vICMS = "60"
            Return vICMS
        End If

        ' Example: "0102" becomes "102" and maps to "40"; "0900" maps to "90".
        If vICMS.Length = 4 Then
            vICMS = cFormat.Rigth(vICMS, 3)
        End If

        If vICMS = "101" Then
            Return "00"
        ElseIf vICMS = "102" Then
            Return "40"
        ElseIf vICMS = "103" Then
            Return "40"
        ElseIf vICMS = "201" Then
            Return "60"
        ElseIf vICMS = "202" Then
            Return "60"
        ElseIf vICMS = "203" Then
            Return "60"
        ElseIf vICMS = "300" Then
            Return "40"
        ElseIf vICMS = "400" Then
            Return "40"
        ElseIf vICMS = "500" Then
            Return "60"
        ElseIf vICMS = "900" Then
            Return "90"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Gives the text for an ICMS CST (two digits) or a Simples Nacional CSOSN (three digits); any
    ''' other value returns "Erro", so callers must pass codes without the origin digit.
    ''' </summary>
    Private Function Procura_CSTICMS(varCST As String) As String
        If varCST = "00" Then
            Return "Tributada integralmente"
        ElseIf varCST = "10" Then
            Return "Tributada e com cobrança do ICMS por substituição tributária"
        ElseIf varCST = "20" Then
            Return "Com redução de base de cálculo"
        ElseIf varCST = "30" Then
            Return "Isenta ou não tributada e com cobrança do ICMS por substituição tributária"
        ElseIf varCST = "40" Then
            Return "Isenta"
        ElseIf varCST = "41" Then
            Return "Não tributada"
        ElseIf varCST = "50" Then
            Return "Suspensão"
        ElseIf varCST = "51" Then
            Return "Diferimento"
        ElseIf varCST = "60" Then
            Return "ICMS cobrado anteriormente por substituição tributária"
        ElseIf varCST = "70" Then
            Return "Com redução de base de cálculo e cobrança do ICMS por substituição tributária"
        ElseIf varCST = "90" Then
            Return "Outras"
        ElseIf varCST = "101" Then
            Return "Tributada pelo Simples Nacional com permissão de crédito"
        ElseIf varCST = "102" Then
            Return "Tributada pelo Simples Nacional sem permissão de crédito"
        ElseIf varCST = "103" Then
            Return "Isenção do ICMS no Simples Nacional para faixa de receita bruta"
        ElseIf varCST = "201" Then
            Return "Tributada pelo Simples Nacional com permissão de crédito e com cobrança do ICMS por substituição tributária"
        ElseIf varCST = "202" Then
            Return "Tributada pelo Simples Nacional sem permissão de crédito e com cobrança do ICMS por substituição tributária"
        ElseIf varCST = "203" Then
            Return "Isenção do ICMS no Simples Nacional para faixa de receita bruta e com cobrança do ICMS por substituição tributária"
        ElseIf varCST = "300" Then
            Return "Imune"
        ElseIf varCST = "400" Then
            Return "Não tributada pelo Simples Nacional"
        ElseIf varCST = "500" Then
            Return "ICMS cobrado anteriormente por substituição tributária (substituído) ou por antecipação"
        ElseIf varCST = "900" Then
            Return "Outros"
        Else
            Return "Erro"
        End If
    End Function

    ''' <summary>
    ''' Gives the text for a PIS/COFINS CST; codes must be two digits with the leading zero, e.g.
    ''' "1" returns "Erro" while "01" is recognised.
    ''' </summary>
    Private Function Procura_CSTPISCofins(varCST As String) As String

        If varCST = "01" Then
            Return "Operação Tributável com Alíquota Básica"
        ElseIf varCST = "02" Then
            Return "Operação Tributável com Alíquota Diferenciada"
        ElseIf varCST = "03" Then
            Return "Operação Tributável com Alíquota por Unidade de Medida de Produto"
        ElseIf varCST = "04" Then
            Return "Operação Tributável Monofásica - Revenda a Alíquota Zero"
        ElseIf varCST = "05" Then
            Return "Operação Tributável por Substituição Tributária"
        ElseIf varCST = "06" Then
            Return "Operação Tributável a Alíquota Zero"
        ElseIf varCST = "07" Then
            Return "Operação Isenta da Contribuição"
        ElseIf varCST = "08" Then
            Return "Operação sem Incidência da Contribuição"
        ElseIf varCST = "09" Then
            Return "Operação com Suspensão da Contribuição"
        ElseIf varCST = "49" Then
            Return "Outras Operações de Saída"
        ElseIf varCST = "50" Then
            Return "Operação com Direito a Crédito - Vinculada Exclusivamente a Receita Tributada no Mercado Interno"
        ElseIf varCST = "51" Then
            Return "Operação com Direito a Crédito - Vinculada Exclusivamente a Receita Não-Tributada no Mercado Interno"
        ElseIf varCST = "52" Then
            Return "Operação com Direito a Crédito - Vinculada Exclusivamente a Receita de Exportação"
        ElseIf varCST = "53" Then
            Return "Operação com Direito a Crédito - Vinculada a Receitas Tributadas e Não-Tributadas no Mercado Interno"
        ElseIf varCST = "54" Then
            Return "Operação com Direito a Crédito - Vinculada a Receitas Tributadas no Mercado Interno e de Exportação"
        ElseIf varCST = "55" Then
            Return "Operação com Direito a Crédito - Vinculada a Receitas Não Tributadas no Mercado Interno e de Exportação"
        ElseIf varCST = "56" Then
            Return "Operação com Direito a Crédito - Vinculada a Receitas Tributadas e Não-Tributadas no Mercado Interno e de Exportação"
        ElseIf varCST = "60" Then
            Return "Crédito Presumido - Operação de Aquisição Vinculada Exclusivamente a Receita Tributada no Mercado Interno"
        ElseIf varCST = "61" Then
            Return "Crédito Presumido - Operação de Aquisição Vinculada Exclusivamente a Receita Não-Tributada no Mercado Interno"
        ElseIf varCST = "62" Then
            Return "Crédito Presumido - Operação de Aquisição Vinculada Exclusivamente a Receita de Exportação"
        ElseIf varCST = "63" Then
            Return "Crédito Presumido - Operação de Aquisição Vinculada a Receitas Tributadas e Não-Tributadas no Mercado Interno"
        ElseIf varCST = "64" Then
            Return "Crédito Presumido - Operação de Aquisição Vinculada a Receitas Tributadas no Mercado Interno e de Exportação"
        ElseIf varCST = "65" Then
            Return "Crédito Presumido - Operação de Aquisição Vinculada a Receitas Não-Tributadas no Mercado Interno e de Exportação"
        ElseIf varCST = "66" Then
            Return "Crédito Presumido - Operação de Aquisição Vinculada a Receitas Tributadas e Não-Tributadas no Mercado Interno e de Exportação"
        ElseIf varCST = "67" Then
            Return "Crédito Presumido - Outras Operações"
        ElseIf varCST = "70" Then
            Return "Operação de Aquisição sem Direito a Crédito"
        ElseIf varCST = "71" Then
            Return "Operação de Aquisição com Isenção"
        ElseIf varCST = "72" Then
            Return "Operação de Aquisição com Suspensão"
        ElseIf varCST = "73" Then
            Return "Operação de Aquisição a Alíquota Zero"
        ElseIf varCST = "74" Then
            Return "Operação de Aquisição sem Incidência da Contribuição"
        ElseIf varCST = "75" Then
            Return "Operação de Aquisição por Substituição Tributária"
        ElseIf varCST = "98" Then
            Return "Outras Operações de Entrada"
        ElseIf varCST = "99" Then
            Return "Outras Operações"
        Else
            Return "Erro"
        End If
    End Function

    ''' <summary>
    ''' Escapes a value for a quoted SQL literal: Nothing becomes "", backslashes are doubled, then
    ''' apostrophes are doubled, e.g. copo d'agua becomes copo d''agua.
    ''' </summary>
    Private Function Texto_SQL(ByVal varTexto As String) As String
        If varTexto Is Nothing Then Return ""
        Return varTexto.Replace("\", "\\").Replace("'", "''")
    End Function

End Class
