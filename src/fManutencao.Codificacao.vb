' Maintenance actions that rewrite or bulk-load data: they renumber client codes and product IDs,
' load unpaid payables from a semicolon-separated file, and copy clients and receivable/payable
' entries from tables whose names begin with an underscore into the live tables. Each handler runs
' on its own when its button is clicked. SQL goes either through vlADOCom or through the shared
' mVariaveisG.vgADOComLoc, whose FindRow/UpdateRow pair edits one row at a time. Long loops write
' progress to lblStatus and call Application.DoEvents so the form keeps repainting.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

Imports System.IO
Partial Public Class fManutencao
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets every client's code to its Id padded to six digits and carries the change into the nine
    ''' tables that reference client codes. References are first marked 'Ant-' + old code. Each
    ''' client's references and its own row are then moved to 'X' + new code, and finally the X is
    ''' stripped. The X keeps a new code from matching an old code that is still waiting: if Id 1
    ''' had code 000002 and Id 2 had 000001, client 1 becomes X000001, so the later Where Codigo =
    ''' '000001' still finds only client 2.
    ''' </summary>
    Private Sub btnCodClientes_Click(sender As Object, e As EventArgs) Handles btnCodClientes.Click
        Dim Sql As String
        Dim vlDataTable As DataTable
        '
        If Not chkTecnico.Checked Then Exit Sub
        If Not txtSenha.Text = LblSenha.Text Then Exit Sub
        ' sender is late-bound, and the button stays hidden for the rest of this form's life.
        sender.Visible = False
        '
        Sql = ""
        ' Under MySQL, concat with a NULL code yields NULL, so NULL references are never matched
        ' by the loop and stay NULL.
        Sql = "Update contas_rp set CodigoParticipante = concat('Ant-', CodigoParticipante)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update caixa_demonstrativo set CodigoParticipante = concat('Ant-', CodigoParticipante)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update caixa_previsto set CodigoParticipante = concat('Ant-', CodigoParticipante)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update clientes_Contatos set CodigoCliente = concat('Ant-', CodigoCliente)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update pagamentos set CodigoCliente = concat('Ant-', CodigoCliente)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update dfec set participanteid = concat('Ant-', participanteid)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update pedfornc set CodigoFornecedor = concat('Ant-', CodigoFornecedor)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update fiscalc set codigoparticipante = concat('Ant-', codigoparticipante)"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update opinternac set CodigoCliente = concat('Ant-', CodigoCliente)"
        vlADOCom.Comando_SQL(Sql, False)

        '
        ' Sobre escreve todos os codigos numericos
        Sql = "Select * from Clientes order by id"
        vlDataTable = vlADOCom.FillTable(Sql)
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            '
            Dim vCodigo As String
            Dim vCorreto As String
            vCodigo = vlDataTable.Rows(vLinha)("Codigo").ToString
            ' Multiplying by 1 turns Id into a number before Format, so Id 42 gives "000042".
            vCorreto = Format((vlDataTable.Rows(vLinha)("Id") * 1), "000000")
            ' The old code is escaped because it is pasted into every Where clause below.
            Dim vCodigoSql As String = MySqlHelper.EscapeString(vCodigo)
            ' Shows how many rows remain, counting down to 1.
            lblStatus.Text = "Corrigindo codificação... " & (vlDataTable.Rows.Count - vLinha)
            Application.DoEvents()
            '
            ' The new code also gets the X prefix here, also when it equals the old one, so the
            ' 'Ant-' references of every client get their code back.
            Sql = "Update contas_rp set CodigoParticipante = 'X" & vCorreto & "' Where CodigoParticipante = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update caixa_demonstrativo set CodigoParticipante = 'X" & vCorreto & "' Where CodigoParticipante = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update caixa_previsto set CodigoParticipante = 'X" & vCorreto & "' Where CodigoParticipante = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update clientes_Contatos set CodigoCliente = 'X" & vCorreto & "' Where CodigoCliente = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update pagamentos set CodigoCliente = 'X" & vCorreto & "' Where CodigoCliente = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update dfec set participanteid = 'X" & vCorreto & "' Where participanteid = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update pedfornc set CodigoFornecedor = 'X" & vCorreto & "' Where CodigoFornecedor = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update fiscalc set codigoparticipante = 'X" & vCorreto & "' Where codigoparticipante = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update opinternac set CodigoCliente = 'X" & vCorreto & "' Where CodigoCliente = 'Ant-" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
            '
            Sql = "Update Clientes set Codigo = 'X" & vCorreto & "' Where Codigo = '" & vCodigoSql & "'"
            vlADOCom.Comando_SQL(Sql, False)
        Next
        '
        Sql = "Update Clientes set Codigo = replace(codigo, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update contas_rp set CodigoParticipante = replace(CodigoParticipante, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update caixa_demonstrativo set CodigoParticipante = replace(CodigoParticipante, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update caixa_previsto set CodigoParticipante = replace(CodigoParticipante, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update clientes_Contatos set CodigoCliente = replace(CodigoCliente, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update pagamentos set CodigoCliente = replace(CodigoCliente, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update dfec set participanteid = replace(participanteid, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update pedfornc set CodigoFornecedor = replace(CodigoFornecedor, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update fiscalc set codigoparticipante = replace(codigoparticipante, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        Sql = "Update opinternac set CodigoCliente = replace(CodigoCliente, 'X','')"
        vlADOCom.Comando_SQL(Sql, False)
        '
        lblStatus.Text = "OK, codificação feita."
        '
        Exit Sub
    End Sub

    ''' <summary>
    ''' Needs three Yes answers in a row, and a No at any prompt cancels. Even after three Yes
    ''' answers it only switches to TabPage5 and imports nothing itself.
    ''' </summary>
    Private Sub btnImportar_Click(sender As Object, e As EventArgs) Handles btnImportar.Click
        Dim X As Integer
        Dim vMsg As MsgBoxResult
        '
        For X = 1 To 3
            vMsg = MsgBox("ALERTA !!" & vbCrLf & vbCrLf &
                           "Esta função deve ser usada somente por TÉCNICO AUTORIZADO," & vbCrLf &
                            "pode causar PERDAS de DADOS." & vbCrLf & vbCrLf &
                            "Deseja continuar ?", vbCritical + vbYesNo + vbDefaultButton2, "Aviso")
            If vMsg = vbNo Then Exit Sub
        Next
        '
        tabAbas.SelectedTab = TabPage5
        Exit Sub
        '
    End Sub

    ''' <summary>
    ''' Imports unpaid payables from a fixed CSV path and checks only the password, not chkTecnico.
    ''' Each line is cut field by field with InStr/Mid, and the first line that contains ';' is
    ''' treated as a header.
    ''' </summary>
    Private Sub btnCSVContaPagar_Click(sender As Object, e As EventArgs) Handles btnCSVContaPagar.Click
        '
        If Not txtSenha.Text = LblSenha.Text Then Exit Sub
        '
        Dim vArq As String = "C:/Intel/contaspagar.csv"
        '
        Dim vArquivo As System.IO.StreamReader
        vArquivo = My.Computer.FileSystem.OpenTextFileReader(vArq)
        '
        Dim X As String
        Dim vLinha As String
        Dim Y As String
        '
        Dim vDataPag As String
        Dim vlRow As DataRow

        ' The supplier lookup and creation below use this shared local connection, while the
        ' entries themselves are saved through vlADOCom.
        mVariaveisG.vgADOComLoc.OpenBD("")
        '
        Dim vNumLinha As Integer = 0
        Do
            X = vArquivo.ReadLine
            If IsNothing(X) Then Exit Do

            ' Lines without a separator are skipped before they are counted, so they shift neither
            ' the header check nor vNumLinha.
            If InStr(X, ";") = 0 Then Continue Do
            Y = X
            ' Field 1 is the due date, later converted into Vencimento.
            vLinha = Mid(X, 1, InStr(X, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            vDataPag = vLinha
            vNumLinha = vNumLinha + 1
            ' vNumLinha counts the header too, so the first data row is numbered 2.
            If vNumLinha = 1 Then Continue Do
            '
            lblStatus.Text = Y
            System.Windows.Forms.Application.DoEvents()

            ' Fields used: 2 note, 3 skipped, 4 account plan, 5 supplier name, 6 value, 7 skipped,
            ' 8 document number, 9 and 10 skipped, 11 cost centre, 12 status, 13 skipped. Each of
            ' these must be followed by ';'. Otherwise InStr returns 0, Mid receives a negative
            ' length and throws.
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            ' Double quotes are stripped from every kept field.
            Dim vDoc As String = vLinha.Replace(Chr(34), "")
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            Dim vPlano As String = vLinha.Replace(Chr(34), "")
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            ' ASCII_Puro is applied to the name before it is used for the client lookup and for a
            ' new client's Nome.
            Dim vFornec As String = cFormat.ASCII_Puro(vLinha.Replace(Chr(34), ""))
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            Dim vValor As String = vLinha.Replace(Chr(34), "")
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            Dim vNum As String = vLinha.Replace(Chr(34), "")
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            Dim vCC As String = vLinha.Replace(Chr(34), "")
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)
            ' Rows whose status reads exactly Pago are skipped, so only rows with any other status
            ' become entries.
            If vLinha.Replace(Chr(34), "") = "Pago" Then
                Continue Do
            End If
            vLinha = Mid(Y, 1, InStr(Y, ";") - 1)
            Y = Mid(Y, InStr(Y, ";") + 1, 99999)

            ' The supplier is matched by exact name in clientes, with single quotes doubled for
            ' SQL.
            vlRow = mVariaveisG.vgADOComLoc.FindRow("clientes", "Nome = '" & vFornec.Replace("'", "''") & "'")
            Dim vCodigo As String = ""
            ' When the lookup flags a new row, a client is saved with only the name filled in and
            ' then SetCodigo is called for Codigo. A failed save only shows a message box, and the
            ' import carries on.
            If mVariaveisG.vgADOComLoc.vIDNew Then
                vlRow("Nome") = vFornec
                If Not mVariaveisG.vgADOComLoc.UpdateRow(Nothing) Then
                    MsgBox("Nao gravou")
                End If
                mVariaveisG.vgADOComLoc.SetCodigo("Codigo", "000000")
            End If
            '
            vCodigo = mVariaveisG.vgADOComLoc.GetRowID()
            Dim mContas As New cContasRP.Conta
            ' The reference comes from the line count, so the fifth counted line gives ImpCSV-005.
            mContas.Id_Referencia = "ImpCSV-" & Format(vNumLinha, "000")
            mContas.CodigoParticipante = cFormat.Digito6(vCodigo)
            mContas.TipoRP = "P"
            mContas.NumeroDocumento = vNum
            mContas.Parcela = 1
            mContas.CPlanoContas = vPlano
            mContas.CCentroCusto = vCC
            mContas.Observacao = vDoc
            ' CDate and CDbl use the current culture and throw on text they cannot convert, which
            ' ends the import with the earlier rows already saved.
            mContas.Vencimento = CDate(vDataPag)
            mContas.ValorParcela = CDbl(vValor)

            cContasRP.Grava_Conta(mContas, vlADOCom)

        Loop While Not IsNothing(X)
        lblStatus.Text = "OK"

    End Sub

    ''' <summary>
    ''' Makes each product's ID equal to its numeric CodigoProduto. The steps run in order: delete
    ''' unusable rows, check that codes are unique, move IDs to temporary values, set ID = code,
    ''' then reset AUTO_INCREMENT.
    ''' </summary>
    Private Sub btnCodProdutos_Click(sender As Object, e As EventArgs) Handles btnCodProdutos.Click
        Dim Sql As String
        Dim vlDataTable As DataTable
        '
        If Not chkTecnico.Checked Then Exit Sub
        If Not txtSenha.Text = LblSenha.Text Then Exit Sub
        sender.Visible = False
        '
        Sql = "Select * from Produtos order by CodigoProduto"
        vlDataTable = vlADOCom.FillTable(Sql)
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            Dim vCodProduto As String
            vCodProduto = vlDataTable.Rows(vLinha)("CodigoProduto").ToString
            lblStatus.Text = vCodProduto
            System.Windows.Forms.Application.DoEvents()
            ' Rows with a non-numeric code or a blank description are deleted after a 250 ms
            ' pause. A row failing both tests gets two deletes, and the second matches nothing.
            If Not IsNumeric(vCodProduto) Then
                lblStatus.Text = "** Excluindo produtos com codificação não numérica : " & vCodProduto
                System.Windows.Forms.Application.DoEvents()
                cFuncoes.TempoMilisec(250, False)
                vlADOCom.Comando_SQL("Delete from produtos where id = '" & vlDataTable.Rows(vLinha)("ID").ToString & "'", False)
            End If
            If vlDataTable.Rows(vLinha)("Descricao").ToString = "" Then
                lblStatus.Text = "** Excluindo produtos sem descrição : " & vCodProduto
                System.Windows.Forms.Application.DoEvents()
                cFuncoes.TempoMilisec(250, False)
                vlADOCom.Comando_SQL("Delete from produtos where id = '" & vlDataTable.Rows(vLinha)("ID").ToString & "'", False)
            End If
        Next
        '
        lblStatus.Text = ""
        '
        Sql = "Select * from Produtos Order by CodigoProduto * 1 Desc"
        vlDataTable = vlADOCom.FillTable(Sql)
        Dim vNovoCodigo As Integer
        ' vNovoCodigo holds the previous code. In descending order each code must be strictly
        ' smaller, so codes 12, 10, 10 stop at the third row with "Codigo duplicado : 10". A first
        ' code of 9999999 or more also stops here.
        vNovoCodigo = 9999999
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            lblStatus.Text = "Pesquisando produtos..." & (vlDataTable.Rows.Count - vLinha)
            System.Windows.Forms.Application.DoEvents()
            If Not IsNumeric(vlDataTable.Rows(vLinha)("CodigoProduto")) Then
                MsgBox("Codificação não numerica encontada")
                Exit Sub
            End If
            '
            If vNovoCodigo <> vlDataTable.Rows(vLinha)("CodigoProduto") * 1 And vNovoCodigo > vlDataTable.Rows(vLinha)("CodigoProduto") * 1 Then
                vNovoCodigo = vlDataTable.Rows(vLinha)("CodigoProduto") * 1
            Else
                MsgBox("Codigo duplicado : " & vNovoCodigo)
                Exit Sub
            End If
            '
        Next
        '
        Sql = "Select max(CodigoProduto) as maxid from Produtos"
        Dim vlDataTable2 As DataTable
        vlDataTable2 = vlADOCom.FillTable(Sql)
        Dim vMaxID As String
        vMaxID = vlDataTable2.Rows(0)("maxid")
        '
        ' Analizar os ID que Codigo do Produto não e igual
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            Dim vqtd As Long
            lblStatus.Text = "Atualizando 1 produtos..." & (vlDataTable.Rows.Count - vLinha)
            System.Windows.Forms.Application.DoEvents()
            Sql = "update Produtos set ID = " & vMaxID + vLinha + 9000000 & " Where Id = " & vlDataTable.Rows(vLinha)("ID")
            vqtd = vlADOCom.Comando_SQL(Sql, False)
            ' Beep flags an update that did not change exactly one row; the loop still continues.
            If vqtd <> 1 Then
                Beep()
            End If
        Next
        ' Analizar os ID diferente de Codigo do Produto
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            Dim vqtd As Long
            lblStatus.Text = "Atualizando 2 produtos..." & (vlDataTable.Rows.Count - vLinha)
            System.Windows.Forms.Application.DoEvents()
            ' The row is matched by code, not by ID, because the first pass already replaced the
            ' IDs held in vlDataTable.
            Sql = "update Produtos set ID = " & vlDataTable.Rows(vLinha)("CodigoProduto") & " Where CodigoProduto = '" & vlDataTable.Rows(vLinha)("CodigoProduto") & "'"
            vqtd = vlADOCom.Comando_SQL(Sql, False)
            If vqtd <> 1 Then
                Beep()
            End If
        Next
        '
        lblStatus.Text = "Finalizando max id"
        System.Windows.Forms.Application.DoEvents()
        Sql = "Select max(id) as maxid from Produtos"
        vlDataTable2 = vlADOCom.FillTable(Sql)
        vMaxID = vlDataTable2.Rows(0)("maxid")
        ' Points AUTO_INCREMENT at the new highest ID so that later inserts follow the renumbered
        ' range.
        Sql = "ALTER TABLE Produtos AUTO_INCREMENT = " & vMaxID
        vlADOCom.Comando_SQL(Sql, False)
        lblStatus.Text = "OK, pronto."
    End Sub

    ''' <summary>
    ''' Copies clients from _Clientes into Clientes, taking the municipality code from
    ''' nfe_municipios where UF plus name matches. Every row is checked before any is written, so a
    ''' non-numeric code or an empty name stops the import with nothing copied.
    ''' </summary>
    Private Sub btnImpClientes_Click(sender As Object, e As EventArgs) Handles btnImpClientes.Click
        sender.enabled = False
        lblStatus.Text = "Importando... " : System.Windows.Forms.Application.DoEvents()
        '
        Dim Sql As String = "Select _Clientes.*, nfe_municipios.codigo as CodigoMunicipio from _Clientes " &
                        "Left join nfe_municipios on concat(nfe_municipios.siglauf, nfe_municipios.nome) = concat(_Clientes.uf, _Clientes.municipio) order by id"
        Dim vlDataTable As DataTable = vlADOCom.FillTable(Sql)
        Dim vlRow As DataRow
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            vlRow = vlDataTable.Rows(vLinha)
            lblStatus.Text = "Conferindo ... " & vlRow("ID") : System.Windows.Forms.Application.DoEvents()
            '
            If Not IsNumeric(vlRow("Codigo").ToString) Then
                lblStatus.Text = "** ERRO : Codificação não numérica  ID - " & vlRow("ID")
                Exit Sub
            End If
            If vlRow("Nome").ToString = "" Then
                lblStatus.Text = "** ERRO : Sem nome  ID - " & vlRow("ID")
                Exit Sub
            End If
        Next
        '
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            vlRow = vlDataTable.Rows(vLinha)
            lblStatus.Text = "Importando... " & vlRow("ID") : System.Windows.Forms.Application.DoEvents()
            Dim vCPF As String
            vCPF = ""
            ' An invalid CPF/CNPJ is stored as the literal Erro instead of rejecting the row.
            If cFormat.Confere_CPF_CNPJ(vlRow("CPF").ToString) Then
                vCPF = cFormat.Format_CPFCNPJ(vlRow("CPF").ToString, False)
            Else
                vCPF = "Erro"
            End If

            Dim vlRowNovo As DataRow
            ' Columns are copied by name, using the target table's column list.
            vlRowNovo = mVariaveisG.vgADOComLoc.FindRow("Clientes", "Id = '+'")
            For vCol As Integer = 0 To mVariaveisG.vgADOComLoc.vDataSet.Columns.Count - 1
                Dim vColName As String
                vColName = mVariaveisG.vgADOComLoc.vDataSet.Columns(vCol).ColumnName
                ' A column missing from the source throws on read, and the empty Catch leaves that
                ' column of the new row unchanged.
                Try
                    vlRowNovo(vColName) = vlRow(vColName)
                Catch ex As Exception
                End Try
                If vColName = "CPF" Then
                    vlRowNovo(vColName) = vCPF
                End If
                ' Only codes longer than five characters are replaced: up to 10 characters
                ' starting at position 5 are passed through DesCripto. A shorter or NULL code
                ' keeps the copied value.
                If vColName = "CodigoMunicipio" And vlRow("CodigoMunicipio").ToString.Length > 5 Then
                    vlRowNovo(vColName) = cFuncoes.DesCripto(Mid(vlRow("CodigoMunicipio"), 5, 10))
                End If
            Next
            ' A failed save is logged to the text log, and the loop moves on to the next client.
            If Not mVariaveisG.vgADOComLoc.UpdateRow(Nothing) Then
                cFile.AddLogArqTXT(" **ERRO** Importando... " & mVariaveisG.vgADOComLoc.vMessage, "")
            End If
        Next
        lblStatus.Text = "OK, pronto."
        Exit Sub

    End Sub

    ''' <summary>
    ''' Copies open entries (Situacao '00' whose participant code does not start with Crt) from
    ''' _contas_rp into contas_rp, then fills CPFCNPJ from the matching client. Unlike the other
    ''' handlers there is no password check, and the button is disabled after the click.
    ''' </summary>
    Private Sub btnImpContasRP_Click(sender As Object, e As EventArgs) Handles btnImpContasRP.Click
        Dim Sql As String
        Dim vlDataTable As DataTable
        sender.enabled = False
        '
        Sql = "Select * from _contas_rp Where Situacao = '00' and CodigoParticipante not like 'Crt%' order by id"
        vlDataTable = vlADOCom.FillTable(Sql)
        Dim vlRow As DataRow
        For vLinha As Integer = 0 To vlDataTable.Rows.Count - 1
            vlRow = vlDataTable.Rows(vLinha)
            lblStatus.Text = "Importando... " & vlRow("ID") : System.Windows.Forms.Application.DoEvents()
            Dim vlRowNovo As DataRow
            vlRowNovo = mVariaveisG.vgADOComLoc.FindRow("contas_rp", "ID = '+'")
            For vCol As Integer = 0 To mVariaveisG.vgADOComLoc.vDataSet.Columns.Count - 1
                Dim vColName As String
                vColName = mVariaveisG.vgADOComLoc.vDataSet.Columns(vCol).ColumnName
                ' Columns the source lacks are skipped by the empty Catch.
                Try
                    vlRowNovo(vColName) = vlRow(vColName)
                Catch ex As Exception
                End Try
            Next
            If Not mVariaveisG.vgADOComLoc.UpdateRow(Nothing) Then
                cFile.AddLogArqTXT(" **ERRO** Importando... " & mVariaveisG.vgADOComLoc.vMessage, "")
            End If
        Next
        '
        ' Vendo os CPF não encotrados
        Sql = "Select * from contas_rp Group by CodigoParticipante"
        Dim vlDataTable2 As DataTable = vlADOCom.FillTable(Sql)
        For vLinha As Integer = 0 To vlDataTable2.Rows.Count - 1
            lblStatus.Text = "Importando CPF... " & vLinha & " " & vlDataTable2.Rows(vLinha)("CodigoParticipante") : System.Windows.Forms.Application.DoEvents()
            Dim vlRowCPF As DataRow
            Dim vCodPart As String = vlDataTable2.Rows(vLinha)("CodigoParticipante").ToString
            Dim vCodPartSql As String = MySqlHelper.EscapeString(vCodPart)
            vlRowCPF = mVariaveisG.vgADOComLoc.FindRow("clientes", "Codigo = '" & vCodPart.Replace("'", "''") & "'")
            ' A valid CPF is written exactly as stored in clientes. A missing client or an invalid
            ' document writes ERRO into every entry of that participant.
            If Not mVariaveisG.vgADOComLoc.vIDNew And Not IsNothing(vlRowCPF) Then
                If cFormat.Confere_CPF_CNPJ(vlRowCPF("CPF").ToString) Then
                    mVariaveisG.vgADOComLoc.Comando_SQL("Update contas_rp set CPFCNPJ = '" & MySqlHelper.EscapeString(vlRowCPF("CPF").ToString) & "' Where CodigoParticipante = '" & vCodPartSql & "' ", False)
                Else
                    mVariaveisG.vgADOComLoc.Comando_SQL("Update contas_rp set CPFCNPJ = 'ERRO' Where CodigoParticipante = '" & vCodPartSql & "' ", False)
                End If
            Else
                mVariaveisG.vgADOComLoc.Comando_SQL("Update contas_rp set CPFCNPJ = 'ERRO' Where CodigoParticipante = '" & vCodPartSql & "' ", False)
            End If
        Next
        lblStatus.Text = "OK, pronto."

        Exit Sub
    End Sub

End Class
