' Bulk-loads records from a staging database table, CSV and tab-separated text files and Excel
' sheets into the application's tables, and also repairs manufacturer codes and missing client
' registration dates in place. Each handler runs on the UI thread and calls Application.DoEvents
' after updating lblStatus so the form repaints during long loops. Writes through vgADOComLoc
' follow the same per-record order: FindRow returns a row, its fields are assigned, then UpdateRow
' saves it. Reads and direct SQL statements go through vlADOCom or a local cBancoDados built over
' vgADOComLoc.
Imports System.IO
Partial Public Class fManutencao
    Inherits System.Windows.Forms.Form

    Private Sub PN_BtnFA10_Click(sender As Object, e As EventArgs) Handles PN_BtnFA10.Click
        ' sender is late-bound Object, and the button is never re-enabled here, so the import can
        ' run only once per form instance.
        sender.enabled = False
        lblStatus.Text = "Importando... "
        Application.DoEvents()

        ' The cBancoDados instance wraps vgADOComLoc; its FillTable loads the whole staging table
        ' _produtos into memory before the loop starts.
        Dim ADO As New cBancoDados(vgADOComLoc)
        Dim SQL As String
        Dim dtExec As DataTable
        Dim drExec, drFind As DataRow

        SQL = "Select * from _produtos"
        dtExec = ADO.FillTable(SQL)

        For n = 0 To dtExec.Rows.Count - 1
            drExec = dtExec.Rows(n)
            ' The status counts down the remaining rows: with 120 rows, the first pass shows 120
            ' and the last shows 1, followed by the row's first column.
            lblStatus.Text = "Importando... " & dtExec.Rows.Count - n & " - " & drExec(0)
            Application.DoEvents()

            ' Each source row gets the row returned by FindRow on Produtos, which is filled below
            ' and saved by UpdateRow.
            drFind = vgADOComLoc.FindRow("Produtos", "Id = '+'")
            ' Columns are taken from ADO.vDataSet and copied by name. Any column that is missing
            ' on either side or rejects the value throws and is skipped silently, so only
            ' matching, compatible fields are transferred.
            For I = 0 To ADO.vDataSet.Columns.Count - 1
                Dim strField = ADO.vDataSet.Columns(I).ColumnName
                Try
                    drFind(strField) = drExec(strField)
                Catch ex As Exception
                End Try
            Next
            ' The staging data uses a decimal point. The point is replaced with a comma, and
            ' multiplying by 1 forces a late-bound conversion under the current culture, e.g.
            ' "12.50" becomes "12,50" and then 12.5. These three assignments are outside any Try,
            ' so one unconvertible value stops the whole loop.
            drFind("PrecoVenda") = drExec("PrecoVenda").ToString.Replace(".", ",") * 1
            drFind("UCusto_NotaFiscalGeral") = drExec("UCusto_NotaFiscalGeral").ToString.Replace(".", ",") * 1
            drFind("EstQuantidade_000001") = (drExec("EstQuantidade_000001").ToString) * 1
            ' Each differently named column is mapped in its own Try, so a source without that
            ' column still saves the row.
            Try
                drFind("Grupo_Z") = drExec("GrupoF")
            Catch ex As Exception
            End Try
            Try
                drFind("EstoqueMinimo") = drExec("EstMinimo_000001")
            Catch ex As Exception
            End Try

            ' A failed save is logged, and the loop moves on to the next row.
            If vgADOComLoc.UpdateRow() = False Then
                cFile.AddLogArqTXT(" **ERRO** Importando... " & vgADOComLoc.vMessage)
            End If
        Next

        lblStatus.Text = "OK, pronto."
    End Sub
    Private Sub PN_BtnFA11_Click(sender As Object, e As EventArgs) Handles PN_BtnFA11.Click
        Dim SQL As String
        Dim DT As DataTable
        ' Rows are processed from the highest Id down, and each manufacturer's Codigo is rebuilt
        ' from its numeric Id through Digito3.
        SQL = "Select * from fabricantes order by Id Desc"
        DT = vlADOCom.FillTable(SQL)
        Dim out As String = ""
        Dim Cod, CodA As String
        For n = 0 To DT.Rows.Count - 1
            Cod = Digito3(DT.Rows(n).Item("Id").ToString * 1)
            CodA = DT.Rows(n).Item("Codigo").ToString
            lblStatus.Text = "Convertendo.. " & n
            Application.DoEvents()
            Dim Res As Integer = vlADOCom.Comando_SQL("Update fabricantes set Codigo = '" & Cod & "' Where Id = " & DT.Rows(n).Item("Id"))
            ' The new group value gets an "F-" prefix, so products already converted no longer
            ' equal a plain old code and cannot be matched again by a later manufacturer whose old
            ' Codigo matches a newly written one. The old code's single quotes are doubled to keep
            ' the SQL literal valid.
            vlADOCom.Comando_SQL("Update produtos set GrupoM = 'F-" & Cod & "' Where GrupoM = '" & CodA.Replace("'", "''") & "'")

        Next
        ' Runs only after every manufacturer is processed and strips "F-" anywhere in GrupoM,
        ' leaving only the new codes.
        vlADOCom.Comando_SQL("Update produtos set GrupoM = replace(GrupoM,'F-','')")
        lblStatus.Text = "Pronto"
    End Sub
    Private Sub PN_BtnFA12_Click(sender As Object, e As EventArgs) Handles PN_BtnFA12.Click
        sender.enabled = False
        Dim SQL As String
        Dim DT, TRet As DataTable
        SQL = "Select * from clientes order by Id Desc"
        DT = vlADOCom.FillTable(SQL)

        ' DataC is declared outside the loop and never reset. For a client with an empty
        ' DataCadastro, it still holds the date set on an earlier row, or Date.MinValue before any
        ' row has set it.
        Dim DataC, DataM As Date
        For n = 0 To DT.Rows.Count - 1
            ' DataM starts 999 days ahead as a sentinel, so any real record date found below
            ' replaces it. If nothing is found, it stays later than Date.Now.
            DataM = Date.Now.AddDays(999)
            Dim Cod As String = DT.Rows(n).Item("Codigo").ToString.Replace("'", "''")
            ' Only clients with an empty DataCadastro enter the recovery branch. The others just
            ' load their date into DataC.
            If DT.Rows(n).Item("DataCadastro").ToString <> "" Then
                DataC = DT.Rows(n).Item("DataCadastro").ToString
            Else
                lblStatus.Text = "Corrigindo.. " & DataC & " - " & Cod
                Application.DoEvents()
                ' Each query takes the client's earliest row in one table (ascending order, limit
                ' 1). DataM keeps the minimum of those dates, e.g. 10/03/2020 from opinternac,
                ' then 05/01/2019 from Contas_RP, leaves 05/01/2019.
                SQL = "Select * from opinternac Where CodigoCliente = '" & Cod & "' order by DataOperacao limit 1"
                TRet = vlADOCom.FillTable(SQL)
                If TRet.Rows.Count > 0 Then
                    ' No comparison is needed here because DataM still holds the sentinel.
                    DataM = TRet.Rows(0).Item("DataOperacao").ToString
                End If
                SQL = "Select * from Contas_RP Where CodigoParticipante = '" & Cod & "' order by DataFaturamento limit 1"
                TRet = vlADOCom.FillTable(SQL)
                If TRet.Rows.Count > 0 Then
                    ' The text value is compared with a Date through late-bound conversion, so it
                    ' must parse as a date under the current culture.
                    If TRet.Rows(0).Item("DataFaturamento").ToString < DataM Then
                        DataM = TRet.Rows(0).Item("DataFaturamento").ToString
                    End If
                End If

                SQL = "Select * from dfec Where ParticipanteId = '" & Cod & "' order by DataOperacao limit 1"
                TRet = vlADOCom.FillTable(SQL)
                If TRet.Rows.Count > 0 Then
                    If TRet.Rows(0).Item("DataOperacao").ToString < DataM Then
                        DataM = TRet.Rows(0).Item("DataOperacao").ToString
                    End If
                End If

                SQL = "Select * from caixa_demonstrativo Where CodigoParticipante = '" & Cod & "' order by Data limit 1"
                TRet = vlADOCom.FillTable(SQL)
                If TRet.Rows.Count > 0 Then
                    If TRet.Rows(0).Item("Data").ToString < DataM Then
                        DataM = TRet.Rows(0).Item("Data").ToString
                    End If
                End If

                SQL = "Select * from FiscalC Where CodigoParticipante = '" & Cod & "' order by DataEntrada limit 1"
                TRet = vlADOCom.FillTable(SQL)
                If TRet.Rows.Count > 0 Then
                    If TRet.Rows(0).Item("DataEntrada").ToString < DataM Then
                        DataM = TRet.Rows(0).Item("DataEntrada").ToString
                    End If
                End If

                SQL = "Select * from FiscalC Where CodigoParticipante = '" & Cod & "' order by DataEntrada limit 1"
                TRet = vlADOCom.FillTable(SQL)
                If TRet.Rows.Count > 0 Then
                    If TRet.Rows(0).Item("DataEntrada").ToString < DataM Then
                        DataM = TRet.Rows(0).Item("DataEntrada").ToString
                    End If
                End If
                ' Once DataC holds a date, the result is never later than it.
                If DataC <> Date.MinValue AndAlso DataM > DataC Then DataM = DataC
                ' A DataM earlier than now means some record date was found or DataC capped it.
                ' The earlier of KeyDate and DataM is then written, e.g. a KeyDate in 2018 wins
                ' over a DataM in 2019.
                If DataM < Date.Now Then
                    If DT.Rows(n).Item("KeyDate").ToString < DataM Then
                        vlADOCom.Comando_SQL("Update Clientes set DataCadastro = '" & DataHoraMySQL(DT.Rows(n).Item("KeyDate").ToString) & "' Where Codigo = '" & Cod & "'")
                        DataC = DT.Rows(n).Item("KeyDate").ToString
                    Else
                        vlADOCom.Comando_SQL("Update Clientes set DataCadastro = '" & DataHoraMySQL(DataM) & "' Where Codigo = '" & Cod & "'")
                        DataC = DataM
                    End If
                Else

                    ' No record date was found, so KeyDate is used when DataC is unset or later
                    ' than KeyDate. Otherwise the carried DataC is written.
                    If DataC = Date.MinValue OrElse DT.Rows(n).Item("KeyDate").ToString < DataC Then
                        vlADOCom.Comando_SQL("Update Clientes set DataCadastro = '" & DataHoraMySQL(DT.Rows(n).Item("KeyDate").ToString) & "' Where Codigo = '" & Cod & "'")
                        DataC = DT.Rows(n).Item("KeyDate").ToString
                    Else
                        vlADOCom.Comando_SQL("Update Clientes set DataCadastro = '" & DataHoraMySQL(DataC) & "' Where Codigo = '" & Cod & "'")
                    End If
                End If
            End If
        Next

        lblStatus.Text = "Pronto"
    End Sub

    Private Sub PN_BtnFA13_Click(sender As Object, e As EventArgs) Handles PN_BtnFA13.Click

        ' Every *.csv file in the fixed folder is read whole into memory, one file after another.
        Dim DirInfo As String = "C:\Excel"
        Dim Dir As DirectoryInfo = New DirectoryInfo(DirInfo)
        Dim arquivos() = Dir.GetFiles("*.csv")
        Dir = New DirectoryInfo(DirInfo)

        For Each arquivo As FileInfo In arquivos
            lblStatus.Text = "Convertendo.. " & arquivo.Name
            Application.DoEvents()

            Dim Linhas = File.ReadAllLines(arquivo.FullName)
            For Each linha As String In Linhas
                ' Fields are split by turning each quote-comma-quote sequence into "|", so commas
                ' inside quoted values survive. The first field keeps its leading quote and the
                ' last keeps its trailing quote.
                Dim l2 As String = linha.Replace("""" & "," & """", "|")
                Dim Campos() As String
                Campos = l2.Split("|")
                ' The header line is recognised by the column name in field 12 and skipped.
                If Campos(12) = "CodigoCliente" Then Continue For

                Dim Cp As cContasRP.Conta = New cContasRP.Conta
                ' Each record is tagged with its source file name, so imported accounts can be
                ' traced back to their file.
                Cp.Id_Referencia = "ImpCSV-" & arquivo.Name
                Cp.CodigoParticipante = Digito6(Campos(10))
                Cp.TipoRP = "R"
                Cp.NumeroDocumento = ""
                ' Field 17 holds comma-separated sub-values: the second is the installment count
                ' and the third is the installment number. For example, "A,3,2,…" gives
                ' TotalParcelas 3 and Parcela 2.
                Dim aa = Mid(Campos(17), InStr(Campos(17), ",") + 1, 999)
                aa = Mid(aa, 1, InStr(aa, ",") - 1)
                Cp.TotalParcelas = aa
                aa = Mid(Campos(17), InStr(Campos(17), ",") + 1, 999)
                aa = Mid(aa, InStr(aa, ",") + 1, 999)
                aa = Mid(aa, 1, InStr(aa, ",") - 1)
                Cp.Parcela = aa
                Cp.CPlanoContas = ""
                Cp.CCentroCusto = ""
                Cp.Observacao = ""
                Cp.DataFatura = Campos(13)
                ' The due date is taken as the last 10 characters of field 17.
                Cp.Vencimento = Rigth(Campos(17), 10)
                ' The amount runs from character 11 of field 18 up to two characters before its
                ' next double quote, with the decimal point turned into a comma.
                Dim aa1 = Mid(Campos(18), 11, 999)
                aa1 = Mid(aa1, 1, InStr(aa1, """") - 2).Replace(".", ",")
                Cp.ValorParcela = aa1
                ' Any "S" in field 18 marks the installment as settled (Situacao "90"). Field 19
                ' is read as YYYYMMDD and rearranged into DD/MM/YYYY for the payment date.
                If Campos(18).Contains("S") Then
                    Cp.Situacao = "90"
                    Cp.DataPagamento = Mid(Campos(19), 7, 2) & "/" & Mid(Campos(19), 5, 2) & "/" & Mid(Campos(19), 1, 4)
                Else
                    Cp.Situacao = "00"
                End If

                cContasRP.Grava_Conta(Cp, vlADOCom)
            Next
        Next
    End Sub
    Private Sub PN_BtnFA14_Click(sender As Object, e As EventArgs) Handles PN_BtnFA14.Click

        Dim DirInfo As String = "C:\Excel"
        Dim Dir As DirectoryInfo = New DirectoryInfo(DirInfo)
        Dim arquivos() = Dir.GetFiles("*.csv")
        Dir = New DirectoryInfo(DirInfo)

        Dim DR As DataRow
        For Each arquivo As FileInfo In arquivos

            Dim Linhas = File.ReadAllLines(arquivo.FullName)
            For Each linha As String In Linhas
                Dim l2 As String = linha.Replace("""" & "," & """", "|")
                Dim Campos() As String
                Campos = l2.Split("|")
                ' Lines with fewer than 5 fields, the header (field 9 = "Codigo") and rows without
                ' a name are skipped. The mapping below reads up to index 30, so every other line
                ' must have at least 31 fields.
                If Campos.Count < 5 Then Continue For
                If Campos(9) = "Codigo" Then Continue For
                If Campos(16) = "" Then Continue For
                lblStatus.Text = "Convertendo.. " & Campos(16)
                Application.DoEvents()

                ' The row from FindRow on Clients receives the mapped fields. Each record is
                ' marked active, and the code is normalised through Digito6.
                DR = vgADOComLoc.FindRow("Clientes", "Id = '+'")
                DR.Item("Ativo") = "1"
                DR.Item("Codigo") = Digito6(Campos(9))
                DR.Item("Nome") = Campos(16)
                DR.Item("Endereco") = Campos(22)
                DR.Item("Bairro") = Campos(23)
                DR.Item("Municipio") = Campos(24)
                DR.Item("UF") = Campos(25)
                DR.Item("CEP") = Campos(26)
                DR.Item("CPF") = Campos(27)
                DR.Item("Telefone") = Campos(30)
                lblStatus.Text = "Importando..." & Campos(16)
                If vgADOComLoc.UpdateRow() = False Then
                    cFile.AddLogArqTXT(" **ERRO** Importando... " & vgADOComLoc.vMessage)
                End If
            Next
        Next
    End Sub

    Private Sub PN_BtnFA15_Click(sender As Object, e As EventArgs) Handles PN_BtnFA15.Click

        lblStatus.Text = "Convertendo.. "
        Application.DoEvents()
        Dim Linhas = File.ReadAllLines("c:\color\cadprodutos.txt")
        For Each linha As String In Linhas

            ' Quote-tab-quote sequences become "|" before splitting, so field 0 keeps its leading
            ' quote. The Replace removes that quote only when it is directly followed by "2901".
            Dim l2 As String = linha.Replace("""" & vbTab & """", "|")
            Dim Campos() As String
            Campos = l2.Split("|")
            Dim Cod As String = Digito6(Campos(0).Replace("""2901", ""))
            Dim Descr As String = Campos(1)
            Dim Valor As String = Campos(5)
            Dim NCM As String = Campos(14)
            ' The NCM comes from column 14 unless it lacks exactly 8 digits, in which case column
            ' 17 is used.
            If Somente_Numero(NCM, "").Length <> 8 Then NCM = Campos(17)

            Dim DRD As DataRow
            DRD = vgADOComLoc.FindRow("Produtos", "Id = '+'")
            DRD.Item("CodigoProduto") = Cod
            DRD.Item("Descricao") = Descr
            DRD.Item("PrecoVenda") = Moeda(Valor.Replace(".", ","))
            DRD.Item("NCM_SH") = cFormat.NCM(NCM)
            ' The save result is not checked here, so failures produce neither a log entry nor a
            ' halt.
            vgADOComLoc.UpdateRow()
            lblStatus.Text = "Convertendo.. " & Descr
            Application.DoEvents()
            Beep()
        Next


    End Sub

    Private Sub PN_BtnFA16_Click(sender As Object, e As EventArgs) Handles PN_BtnFA16.Click

        lblStatus.Text = "Convertendo.. "
        Application.DoEvents()
        Dim Linhas = File.ReadAllLines("c:\color\cadpessoas.txt")
        For Each linha As String In Linhas

            Dim l2 As String = linha.Replace("""" & vbTab & """", "|")
            Dim Campos() As String
            ' The split is on raw tab characters, and double quotes are then stripped from each
            ' field individually.
            Campos = linha.Split(Chr(9))
            ' Every occurrence of "2901" is removed from the code, not just a leading one, before
            ' Digito6.
            Dim Cod As String = Digito6(Campos(0).Replace("""", "").Replace("2901", ""))
            Dim IE As String = Campos(2).Replace("""", "")
            Dim CPFCNPJ As String = Format_CPFCNPJ(Campos(5).Replace("""", ""))
            ' Records whose formatted CPF/CNPJ fails Confere_CPF_CNPJ are skipped entirely.
            If Confere_CPF_CNPJ(CPFCNPJ) = False Then Continue For

            Dim Razao As String = Campos(6).Replace("""", "")
            Dim NomeF As String = Campos(7).Replace("""", "")
            Dim TelFAX As String = Campos(8).Replace("""", "") & " / " & Campos(9).Replace("""", "")
            Dim EMAIL As String = Campos(10).Replace("""", "")
            Dim pos As Integer = 0
            ' Lines with 57 fields carry one extra column before the address block, so every
            ' address field shifts right by one, e.g. Endereco is read from index 14 instead of
            ' 13.
            If Campos.Count = 57 Then pos = 1
            Dim Endereco As String = Campos(13 + pos).Replace("""", "")
            Dim Numero As String = Campos(14 + pos).Replace("""", "")
            Dim Complemento As String = Campos(15 + pos).Replace("""", "")
            Dim Bairro As String = Campos(16 + pos).Replace("""", "")
            Dim CEP As String = Campos(17 + pos).Replace("""", "")
            Dim UF As String = Campos(18 + pos).Replace("""", "")
            ' A non-numeric CEP is replaced with 1, so the column always receives a number.
            If IsNumeric(CEP) = False Then CEP = 1
            Dim DRD As DataRow
            DRD = vgADOComLoc.FindRow("Clientes", "Id = '+'")
            DRD.Item("Codigo") = Cod
            DRD.Item("Nome") = Razao
            DRD.Item("NomeFantasia") = NomeF
            DRD.Item("CPF") = CPFCNPJ
            DRD.Item("InscricaoEstadual") = IE
            DRD.Item("Telefone") = TelFAX
            DRD.Item("E_mail") = EMAIL
            DRD.Item("Endereco") = Endereco
            DRD.Item("Numero") = Numero
            DRD.Item("Complemento") = Complemento
            DRD.Item("Bairro") = Bairro
            DRD.Item("UF") = UF
            DRD.Item("CEP") = CEP
            vgADOComLoc.UpdateRow()
            lblStatus.Text = "Convertendo.. " & Razao
            Application.DoEvents()
            Beep()
        Next


    End Sub

    Private Sub PN_BtnFA17_Click(sender As Object, e As EventArgs) Handles PN_BtnFA17.Click

        Dim FileName As String = "c:\color\TabelaNCM.xlsx"
        Dim Excel As cExcel = New cExcel(FileName.Replace("\", "/"))

        ' The sheet is read over a fixed row range, 2 through 10517. Columns 1 to 4 hold code,
        ' start date, end date and unit.
        For I = 2 To 10517
            Dim NCM As String = Excel.CellGetValue(I, 1)
            Dim VigenciaInicio As String = Excel.CellGetValue(I, 2)
            Dim VigenciaFim As String = Excel.CellGetValue(I, 3)
            Dim Unidade As String = Excel.CellGetValue(I, 4)
            NCM = cFormat.NCM(NCM)
            Dim DRD As DataRow
            ' The lookup is keyed on the formatted NCM code, with quotes doubled for the SQL
            ' filter.
            DRD = vgADOComLoc.FindRow("ncm_lista", "Codigo = '" & NCM.Replace("'", "''") & "'")
            DRD.Item("Codigo") = NCM
            ' Dates are written only when IsDate accepts them, so blank or invalid cells leave the
            ' row's current values.
            If IsDate(VigenciaInicio) Then DRD.Item("VigenciaInicio") = VigenciaInicio
            If IsDate(VigenciaFim) Then DRD.Item("VigenciaFim") = VigenciaFim
            DRD.Item("Unidade") = Unidade
            vgADOComLoc.UpdateRow()
            lblStatus.Text = "Importando.. " & NCM
            Application.DoEvents()
        Next

        lblStatus.Text = "Pronto"
    End Sub

    Private Sub PN_BtnFA18_Click(sender As Object, e As EventArgs) Handles PN_BtnFA18.Click

        Dim FileName As String = "c:\color\TabelaNCMVigente.xlsx"
        Dim Excel As cExcel = New cExcel(FileName.Replace("\", "/"))

        ' Data starts at row 6 and runs through the fixed row 15080. Rows whose code does not
        ' reduce to exactly 8 digits are skipped.
        For I = 6 To 15080
            Dim NCM As String = Excel.CellGetValue(I, 1)
            Dim Descricao As String = Excel.CellGetValue(I, 2)
            Dim VigenciaInicio As String = Excel.CellGetValue(I, 3)
            Dim VigenciaFim As String = Excel.CellGetValue(I, 4)

            If Somente_Numero(NCM, "").Length <> 8 Then Continue For
            NCM = cFormat.NCM(NCM)
            Dim DRD As DataRow
            DRD = vgADOComLoc.FindRow("ncm_lista", "Codigo = '" & NCM.Replace("'", "''") & "'")
            DRD.Item("Codigo") = NCM
            DRD.Item("Descricao") = Descricao
            ' The description is always refreshed. Validity dates and the "--" unit are set only
            ' when vRowNew reports a new row, so existing entries keep their dates and unit.
            If vgADOComLoc.vRowNew = vRowRet.Novo Then
                If IsDate(VigenciaInicio) Then DRD.Item("VigenciaInicio") = VigenciaInicio
                If IsDate(VigenciaFim) Then DRD.Item("VigenciaFim") = VigenciaFim
                DRD.Item("Unidade") = "--"
            End If
            vgADOComLoc.UpdateRow()
            lblStatus.Text = "Importando.. " & NCM
            Application.DoEvents()
        Next

        lblStatus.Text = "Pronto"
    End Sub
    Private Sub PN_BtnFA19_Click(sender As Object, e As EventArgs) Handles PN_BtnFA19.Click

        sender.enabled = False
        Dim SQLT As String
        Dim DT As DataTable
        Dim DR As DataRow
        ' Only staging sales with Situacao '1' are imported, in id order.
        SQLT = "Select * from _pvendac Where Situacao = '1' order by id"
        DT = vlADOCom.FillTable(SQLT)
        For V = 0 To DT.Rows.Count - 1
            DR = DT.Rows(V)
            lblStatus.Text = "Importando... " & DR("ID")
            Application.DoEvents()
            Dim DR2 As DataRow
            DR2 = vgADOComLoc.FindRow("opinternac", "ID_Referencia = 'Imp-" & DR("ID_Chave").ToString.Replace("'", "''") & "'")
            ' Only new headers are imported, so a sale already imported under "Imp-" plus its key
            ' is skipped together with its items.
            If vgADOComLoc.vRowNew = vRowRet.Novo Then
                DR2("ID_Referencia") = "Imp-" & DR("ID_Chave")
                DR2("CodigoLoja") = "000001"
                DR2("CodigoTipoOp") = "PRE"
                DR2("CodigoCliente") = DR("CodigoCliente")
                DR2("NomeCliente") = DR("NomeCliente")
                DR2("DataOperacao") = DR("Data")
                DR2("TotalBruto") = DR("ValorTotal")
                DR2("TotalLiquido") = DR("ValorTotal")
                DR2("Situacao") = "1"
                If vgADOComLoc.UpdateRow() = False Then
                    cFile.AddLogArqTXT(" **ERRO** Importando... " & vgADOComLoc.vMessage)
                End If
                Dim ID As Integer
                ' The saved header's row ID links its items through the "OPC-" reference.
                ID = vgADOComLoc.GetRowID
                ' Staging items are matched to their sale by the "VDC-" prefix plus the same key.
                SQLT = "Select * from _pvendai Where Id_Referencia = 'VDC-" & DR("ID_Chave").ToString.Replace("'", "''") & "' order by id"
                Dim DT2 As DataTable
                DT2 = vlADOCom.FillTable(SQLT)
                Dim MaxI As Integer = 0
                For I = 0 To DT2.Rows.Count - 1
                    ' Each item is looked up by header reference and 1-based item number. Lookups
                    ' where vRowNew reports Erro are left unwritten.
                    DR2 = vgADOComLoc.FindRow("opinternai", "Id_Referencia = 'OPC-" & ID & "' And Item = '" & I + 1 & "'")
                    If vgADOComLoc.vRowNew <> vRowRet.Erro Then
                        DR = DT2.Rows(I)
                        DR2("ID_Referencia") = "OPC-" & ID
                        DR2("ProdutoServico") = "P"
                        DR2("Item") = I + 1
                        DR2("CodigoProduto") = DR("CodigoProduto")
                        DR2("DescricaoProduto") = "--Importação--"
                        DR2("Unidade") = DR("Unidade")
                        DR2("Quantidade") = DR("Quantidade")
                        DR2("ValorUnitario") = DR("ValorUnitario")
                        DR2("Desconto_Perc") = DR("PDesconto")
                        DR2("Subtotal") = DR("Subtotal")
                        If vgADOComLoc.UpdateRow() = False Then
                            cFile.AddLogArqTXT(" **ERRO** Importando I... " & vgADOComLoc.vMessage)
                        End If

                    End If
                    lblStatus.Text = "Importando... " & DR("CodigoProduto")
                    Application.DoEvents()
                    MaxI = I + 1
                Next
                ' MaxI ends as the number of staging items. Item rows numbered above it are
                ' deleted for this header, e.g. with 3 items, everything past item 3 goes.
                vlADOCom.Comando_SQL("Delete from opinternai Where Item > '" & MaxI & "' And Id_Referencia = 'OPC-" & ID & "'")
            End If
        Next
        lblStatus.Text = "Pronto"
        mPNAlert.ShowAlert("Pronto", mPNAlert.PNAlertType.Success)

    End Sub


End Class
