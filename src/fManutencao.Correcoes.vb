' Maintenance routines on a form that run one-off data corrections and imports through the shared
' vlADOCom, vgADOComLoc and vgADOComLoc2 helpers: deduplicating and renumbering customers, linking
' receivables/payables to customer codes, importing products, customers, suppliers and open
' payables from underscore-prefixed staging tables or spreadsheets, and running ad-hoc SQL typed
' into txtMySql. Most handlers follow one pattern: disable the clicked button, read a DataTable
' with FillTable, loop its rows while updating lblStatus and calling Application.DoEvents, and
' write each row with Comando_SQL or a FindRow/UpdateRow pair. Some handlers depend on each
' other's state: PN_BtnFA7 leaves its supplier code offset in txtCodigoCliente for btnCtaPagar,
' and PN_BtnFA2 uses txtMySql as a running product code counter. Text placed in SQL literals goes
' through SqlTexto.
Imports SolviVo.cFormat
Imports SolviVo.cFile
Imports SolviVo.cFuncoes
Imports SolviVo.mVariaveisG
Partial Public Class fManutencao
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Removes duplicate customers by CPF in repeated passes, deleting one row per duplicated CPF
    ''' each pass. A CPF held by 3 rows loses one row in pass 1 (count 3), one in pass 2 (count 2),
    ''' and pass 3 sees count 1 and stops.
    ''' </summary>
    Private Sub PN_BtnFA3_Click(sender As Object, e As EventArgs) Handles PN_BtnFA3.Click

        ' The button is disabled because Application.DoEvents inside the loop processes pending
        ' clicks, which could otherwise start the handler again mid-run.
        sender.enabled = False

        ' 'Erro' is the CPF PN_BtnFA7 stores when Confere_CPF_CNPJ rejects a value; removing these
        ' and the nulls first keeps them from being grouped and deleted as duplicates of each
        ' other.
        vlADOCom.Comando_SQL("Delete from clientes where CPF = 'Erro' or CPF is null", False)

        Dim varSQL As String
        ' Each grouped row carries one member's id through clientes.*, and that id is the one
        ' deleted for the group.
        varSQL = "SELECT COUNT(id) as QtdCPF, clientes.* FROM clientes GROUP BY cpf ORDER BY COUNT(id) desc"

RepetirPassada:
        Dim varAchouDuplicado As Boolean = False
        Dim tbl = vlADOCom.FillTable(varSQL)
        For i = 0 To tbl.Rows.Count - 1
            lblStatus.Text = "Eliminando..." & tbl.Rows.Count - i
            Application.DoEvents()
            ' The * 1 forces a numeric comparison under late binding; rows are sorted by count
            ' descending, so the first count of 1 means no later group is duplicated.
            If tbl.Rows(i).Item("QtdCPF") * 1 > 1 Then
                varAchouDuplicado = True
            Else
                Exit For
            End If
            vlADOCom.Comando_SQL("Delete from clientes where id = '" & SqlTexto(tbl.Rows(i).Item("Id")) & "'", False)
        Next
        ' Another pass is needed because each pass removes only one row per CPF group.
        If varAchouDuplicado Then GoTo RepetirPassada

        lblStatus.Text = "OK, pronto."

    End Sub

    ''' <summary>
    ''' Renumbers all customers to 1..N in their current id order, sets Codigo to the six-digit form
    ''' of the new id, then resets AUTO_INCREMENT. With ids 5, 9 and 12 the rows become 1, 2 and 3
    ''' and AUTO_INCREMENT becomes 4. For distinct positive integer ids processed in ascending
    ''' order, the k-th id is at least k, so each target id is free when it is written.
    ''' </summary>
    Private Sub PN_BtnFA4_Click(sender As Object, e As EventArgs) Handles PN_BtnFA4.Click
        sender.enabled = False

        Dim varSQL As String
        varSQL = "Select * from clientes order by id"
        Dim tbl = vlADOCom.FillTable(varSQL)
        ' Holds the next id to assign; after the loop it is the row count plus 1.
        Dim varId As Integer = 1
        For i = 0 To tbl.Rows.Count - 1
            lblStatus.Text = "Atualizando..." & tbl.Rows.Count - i
            Application.DoEvents()
            vlADOCom.Comando_SQL("Update clientes Set id = '" & varId & "', Codigo = '" & Digito6(varId) & "' where id = '" & tbl.Rows(i).Item("Id") & "'", False)
            varId += 1
        Next

        lblStatus.Text = "Finalizando max id"
        Application.DoEvents()
        varSQL = "ALTER TABLE clientes AUTO_INCREMENT = " & varId
        vlADOCom.Comando_SQL(varSQL, False)
        lblStatus.Text = "OK, pronto."
    End Sub

    ''' <summary>
    ''' For each distinct CPFCNPJ in contas_rp, writes the matching customer's Codigo into
    ''' CodigoParticipante on every contas_rp row with that CPFCNPJ.
    ''' </summary>
    Private Sub PN_BtnFA5_Click(sender As Object, e As EventArgs) Handles PN_BtnFA5.Click
        sender.enabled = False

        Dim varSQL As String
        varSQL = "Select * from contas_rp Group by CPFCNPJ"

        Dim tbl = vlADOCom.FillTable(varSQL)

        For i = 0 To tbl.Rows.Count - 1
            Dim varCPFCNPJ As String = tbl.Rows(i).Item("CPFCNPJ")
            lblStatus.Text = "Atualizando..." & varCPFCNPJ
            Application.DoEvents()

            Dim rowCliente As DataRow
            rowCliente = vgADOComLoc.FindRow("clientes", "CPF = '" & SqlTexto(varCPFCNPJ) & "'")
            ' A match needs both a row back from FindRow and vgADOComLoc.vIDNew being false;
            ' otherwise the rows are marked 'ERRO', logged, and the status is held for 5000 ms.
            If Not vgADOComLoc.vIDNew And Not IsNothing(rowCliente) Then
                vgADOComLoc.Comando_SQL("Update contas_rp set CodigoParticipante = '" & SqlTexto(rowCliente.Item("Codigo")) & "' Where CPFCNPJ = '" & SqlTexto(varCPFCNPJ) & "' ", False)
            Else
                vgADOComLoc.Comando_SQL("Update contas_rp set CodigoParticipante = 'ERRO' Where CPFCNPJ = '" & SqlTexto(varCPFCNPJ) & "' ", False)
                AddLogArqTXT(" **ERRO** CPF Contas RP : " & varCPFCNPJ, "")
                lblStatus.Text = " **ERRO** CPF Contas RP : " & varCPFCNPJ
                Application.DoEvents()
                TempoMilisec(5000, False)
            End If

        Next

        lblStatus.Text = "OK, pronto."

    End Sub
    ''' <summary>
    ''' Imports active products from _produtos, skipping rows with an empty Descricao. A
    ''' CodigoBarras without "||" yields one product with its pipes removed. A value such as
    ''' "|A||B||C|" yields one product per code, A, B and C, each with a new CodigoProduto from the
    ''' txtMySql counter and the source CodigoProduto in UReferencia.
    ''' </summary>
    Private Sub PN_BtnFA2_Click(sender As Object, e As EventArgs) Handles PN_BtnFA2.Click

        sender.enabled = False
        lblStatus.Text = "Importando... "
        Application.DoEvents()

        Dim varSQL As String
        varSQL = "Select * from _produtos where ativo = '1' order by id"
        Dim tbl = vlADOCom.FillTable(varSQL)
        Dim varRowImp As DataRow
        For i = 0 To tbl.Rows.Count - 1
            varRowImp = tbl.Rows(i)
            lblStatus.Text = "Importando... " & tbl.Rows.Count - i & " - " & varRowImp("ID")
            Application.DoEvents()

            If varRowImp("Descricao").ToString = "" Then
                Continue For
            End If

            If Not varRowImp("CodigoBarras").ToString.contains("||") Then
                ProdutoIncluir(varRowImp, (varRowImp("CodigoProduto").ToString), varRowImp("CodigoBarras").ToString.replace("|", ""), "")
            Else
                Dim varCodigoProduto As String
                Dim varCodigoBarras As String
                varCodigoProduto = varRowImp("CodigoProduto").ToString
                varCodigoBarras = varRowImp("CodigoBarras").ToString
                Dim varCodigoUReferencia As String
                Dim varIntegerReferencia As Integer = 1
RepetirAte2:
                ' Each segment is expected to start with a pipe: Mid from position 2 for InStr - 2
                ' characters takes the text between the leading "|" and the next "||".
                ProdutoIncluir(varRowImp, Digito6(txtMySql.Text), Mid(varCodigoBarras, 2, (InStr(varCodigoBarras, "||") - 2)), varRowImp("CodigoProduto").ToString)
                ' Cutting at the second pipe of "||" leaves the remainder starting with "|", e.g.
                ' "|A||B|" becomes "|B|".
                varCodigoBarras = Mid(varCodigoBarras, InStr(varCodigoBarras, "||") + 1, 9999)
                varIntegerReferencia += 1
                ' txtMySql must hold a number before the click; CDbl throws otherwise. The counter
                ' advances once for each product inserted.
                txtMySql.Text = CDbl(txtMySql.Text) * 1 + 1
                If Not varCodigoBarras.Contains("||") Then
                    ProdutoIncluir(varRowImp, Digito6(txtMySql.Text), varCodigoBarras.replace("|", ""), varRowImp("CodigoProduto").ToString)
                    txtMySql.Text = CDbl(txtMySql.Text) * 1 + 1
                    GoTo FimRepetiAte2
                End If
                GoTo RepetirAte2
FimRepetiAte2:
            End If

        Next i

        lblStatus.Text = "OK, pronto."


    End Sub

    ''' <summary>
    ''' Doubles backslashes and single quotes so the value can sit inside a single-quoted MySQL
    ''' literal; O'Brien becomes O''Brien. Nothing and DBNull become an empty string through
    ''' Convert.ToString.
    ''' </summary>
    Private Shared Function SqlTexto(ByVal varTexto As Object) As String
        Return Convert.ToString(varTexto).Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Fills the row FindRow returns for "Id = '+'", the criterion every insert here uses with
    ''' UpdateRow. Each vgADOComLoc.vDataSet column whose name also exists in the source row is
    ''' copied; missing columns throw and the empty Catch skips them.
    ''' </summary>
    Private Sub ProdutoIncluir(ByRef varRowImp As DataRow,
                               varCodigoProduto As String,
                               varCodigoBarras As String,
                               varCodigoUReferencia As String)

        Dim varRow As DataRow
        varRow = vgADOComLoc.FindRow("Produtos", "Id = '+'")
        For i = 0 To vgADOComLoc.vDataSet.Columns.Count - 1
            Dim varCampo = vgADOComLoc.vDataSet.Columns(i).ColumnName
            Try
                varRow(varCampo) = varRowImp(varCampo)
            Catch ex As Exception

            End Try
        Next
        ' The source and target use different names for the group and minimum stock fields, so
        ' these are mapped by hand when the source has them.
        Try
            varRow("Grupo_Z") = varRowImp("GrupoF")
        Catch ex As Exception
        End Try

        ' Set after the column copy so the caller's codes override any values copied under the
        ' same names.
        varRow("CodigoProduto") = varCodigoProduto
        varRow("CodigoBarras") = varCodigoBarras
        varRow("UReferencia") = varCodigoUReferencia

        Try
            varRow("EstoqueMinimo") = varRowImp("EstMinimo_000001")
        Catch ex As Exception
        End Try

        If Not vgADOComLoc.UpdateRow(Nothing) Then
            AddLogArqTXT(" **ERRO** Importando... " & vgADOComLoc.vMessage, "")
        End If


    End Sub

    ''' <summary>
    ''' Strips "|UReferencia|" from each product's space-free CodigoBarras. With CodigoBarras
    ''' "|7891|REF1|" and UReferencia "REF1" the stored value becomes "|7891", and the spaces
    ''' removed for the comparison are also gone from what is saved. varContador counts only the
    ''' rows changed.
    ''' </summary>
    Private Sub Elimina_Referencia_doCB()

        lblStatus.Text = "Importando... "
        Application.DoEvents()

        Dim varSQL As String
        varSQL = "Select * from produtos order by id"
        Dim tbl = vlADOCom.FillTable(varSQL)
        Dim varRowImp As DataRow
        Dim varContador As Integer = 0
        For i = 0 To tbl.Rows.Count - 1
            varRowImp = tbl.Rows(i)
            lblStatus.Text = "Corrigindo... " & tbl.Rows.Count - i & " - " & varContador
            Application.DoEvents()

            If varRowImp("CodigoBarras").ToString.Replace(" ", "").Contains("|" & varRowImp("UReferencia") & "|") Then
                varContador += 1
                Dim varCodigoBarras As String = varRowImp("CodigoBarras").ToString.Replace(" ", "").Replace("|" & varRowImp("UReferencia") & "|", "")
                vlADOCom.Comando_SQL("Update Produtos set CodigoBarras = '" & SqlTexto(varCodigoBarras) & "' Where Id = '" & SqlTexto(varRowImp("Id")) & "'", 0)
            End If


        Next i

        lblStatus.Text = "OK, pronto."

    End Sub

    ''' <summary>
    ''' Splits each pipe-separated CodigoBarras into tokens: the last token passing Confere_EAN13
    ''' becomes CodigoBarras and the last failing one is appended to UReferencia. For "|E|R|" with E
    ''' valid, CodigoBarras becomes "E" and "|R|" is appended. Values without a pipe are skipped. If
    ''' no token passes, CodigoBarras becomes empty; if every token passes, a single "|" is
    ''' appended.
    ''' </summary>
    Private Sub Elimina_Referencia_doCB2()

        lblStatus.Text = "Importando... "
        Application.DoEvents()

        Dim varSQL As String
        varSQL = "Select * from produtos order by id"
        Dim tbl = vlADOCom.FillTable(varSQL)
        Dim varRowImp As DataRow
        Dim varContador As Integer = 0

        Dim varCB1 As String = ""
        Dim varCB2 As String = ""
        Dim varCBFinal As String = ""
        Dim varUReferencia As String = ""

        For i = 0 To tbl.Rows.Count - 1
            varRowImp = tbl.Rows(i)
            lblStatus.Text = "Corrigindo... " & tbl.Rows.Count - i & " - " & varContador
            Application.DoEvents()

            varCB1 = varRowImp("CodigoBarras").ToString
            If InStr(varCB1, "|") = 0 Then
                Continue For
            End If
            varUReferencia = ""
            varCBFinal = ""

            While InStr(varCB1, "|")
                If cFormat.Left(varCB1, 1) = "|" Then varCB1 = Mid(varCB1, 2, 500)
                If InStr(varCB1, "|") = 0 Then
                    ' Adding a trailing pipe lets the final token be cut out by the same Left/Mid
                    ' step when it has no pipe after it.
                    varCB1 = varCB1 & "|"
                End If
                varCB2 = cFormat.Left(varCB1, InStr(varCB1, "|") - 1)
                varCB1 = Mid(varCB1, InStr(varCB1, "|") + 1, 500)

                If Confere_EAN13(varCB2) Then
                    varCBFinal = varCB2
                Else
                    ' Assignment rather than concatenation, so only the last non-EAN token is
                    ' kept.
                    varUReferencia = varCB2 & "|"
                End If
            End While

            If varCB1 <> "" Then varCB2 = varCB1

            varUReferencia = "|" & varUReferencia
            vlADOCom.Comando_SQL("Update Produtos set CodigoBarras = '" & SqlTexto(varCBFinal) & "', UReferencia = concat(UReferencia,'" & SqlTexto(varUReferencia) & "') Where Id = '" & SqlTexto(varRowImp("Id")) & "'", 0)

        Next i

        lblStatus.Text = "OK, pronto."

    End Sub

    Private Sub PN_BtnFA6_Click(sender As Object, e As EventArgs) Handles PN_BtnFA6.Click

        ' Pads every product id to six characters: id 42 gives '0000042' and then '000042'. An id
        ' longer than six digits keeps only its last six.
        vlADOCom.Comando_SQL("Update produtos Set CodigoProduto = right(concat('00000',id),6) ", 0)

        lblStatus.Text = "OK, Código x ID - pronto. " & Now


    End Sub

    ''' <summary>
    ''' Copies _Clientes and then _Fornecedores into Clientes. Invalid CPFs become 'Erro'. Supplier
    ''' codes are shifted past the last customer code so both kinds of participant can share the
    ''' table.
    ''' </summary>
    Private Sub PN_BtnFA7_Click(sender As Object, e As EventArgs) Handles PN_BtnFA7.Click

        ' Normalises the spelling of the municipality name in the staging table before it is read.
        vgADOComLoc.Comando_SQL("Update _clientes set Municipio = 'Bagé' where Municipio = 'BAGÉ'", 0)

        sender.enabled = False
        lblStatus.Text = "Importando... "
        Application.DoEvents()

        Dim varSQL As String
        varSQL = "Select * from _Clientes where nome is not null and codigo is not null order by Codigo"

        Dim tbl = vlADOCom.FillTable(varSQL)
        Dim varRowImp As DataRow
        Dim varUltimoCodigo As String = ""
        For i = 0 To tbl.Rows.Count - 1
            varRowImp = tbl.Rows(i)
            ' Rows are ordered by Codigo, so after the loop this holds the last code in that
            ' order.
            varUltimoCodigo = varRowImp("Codigo")
            lblStatus.Text = "Importando... " & varRowImp("ID")
            Application.DoEvents()

            Dim varCPF As String = ""
            If Confere_CPF_CNPJ(varRowImp("CPF").ToString) Then
                varCPF = Format_CPFCNPJ(varRowImp("CPF").ToString, False)
            Else
                varCPF = "Erro"
            End If

            Dim varRow As DataRow
            varRow = vgADOComLoc.FindRow("Clientes", "Id = '+'")
            For c = 0 To vgADOComLoc.vDataSet.Columns.Count - 1
                Dim varCampo = vgADOComLoc.vDataSet.Columns(c).ColumnName
                Try
                    varRow(varCampo) = varRowImp(varCampo)
                Catch ex As Exception

                End Try
                ' These overrides run inside the column loop, so they apply only when Clientes has
                ' that column.
                If varCampo = "CPF" Then
                    varRow(varCampo) = varCPF
                End If
                If varCampo = "CodigoMunicipio" Then
                    Dim varCodigo As String = ""
                    varCodigo = "4301602"
                    varRow(varCampo) = varCodigo
                End If
            Next
            If Not vgADOComLoc.UpdateRow(Nothing) Then
                AddLogArqTXT(" **ERRO** Importando... " & vgADOComLoc.vMessage, "")
            End If

        Next

        ' The offset is the last customer code plus 100: a last code of 250 gives 350, and
        ' supplier code 7 becomes Digito6(357). It is kept in txtCodigoCliente for btnCtaPagar.
        varUltimoCodigo = varUltimoCodigo * 1 + 100
        txtCodigoCliente.Text = varUltimoCodigo

        varSQL = "Select * from _Fornecedores order by Codigo"
        tbl = vlADOCom.FillTable(varSQL)
        For i = 0 To tbl.Rows.Count - 1
            varRowImp = tbl.Rows(i)
            lblStatus.Text = "Importando... " & varRowImp("ID")
            Application.DoEvents()

            Dim varCPF As String = ""
            If Confere_CPF_CNPJ(varRowImp("CPF").ToString) Then
                varCPF = Format_CPFCNPJ(varRowImp("CPF").ToString, False)
            Else
                varCPF = "Erro"
            End If

            Dim varRow As DataRow
            varRow = vgADOComLoc.FindRow("Clientes", "Id = '+'")
            For c = 0 To vgADOComLoc.vDataSet.Columns.Count - 1
                Dim varCampo = vgADOComLoc.vDataSet.Columns(c).ColumnName
                Try
                    varRow(varCampo) = varRowImp(varCampo)
                Catch ex As Exception

                End Try
                If varCampo = "Codigo" Then
                    varRow(varCampo) = Digito6(varUltimoCodigo * 1 + (varRowImp("Codigo").ToString))
                End If
                If varCampo = "CPF" Then
                    varRow(varCampo) = varCPF
                End If
                If varCampo = "CodigoMunicipio" Then
                    Dim varCodigo As String = ""
                    ' "Bagé" gets the fixed code directly; any other name is looked up in
                    ' nfe_municipios, and the code stays empty if nothing is found.
                    If varRowImp("Municipio") = "Bagé" Then
                        varCodigo = "4301602"
                    Else
                        Dim varRowNFeMunicipio As DataRow
                        varRowNFeMunicipio = vgADOComLoc2.FindRow("nfe_municipios", "nome = '" & SqlTexto(varRowImp("Municipio")) & "'")
                        If Not vgADOComLoc2.vIDNew And Not IsNothing(varRowNFeMunicipio) Then
                            varCodigo = DesCripto(Mid(varRowNFeMunicipio("Codigo"), 5, 10))
                        End If

                    End If
                    varRow(varCampo) = varCodigo
                End If
            Next
            If Not vgADOComLoc.UpdateRow(Nothing) Then
                AddLogArqTXT(" **ERRO** Importando... " & vgADOComLoc.vMessage, "")
            End If

        Next
        ' Makes each id equal to its Codigo, so ids follow the offset scheme.
        vgADOComLoc.Comando_SQL("Update clientes set Id = Codigo", False)


        lblStatus.Text = "OK, pronto."

    End Sub

    ''' <summary>
    ''' Runs only with chkTecnico checked and txtSenha matching LblSenha.
    ''' </summary>
    Private Sub btnCtaPagar_Click(sender As Object, e As EventArgs) Handles btnCtaPagar.Click
        If Not chkTecnico.Checked Then
            Exit Sub
        End If
        If txtSenha.Text <> LblSenha.Text Then
            Exit Sub
        End If

        sender.enabled = False

        Dim varSQL As String
        ' Imports unpaid payables, newest first, into contas_rp.
        varSQL = "Select * from _ctapagar Where Pago = 'N' Order by Id desc"

        Dim tbl = vlADOCom.FillTable(varSQL)

        For i = 0 To tbl.Rows.Count - 1
            lblStatus.Text = "Importanto contas pagar ... " & tbl.Rows.Count - i
            Application.DoEvents()

            Dim rowNew As DataRow = vlADOCom.FindRow("contas_rp", "ID = 'Novo';")

            ' The "IMP-" prefix plus the source id records which _ctapagar row each entry came
            ' from.
            rowNew("Id_Referencia") = "IMP-" & tbl.Rows(i).Item("Id").ToString
            rowNew("Empresa") = "000001"
            rowNew("TipoOC") = "C"
            rowNew("TipoRP") = "P"
            ' Adds the same offset PN_BtnFA7 gave suppliers: CodigoCedente 7 with txtCodigoCliente
            ' 350 gives Digito6(357), the imported supplier's Codigo. txtCodigoCliente must hold a
            ' number.
            rowNew("CodigoParticipante") = Digito6(tbl.Rows(i).Item("CodigoCedente").ToString * 1 + txtCodigoCliente.Text * 1)
            rowNew("DataFaturamento") = cFormat.Data(tbl.Rows(i).Item("DataFatura").ToString)
            rowNew("NumeroDocumento") = tbl.Rows(i).Item("DocumentoOrigem").ToString
            rowNew("Vencimento") = tbl.Rows(i).Item("Vencimento")
            If Somente_Numero(tbl.Rows(i).Item("Vencimento").ToString, "") <> tbl.Rows(i).Item("VencimentoIND") Then
            End If
            rowNew("Situacao") = "00"
            rowNew("ValorParcela") = CDbl(tbl.Rows(i).Item("Valor").ToString)
            rowNew("CPlanoContas") = tbl.Rows(i).Item("CodigoHistorico")
            rowNew("CCentroCusto") = tbl.Rows(i).Item("CentroCusto")
            rowNew("Observacao") = tbl.Rows(i).Item("Observacao")

            If Not vlADOCom.UpdateRow(Nothing) Then
                AddLogArqTXT(" **ERRO** Importando contas pagar... " & vlADOCom.vMessage, "")
            End If


        Next

        lblStatus.Text = "OK, contas pagar em aberto importadas."

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click
        ' Loads a sample statement into txtMySql for PN_BtnFA8 to run.
        txtMySql.Text = "Update produtos set IdIcms = '1' where Grupo_Z = '001'"
    End Sub
    Private Sub PN_BtnFA8_Click(sender As Object, e As EventArgs) Handles PN_BtnFA8.Click
        ' Executes txtMySql exactly as typed, with no escaping or confirmation.
        vlADOCom.Comando_SQL(txtMySql.Text, False)
        lblStatus.Text = "OK, comando executado. " & Now
    End Sub

    Private Sub btnImpExecl1_Click(sender As Object, e As EventArgs) Handles btnImpExecl1.Click, PN_BtnFA20.Click
        ' PN_BtnFA20, under its own "Estoque.xlsx" label, reads C:\Color\Estoque.xlsx in the same layout.
        ' Forward slashes: Mono's File.Exists takes a relative path with backslashes as one file name.
        Dim varExcel As New cExcel(If(sender Is PN_BtnFA20, "C:\Color\Estoque.xlsx", "C:\Color\estoque2.xlsx").Replace("\", "/"))
        ' Row 1 is skipped as a header; columns 1, 2, 3 and 8 hold name, product code, barcode and
        ' initial cost.
        Dim varRow As Integer = 2
        Do
            Dim varNome As String = varExcel.CellGetValue(varRow, 1)
            Dim varCodigoProduto As String = varExcel.CellGetValue(varRow, 2)
            Dim varCodigoBarras As String = varExcel.CellGetValue(varRow, 3)
            Dim varCustoInicial As String = varExcel.CellGetValue(varRow, 8)
            ' The first row without a product code ends the import; otherwise the loop stops after
            ' row 99999.
            If IsNothing(varCodigoProduto) Then Exit Do
            ' Only rows whose barcode passes Confere_EAN13 fill a new Produtos row; UpdateRow is
            ' still called for every row.
            If Confere_EAN13(varCodigoBarras) Then
                With vgADOComLoc.FindRow("Produtos", "Id = '+'")
                    .Item("CodigoProduto") = varCodigoProduto
                    .Item("CodigoBarras") = varCodigoBarras
                    .Item("Descricao") = varNome
                    .Item("CustoInicial") = varCustoInicial
                End With
            End If
            lblStatus.Text = "Importando..." & varNome
            If Not vgADOComLoc.UpdateRow(Nothing) Then
                AddLogArqTXT(" **ERRO** Importando... " & vgADOComLoc.vMessage, "")
            End If

            varRow += 1
        Loop Until varRow > 99999

        varExcel.Close()
        lblStatus.Text = "Pronto"

    End Sub
    ''' <summary>
    ''' Converts every CSV in C:\Excel with CSV2XLSX, then passes each .xlsx to XLS2Sql.
    ''' </summary>
    Private Sub cmdExcel_Click(sender As Object, e As EventArgs) Handles cmdExcel.Click

        Dim varDir As String = "C:\Excel"
        Dim varDir_Info As New IO.DirectoryInfo(varDir)
        Dim varfiles As IO.FileInfo() = varDir_Info.GetFiles("*.csv")
        Dim file As IO.FileInfo
        varDir_Info = New IO.DirectoryInfo(varDir)

        For Each file In varfiles
            lblStatus.Text = "Convertendo.. " & file.Name
            Application.DoEvents()
            cExcel.CSV2XLSX(file.FullName)
        Next

        ' The .xlsx listing is taken after the conversions, so it includes every .xlsx present by
        ' then.
        varfiles = varDir_Info.GetFiles("*.xlsx")
        For Each file In varfiles
            lblStatus.Text = "Convertendo.. " & file.Name
            Application.DoEvents()
            cExcel.XLS2Sql(file.FullName)
        Next

        lblStatus.Text = "OK"
        MsgBox("OK")

    End Sub

    Private Sub lblSite_Click(sender As Object, e As EventArgs) Handles lblSite.Click
        ' Process.Start hands the label text to the shell, which opens it with the associated
        ' program.
        Process.Start(lblSite.Text)
    End Sub


    Private Sub btnVerificaTabelas_Click(sender As Object, e As EventArgs) Handles btnVerificaTabelas.Click

    End Sub

    ''' <summary>
    ''' Reassigns each customer's id to the numeric value of its Codigo, after padding the codes to
    ''' six digits.
    ''' </summary>
    Private Sub PN_BtnFA9_Click(sender As Object, e As EventArgs) Handles PN_BtnFA9.Click

        vlADOCom.Comando_SQL("UPDATE clientes SET codigo = RIGHT(CONCAT('000000',codigo),6)", False)
        ' Shifting ids by 999999 moves them out of the range of six-digit codes, so an id being
        ' set to a code's value does not collide with an existing id. For example, id 5 becomes
        ' 1000004 and then 42 for code '000042'.
        vlADOCom.Comando_SQL("UPDATE clientes SET id = id + 999999", False)


        Dim varSQL As String
        varSQL = "Select * from Clientes order by Codigo Desc"
        Dim tbl = vlADOCom.FillTable(varSQL)
        Dim varCodigo As String = ""
        For i = 0 To tbl.Rows.Count - 1
            lblStatus.Text = "Convertendo.. " & i
            Application.DoEvents()
            Dim varOK As Integer = vlADOCom.Comando_SQL("Update clientes set ID = " & tbl.Rows(i)("Codigo").ToString * 1 & " Where Id = " & tbl.Rows(i)("Id"), False)

        Next
        ' Unlike PN_BtnFA4, this handler leaves AUTO_INCREMENT unchanged, so the message reminds
        ' the user to set it by hand.
        MsgBox("Corrigir próximo auto ID no banco", MsgBoxStyle.Information, "Aviso")
        lblStatus.Text = "Pronto"
    End Sub
End Class
