' Exports product data to fixed-width text files for scale software, looks up clients and NCM
' codes as the user types, and turns past sales of a product into follow-up task cards.
' Gera_Filizola writes two files in step, one product line and one sector line per weighed
' product, and Gera_Toledo builds a single 70-character layout. The recurrence path reads the
' form's current product fields, so btnRecorrencia_Click loads each product into the form with
' Procura_Registro before it calls Processa_Recorrencia. Client lookup clears the client fields
' first and fills them again only for an active match.
Imports System.IO
Partial Public Class fProdutosCad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared flags, so every instance of the form sees one set of values; each one starts False.
    ''' </summary>
    Private Class cPermissoes
        Public Shared Incluir As Boolean = False
        Public Shared InativarProduto As Boolean = False
        Public Shared AlterarDescricao As Boolean = False
        Public Shared AlterarPrecoVenda As Boolean = False
        Public Shared AlterarGrupos As Boolean = False
        Public Shared AlterarFiscal As Boolean = False
        Public Shared AlterarObservacao As Boolean = False
        Public Shared AlterarPromocao As Boolean = False
        Public Shared AlterarCusto As Boolean = False
    End Class

    Private Sub btnACompras_Click(sender As Object, e As EventArgs) Handles btnACompras.Click
        ' The child form is opened before its fields are set, so the product code and description
        ' are in place when Atualiza_grdNotasProd runs its query.
        mForms.cForms.openChildForm(fConsultaCompras)
        fConsultaCompras.txtProduto.Text = txtCodigoProduto.Text
        fConsultaCompras.lblProduto.Text = txtDescricao.Text
        fConsultaCompras.Atualiza_grdNotasProd()
    End Sub

    Private Sub btnRelatorio_Click(sender As Object, e As EventArgs) Handles btnRelatorio.Click
        mForms.cForms.openChildForm(fEstoque)
        fEstoque.Pesquisa_Promocoes()
    End Sub

    Private Sub btnFilizola_Click(sender As Object, e As EventArgs) Handles btnFilizola.Click
        Gera_Filizola()
    End Sub

    Private Sub Gera_Filizola()
        Dim vlDestino As String = Config_VeltaTia2("Filizola-PathD", "C:\Filizola", False, False)
        Dim vlArquivo As String
        Dim vlArquivoSetor As String
        Dim vlSQLText As String
        Dim vlTable As DataTable
        Dim vlStream As StreamWriter
        Dim vlString As String

        lblStatusBalancas.Text = "Gerando arquivos Filizola..."
        Application.DoEvents()

        ' Products without a barcode are excluded here; the loop below narrows this further to
        ' weighed items.
        vlSQLText = "Select * from produtos Where CodigoBarras <> ''  Group by CodigoProduto;"
        vlTable = vlADOCom.FillTable(vlSQLText)

        Dim vlStreamS As StreamWriter
        Dim vlStringS As String
        ' MkDir throws when the folder cannot be created, for example when it already exists, and
        ' the empty Catch lets the export go on into that folder.
        Try
            Call MkDir(vlDestino)
        Catch ex As Exception
        End Try

        vlArquivo = vlDestino & "\CADTXT.TXT"
        vlArquivoSetor = vlDestino & "\SETORTXT.TXT"

        vlStream = New StreamWriter(vlArquivo)
        vlStreamS = New StreamWriter(vlArquivoSetor)
        ' The Finally block closes both writers even if a row throws while being formatted, so
        ' neither file stays locked.
        Try
            For I As Integer = 0 To vlTable.Rows.Count - 1
                Dim vlCodProduto As String = vlTable.Rows(I)("CodigoProduto")
                Dim vlCodBarras As String = vlTable.Rows(I)("CodigoBarras")
                Dim vlTipoUnidade As String
                ' Only barcodes that are "2" followed by the product code are exported, e.g.
                ' product "123" needs barcode "2123".
                If vlCodBarras = "2" & vlCodProduto Then
                    lblStatusBalancas.Text = "Gerando arquivos Filizola... " & vlCodBarras
                    Application.DoEvents()
                    If vlTable.Rows(I)("Unidade") = "KG" Then
                        vlTipoUnidade = "P"
                    Else
                        vlTipoUnidade = "U"
                    End If
                    ' The price is written in cents with at least 7 digits: 12.50 becomes 1250,
                    ' formatted as "0001250".
                    Dim vlPreco As String = Format(vlTable.Rows(I).Item("PrecoVenda") * 100, "#######0000000")
                    If IsNumeric(vlTable.Rows(I).Item("PrecoPromocao").ToString) Then
                        If IsDate(vlTable.Rows(I).Item("DataEntradaPromocao").ToString) Then
                            If IsDate(vlTable.Rows(I).Item("DataFimPromocao").ToString) Then
                                ' Both dates are formatted as yyyyMMdd, so the string comparison
                                ' matches date order. The promotion price applies while the end
                                ' date is today or later. The entry date is checked only for being
                                ' a valid date, never compared with today.
                                If Format(CDate(vlTable.Rows(I).Item("DataFimPromocao").ToString), "yyyyMMdd") >= Format(Now, "yyyyMMdd") Then
                                    vlPreco = Format(vlTable.Rows(I).Item("PrecoPromocao").ToString * 100, "#######0000000")
                                End If
                            End If
                        End If
                    End If
                    ' Multiplying by 1 turns the code into a number, so "123" becomes "000123".
                    vlString = Format(vlCodProduto * 1, "######000000")
                    vlString &= vlTipoUnidade
                    ' The description is padded with spaces and cut to exactly 22 characters.
                    vlString &= Mid(cFormat.ASCII_Puro(vlTable.Rows(I).Item("Descricao")) & Space(180), 1, 22)
                    vlString &= vlPreco
                    ' Layout check: 6 code + 1 unit type + 22 description + 7 price = 36. On a
                    ' mismatch the user only gets a warning, and the line is still written.
                    If Not Len(vlString) = 36 Then
                        MsgBox("Problema no gerar cadastro de balança.")
                    End If

                    vlStream.Write(vlString & vbCrLf)
                    ' Sector line: "GERAL" padded to 12 characters, the 6-digit code and the fixed
                    ' "0001", 22 characters in all.
                    vlString = Mid("GERAL" & Space(180), 1, 12)
                    vlString &= Format(vlCodProduto * 1, "######000000")
                    vlString &= "0001"

                    If Not Len(vlString) = 22 Then
                        MsgBox("Problema no gerar cadastro de balança setor.")
                    End If

                    vlStreamS.Write(vlString & vbCrLf)
                End If
            Next
        Finally
            vlStream.Close()
            vlStreamS.Close()
        End Try

        lblStatusBalancas.Text = "Arquivos gerados em -> " & vlDestino
        mPNAlert.ShowAlert("Arquivos gerados", PNAlertType.Success, "")
    End Sub
    Private Sub Gera_Toledo()

        lblStatusBalancas.Text = "Gerando arquivo toledo."
        Application.DoEvents()

        Dim vlSQLText As String = "Select * from produtos Where CodigoBarras like '|2%' Group by CodigoProduto;"
        Dim vlTable As New DataTable

        Dim vlStream As StreamWriter
        Dim vlArquivo As String = ""
        Dim vlString As String

        vlStream = New StreamWriter(vlArquivo)
        For I As Integer = 0 To vlTable.Rows.Count - 1
            Dim vlCodProduto As String = vlTable.Rows(I)("CodigoProduto")
            Dim vlCodBarras As String = vlTable.Rows(I)("CodigoBarras")
            Dim vlTipoUnidade As String
            ' Only 9-character barcodes are written; the unit type is "0" for KG and "1" for
            ' anything else.
            If vlCodBarras.Length = 9 Then
                If vlTable.Rows(I)("Unidade") = "KG" Then
                    vlTipoUnidade = "0"
                Else
                    vlTipoUnidade = "1"
                End If
                ' Cents with at least 6 digits: 12.50 becomes "001250". The promotion rule below
                ' is the same one Gera_Filizola uses.
                Dim vlPreco As String = Format(vlTable.Rows(I).Item("PrecoVenda") * 100, "######000000")
                If IsNumeric(vlTable.Rows(I).Item("PrecoPromocao").ToString) Then
                    If IsDate(vlTable.Rows(I).Item("DataEntradaPromocao").ToString) Then
                        If IsDate(vlTable.Rows(I).Item("DataFimPromocao").ToString) Then
                            If Format(CDate(vlTable.Rows(I).Item("DataFimPromocao").ToString), "yyyyMMdd") >= Format(Now, "yyyyMMdd") Then
                                vlPreco = Format(vlTable.Rows(I).Item("PrecoPromocao").ToString * 100, "######000000")
                            End If
                        End If
                    End If
                End If

                ' Layout: "0100" (4) + type (1) + code (6) + price (6) + "000" (3) + description
                ' (50) = 70, which the length check below verifies.
                vlString = "0100" & vlTipoUnidade & Format(vlCodProduto * 1, "######000000")
                vlString &= vlPreco & "000"
                vlString &= Mid(cFormat.ASCII_Puro(vlTable.Rows(I).Item("Descricao")) & Space(180), 1, 50)
                If Not vlString.Length = 70 Then
                    MsgBox("Problema no gerar cadastro de balança.")
                End If

                vlStream.Write(vlString & vbCrLf)
                lblStatusBalancas.Text = "Gerando arquivo toledo ... " & vlString
                Application.DoEvents()
            End If
        Next
        vlStream.Close()
    End Sub

    Private Sub txtCodigoBarras_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoBarras.TextChangeComplete
        Procura_Produto_CBarras()
    End Sub

    Private Sub txtNCM_TextChangeComplete(sender As Object, e As EventArgs) Handles txtNCM.TextChangeComplete
        Procura_NCM()
    End Sub

    Private Sub txtNCM_KeyUp2(sender As Object, e As EventArgs) Handles txtNCM.KeyUp2
        ' Punctuation is stripped before counting, so "1234.56.78" counts as 8 digits. Anything
        ' other than exactly 8 digits turns the text red, clears the description and skips the
        ' lookup.
        If Not cFormat.Somente_Numero(txtNCM.Text, "").Length = 8 Then
            txtNCM.ForeColor = Color.Firebrick
            lblNCM.Text = ""
            Exit Sub
        End If
        Procura_NCM()
        ' Procura_NCM fills lblNCM only when it finds the code, so an empty label after the lookup
        ' means the code was not found.
        If Not lblNCM.Text = "" Then
            txtNCM.ForeColor = Color.DarkGreen
            txtNCM.SetFocus()
        Else
            txtNCM.ForeColor = Color.Firebrick
        End If
    End Sub

    Private Sub txtReferencia_TextChangeComplete(sender As Object, e As EventArgs) Handles txtReferencia.TextChangeComplete
        Procura_Produto_Referencia()
    End Sub

    Private Sub picIcon_Click(sender As Object, e As EventArgs) Handles picIcon.Click
        mForms.cForms.openChildForm(fProdutosEtiquetas)
    End Sub

    Private Sub btnAddGrupo_Click(sender As Object, e As EventArgs) Handles btnAddGrupo.Click
        Call mForms.cForms.openChildForm(fProdutosGrupos)
    End Sub

    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click

        ' OpenModal blocks until the search form closes, so lblCodigo holds the client the user
        ' picked when it is read on the next line.
        mForms.cForms.OpenModal(fConsultaClientes)
        txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        Procura_Cliente(txtCodigoCliente.Text, False)
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub Procura_Cliente(ByVal varCodigo As String, ByVal varIsCPF As Boolean)
        Dim vlCondicao As String = ""
        If varIsCPF Then
            varCodigo = cFormat.Format_CPFCNPJ(varCodigo, False)
            ' Backslashes are doubled before quotes are doubled, so the backslashes added by the
            ' quote step are never escaped a second time.
            vlCondicao = "Where CPF = '" & Replace(Replace(varCodigo, "\", "\\"), "'", "''") & "' "
        Else
            varCodigo = cFormat.Digito6(varCodigo)
            vlCondicao = "Where Codigo = '" & Replace(Replace(varCodigo, "\", "\\"), "'", "''") & "' "
            txtCodigoCliente.Text = varCodigo
        End If

        ' Both fields are cleared before the query, so a missing or inactive client leaves them
        ' blank. The code normalised above is therefore not kept unless a match is found.
        lblCliente.Text = ""
        txtCodigoCliente.Text = ""

        Dim vlCampos As String = ""
        Dim vlSQLText As String
        vlSQLText = "Select * from clientes "
        vlSQLText &= vlCampos & vlCondicao

        Dim vlRow As DataRow
        vlRow = vlADOCom.FindRow(vlSQLText)
        ' Or evaluates both sides, so vIDNew is read even when no row came back; a true vIDNew is
        ' treated like no match.
        If IsNothing(vlRow) Or vlADOCom.vIDNew Then
            Exit Sub
        End If
        If vlRow("Ativo").ToString = "0" Then
            mPNAlert.ShowAlert("Cliente inativo.", PNAlertType.Warning, "")
        Else
            txtCodigoCliente.Text = vlRow("Codigo").ToString
            lblCliente.Text = vlRow("Nome").ToString
        End If
    End Sub

    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Procura_Cliente(txtCodigoCliente.Text, False)
    End Sub

    Private Sub btnRecorrencia_Click(sender As Object, e As EventArgs) Handles btnRecorrencia.Click
        Dim vlSQLText As String
        ' An empty lblID means no product is loaded, so the user is asked to process every product
        ' that has a recurrence value instead.
        If lblID.Text = "" Then
            '-> Processar toda a tabela
            Dim vlButton As MsgBoxResult = MsgBox("Processar TODO o cadastro de produtos recorrentes ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação")
            If vlButton = vbNo Then
                Exit Sub
            End If
            ' Newest products come first. Each one is loaded into the form before processing,
            ' because Processa_Recorrencia reads txtCodigoProduto, txtRecorrencia and
            ' txtDescricao.
            vlSQLText = "Select * from produtos where Recorrencia is not null Order by id desc"
            Dim vlTable = vlADOCom.FillTable(vlSQLText)
            For I As Integer = 0 To vlTable.Rows.Count - 1
                txtCodigoProduto.Text = vlTable.Rows(I).Item("CodigoProduto")
                Procura_Registro()
                Application.DoEvents()
                Processa_Recorrencia()
            Next
        Else
            Processa_Recorrencia()
        End If
        ' The success alert also appears when Processa_Recorrencia stopped early because the
        ' recurrence value was invalid.
        mPNAlert.ShowAlert("Recorrência processada", PNAlertType.Success, "")
    End Sub
    Private Sub Processa_Recorrencia()
        ' The recurrence value is a number of days added to each sale's date below, so a
        ' non-numeric value stops the run before any card is written.
        If Not IsNumeric(txtRecorrencia.Text) Then
            mPNAlert.ShowAlert("Valor da recorrência inválido.", PNAlertType.Error, "")
            Exit Sub
        End If

        Dim vlSQLText As String
        Dim vlSQLTables As String
        Dim vlSQLCondition As String
        Dim vlJoins As String
        ' Sale items point to their header through Id_Referencia in the form "OPC-" plus the
        ' header Id. The second join adds the seller's name.
        vlJoins = "LEFT JOIN opinternac ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id) "
        vlJoins &= "LEFT JOIN usuarios ON opinternac.codigovendedor = usuarios.codigo "

        ' Only operations of type VND that contain the loaded product are selected.
        vlSQLCondition = " Where opinternac.CodigoTipoOp = 'VND' and opinternai.CodigoProduto = '" & Replace(Replace(txtCodigoProduto.Text, "\", "\\"), "'", "''") & "'"

        vlSQLText = "SELECT opinternac.DataOperacao, opinternac.CodigoCliente, opinternac.NomeCliente, opinternai.*, usuarios.nome as NVendedor "
        vlSQLText &= "FROM opinternai "
        vlSQLText &= vlJoins & vlSQLCondition

        Dim vlTable As DataTable = vlADOCom.FillTable(vlSQLText)
        For I As Integer = 0 To vlTable.Rows.Count - 1
            Dim varID As String = vlTable.Rows(I)("Id")
            Dim vlCartao As New cTarefas.Cartao
            lblTitulo.Text = "Processando... " & vlTable.Rows(I)("DataOperacao")
            Application.DoEvents()

            ' Each sale item gets one card, keyed "VDI-" plus the item Id, so running this again
            ' targets the same reference.
            vlCartao.Id_Referencia = "VDI-" & varID
            If vlCartao.Id_Referencia = "VDI-48" Then
                Beep()
            End If
            ' Reminder date is the operation date plus the recurrence days, e.g. 30 gives a
            ' reminder 30 days after the sale.
            vlCartao.LembrarEm = CDate(vlTable.Rows(I)("DataOperacao")).AddDays(txtRecorrencia.Text)
            vlCartao.Fase = "Aberta"
            vlCartao.Titulo = "Venda Recorrente"

            vlCartao.Descricao = "Entrar em contato com : " & vlTable.Rows(I)("CodigoCliente") & " - " & vlTable.Rows(I)("NomeCliente")
            vlCartao.Descricao &= " referente a venda de : " & txtCodigoProduto.Text & " - " & txtDescricao.Text & " (" & vlTable.Rows(I)("NVendedor") & ")"

            Call cTarefas.Atualiza_Tarefa(vlCartao, vlADOCom)
            ' When the save returns an Id, every other card with the same reference is moved to
            ' phase 'ExcUpdate', so only the card just saved keeps its phase.
            If Not vlCartao.Id = "" Then
                vlADOCom.Comando_SQL("Update tarefa_cartao Set Fase = 'ExcUpdate' Where id_referencia = '" & vlCartao.Id_Referencia & "' and Id <> '" & vlCartao.Id & "' ", False)
            End If
        Next
        ' The title showed progress during the loop and is reset once every row has been handled.
        lblTitulo.Text = "Cadastro de Produtos"
    End Sub
End Class
