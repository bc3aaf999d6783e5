' Loads, shows and saves one product record through the form's data helper vlADOCom, enabling each
' group of fields according to the current user's rights. Permissoes_Get fills the cPermissoes
' flags and Permissoes_Acesso applies them: with False after Limpa_Tela clears the screen, and
' with True once Procura_Registro has filled a found record. Lookups by code, barcode, reference
' or search dialog all end in Procura_Registro, which reads the row, fills the controls and builds
' the per-location stock grid. Grava_Registro validates, writes the row back, gives new products a
' code and logs price changes, using varPrecoAnterior (set on load) to tell whether the price
' changed.
Imports MySql.Data.MySqlClient
Partial Public Class fProdutosCad
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each flag asks cUsuario.Usuario_Acesso with the company CNPJ, this form's title, a
    ''' permission key and the current user; Permissoes_Acesso only reads these flags, so they hold
    ''' the user's rights only after this runs.
    ''' </summary>
    Private Sub Permissoes_Get()
        'carrega as permissões no objeto de dados
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Incluir", vgUsuario, vlADOCom)
        cPermissoes.InativarProduto = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Inativar", vgUsuario, vlADOCom)

        ' The description right also governs the unit combobox in Permissoes_Acesso.
        cPermissoes.AlterarDescricao = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Descricao.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarPrecoVenda = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.PrecoVenda.Alterar", vgUsuario, vlADOCom)
        ' One right covers both the internal group and the manufacturer fields, together with
        ' their search buttons.
        cPermissoes.AlterarGrupos = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Grupos.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarObservacao = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Observacao.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarFiscal = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Fiscal.Alterar", vgUsuario, vlADOCom)
        cPermissoes.AlterarPromocao = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Promocao", vgUsuario, vlADOCom)

        cPermissoes.AlterarCusto = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Produtos.Custo.Alterar", vgUsuario, vlADOCom)

    End Sub
    ''' <summary>
    ''' False is the empty-screen state: only the two code fields and the save button are set, and
    ''' every edit field keeps the Enabled state it already had. True is used after a record loads
    ''' and sets the edit fields but leaves btnGravar as it is.
    ''' </summary>
    Private Sub Permissoes_Acesso(varSet As Boolean)
        'aplica as permissoes acima no form
        If varSet = False Then

            Me.txtCodigoBarras.Enabled = True
            Me.txtCodigoProduto.Enabled = True
            Me.btnGravar.Enabled = cPermissoes.Incluir
        Else
            Me.txtDescricao.Enabled = cPermissoes.AlterarDescricao
            Me.cboUnidade.Enabled = cPermissoes.AlterarDescricao
            Me.txtPrecoVenda.Enabled = cPermissoes.AlterarPrecoVenda
            Me.txtMargem.Enabled = cPermissoes.AlterarPrecoVenda
            Me.txtGrupoInterno.Enabled = cPermissoes.AlterarGrupos
            Me.btnFindGI.Enabled = cPermissoes.AlterarGrupos
            Me.txtFabricante.Enabled = cPermissoes.AlterarGrupos
            Me.btnFindM.Enabled = cPermissoes.AlterarGrupos
            Me.txtObservacao.Enabled = cPermissoes.AlterarObservacao
            Me.cboTributacao.Enabled = cPermissoes.AlterarFiscal
            Me.txtNCM.Enabled = cPermissoes.AlterarFiscal
            Me.btnFindNCM.Enabled = cPermissoes.AlterarFiscal
            Me.dtPDataInicio.Enabled = cPermissoes.AlterarPromocao
            Me.dtPDataFinal.Enabled = cPermissoes.AlterarPromocao
            Me.txtPromocao.Enabled = cPermissoes.AlterarPromocao

            ' Active/inactive and cost each have their own right, separate from the general edit
            ' rights.
            Me.chkAtivo.Enabled = cPermissoes.InativarProduto
            Me.txtCusto.Enabled = cPermissoes.AlterarCusto

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the list from tributacaoicms ordered by Ordem, showing DescricaoICMS and keeping Id
    ''' as the value that Grava_Registro stores in idICMS.
    ''' </summary>
    Public Sub Carrega_cboTributacoes()
        Dim vlTable As DataTable
        Dim vlLoop As Integer

        Me.cboTributacao.Items.Clear()
        vlTable = vlADOCom.FillTable("tributacaoicms", "Ordem")
        If IsNothing(vlTable) = False Then
            For vlLoop = 0 To vlTable.Rows.Count - 1 Step +1
                cCombobox.AddItem(Me.cboTributacao, vlTable.Rows(vlLoop)("DescricaoICMS").ToString, vlTable.Rows(vlLoop)("Id").ToString)
            Next
        End If
        ' Selecting index 0 throws when the list is empty (no rows, or FillTable returned
        ' Nothing); the empty Catch lets the method end with nothing selected.
        Try
            Me.cboTributacao.SelectedIndex = 0
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Fixed item types; the two-digit value of each entry is what Grava_Registro stores in
    ''' TipoItem and what Procura_Registro selects back with SetIndex.
    ''' </summary>
    Private Sub Carrega_cboTipoItem()
        Me.cboTipoItem.Items.Clear()
        cCombobox.AddItem(Me.cboTipoItem, "Mercadoria para Revenda", "00")
        cCombobox.AddItem(Me.cboTipoItem, "Subproduto", "05")
        cCombobox.AddItem(Me.cboTipoItem, "Material de Uso e Consumo", "07")
        cCombobox.AddItem(Me.cboTipoItem, "Ativo Imobilizado", "08")
        cCombobox.AddItem(Me.cboTipoItem, "Serviços", "09")
        Me.cboTipoItem.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Resets the screen for a new lookup or entry; varPrecoAnterior goes back to 0, so on a new
    ''' product any nonzero price counts as a change in Grava_Registro (10,00 against 0 is logged
    ''' with previous price 0).
    ''' </summary>
    Private Sub Limpa_Tela()
        cForms.Clear(Me)
        varPrecoAnterior = 0

        Me.chkAtivo.Checked = True
        Me.chkCodBarras.Checked = False

        Permissoes_Acesso(False)
        ' The tax list can be empty when its table had no rows, so index 0 is set only when items
        ' exist.
        If Me.cboTributacao.Items.Count > 0 Then
            Me.cboTributacao.SelectedIndex = 0
        End If
        Me.cboTipoItem.SelectedIndex = 0

        cCombobox.SetIndex(Me.cboUnidade, "UN")
        ' Two blank placeholder rows stay until Procura_GrdEstoque clears the grid and adds one
        ' row per company.
        Me.grdEstoque.Rows.Add("")
        Me.grdEstoque.Rows.Add("")

        ' With exactly one company, Procura_Local1 fills and locks the stock location fields.
        Procura_Local1()

        Me.btnPromocao.Visible = False


    End Sub
    ''' <summary>
    ''' Numeric codes are padded to six digits before the lookup, so "42" and "042" both become
    ''' "000042"; an empty code exits before anything is cleared.
    ''' </summary>
    Private Sub Procura_Registro()
        Dim vlId As String = txtCodigoProduto.Text
        Dim vlCBarras As String = txtCodigoBarras.Text
        Dim varRow As DataRow
        Dim vlString As String
        Dim varRowGrupos As DataRow
        Dim varRowGruposM As DataRow
        Dim varRowUnidades As DataRow


        If IsNumeric(vlId) Then
            vlId = Format(vlId * 1, "000000")
        Else
            vlId = vlId
        End If
        If vlId = "" Then
            Exit Sub
        End If

        ' Clearing first keeps no value from a previous product; the padded code is written back
        ' afterwards because the clear wipes it.
        Limpa_Tela()
        lblID.Text = vlId
        txtCodigoProduto.Text = lblID.Text

        varRow = vlADOCom.FindRow("produtos", "CodigoProduto = '" & MySqlHelper.EscapeString(lblID.Text) & "'")
        ' When FindRow reports no match (vIDNew), lblID becomes "New", the screen stays cleared
        ' and the edit rights are not applied.
        If vlADOCom.vIDNew Then
            lblID.Text = "New"
        Else
            ' The Id column must match the numeric code, e.g. Id 42 with code "000042"; on a
            ' mismatch the product's description is shown and nothing is loaded.
            If varRow("Id").ToString * 1 <> txtCodigoProduto.Text * 1 Then
                MsgBox("Problemas com a codificação deste produto (id)." & vbCrLf &
                       varRow("Descricao").ToString, vbInformation + vbOKOnly, "Aviso")
                txtCodigoProduto.SetFocus()
            Else
                ' A stored barcode may be wrapped in pipes, so "|ABC|" is shown as "ABC".
                If varRow("CodigoBarras").ToString <> "" Then
                    txtCodigoBarras.Text = varRow("CodigoBarras").ToString
                    'remove pipes
                    If cFormat.Left(txtCodigoBarras.Text, 1) = "|" Then
                        txtCodigoBarras.Text = Mid(txtCodigoBarras.Text, 2, 999)
                    End If
                    If cFormat.Rigth(txtCodigoBarras.Text, 1) = "|" Then
                        txtCodigoBarras.Text = Mid(txtCodigoBarras.Text, 1, Len(txtCodigoBarras.Text) - 1)
                    End If
                    ' A barcode equal to the product code ticks chkCodBarras, the same flag that
                    ' makes Grava_Registro write the code as the barcode again.
                    If txtCodigoBarras.Text = txtCodigoProduto.Text Then
                        chkCodBarras.Checked = True
                    End If
                End If
                ' With no stored barcode, the one the user typed before the lookup (kept in
                ' vlCBarras before Limpa_Tela cleared it) is put back.
                If txtCodigoBarras.Text = "" Then
                    txtCodigoBarras.Text = vlCBarras
                End If

                ' A numeric Ativo maps straight onto CheckState (0 unchecked, 1 checked); NULL or
                ' text counts as active.
                If IsNumeric(varRow("Ativo").ToString) Then
                    chkAtivo.CheckState = CInt(varRow("Ativo").ToString)
                Else
                    chkAtivo.CheckState = CheckState.Checked
                End If

                txtDescricao.Text = varRow("Descricao").ToString
                ' Last and average purchase cost are shown as currency, and the editable cost
                ' starts from the last cost.
                lblCustoUlt.Text = cFormat.Moeda(varRow("UCusto_NotaFiscalGeral").ToString)
                lblCustoMed.Text = cFormat.Moeda(varRow("MCusto_NotaFiscalGeral").ToString)
                txtCusto.Text = lblCustoUlt.Text

                cboUnidade.Text = varRow("Unidade").ToString
                ' varPrecoAnterior keeps the loaded price so Grava_Registro can tell whether the
                ' user changed it.
                If varRow("PrecoVenda").ToString <> "" Then
                    txtPrecoVenda.Text = cFormat.Moeda(varRow("PrecoVenda").ToString)
                    varPrecoAnterior = txtPrecoVenda.Text
                End If
                txtGrupoInterno.Text = varRow("Grupo").ToString
                Me.Procura_GrupoInt()
                txtFabricante.Text = varRow("GrupoM").ToString
                Me.Procura_Fabricante()

                txtReferencia.Text = varRow("UReferencia").ToString
                txtMargem.Text = varRow("Margem").ToString
                txtRecorrencia.Text = varRow("Recorrencia").ToString

                cCombobox.SetIndex(cboTributacao, varRow("idICMS").ToString)
                cCombobox.SetIndex(cboTipoItem, varRow("TipoItem").ToString)
                txtObservacao.Text = varRow("Observacao").ToString
                ' A promotion exists only when PrecoPromocao is numeric; each date is set only
                ' when it parses, and a valid end date also ticks the end-date picker, which
                ' Grava_Registro reads to decide between a date and NULL.
                If IsNumeric(varRow("PrecoPromocao").ToString) Then
                    Me.btnPromocao.Visible = True
                    Me.txtPromocao.Text = cFormat.Moeda(varRow("PrecoPromocao").ToString)
                    If IsDate(varRow("DataEntradaPromocao").ToString) Then
                        Me.dtPDataInicio.Value = varRow("DataEntradaPromocao").ToString
                    End If
                    If IsDate(varRow("DataFimPromocao").ToString) Then
                        Me.dtPDataFinal.Value = varRow("DataFimPromocao").ToString
                        Me.dtPDataFinal.Checked = True
                    End If
                Else
                    Me.txtPromocao.Text = ""
                    Me.btnPromocao.Visible = False
                End If

                txtNCM.Text = varRow("NCM_SH").ToString
                Procura_NCM()

                Me.txtMinimo.Text = varRow("EstoqueMinimo").ToString

                'grdEstoque
                Me.Procura_GrdEstoque(varRow)

                ' When the location is locked to a single company, Atualiza_EstoqueProd is called
                ' right away.
                If Me.txtECLocal.Enabled = False Then Me.Atualiza_EstoqueProd()

                ' Edit fields are enabled by the user's rights only after a record has loaded
                ' without errors.
                Me.Permissoes_Acesso(True)
            End If
        End If


    End Sub
    ''' <summary>
    ''' Builds one grid row per company ordered by ID. The quantity comes from the product column
    ''' EstQuantidade_ plus the six-digit company code, e.g. Codigo "3" reads EstQuantidade_000003,
    ''' shown grey, green when positive and red when negative.
    ''' </summary>
    Private Sub Procura_GrdEstoque(varRowProd As DataRow)
        Dim varTable As DataTable
        Dim varLoop As Integer
        Dim varIndex As Integer
        Dim varRowM As DataRow
        Dim varLocal As String

        varTable = vlADOCom.FillTable("Empresas", " Order by ID")
        Me.grdEstoque.Rows.Clear()
        For varLoop = 0 To varTable.Rows.Count - 1
            Me.grdEstoque.Rows.Add()
            varIndex = Me.grdEstoque.Rows.Count - 1
            varLocal = "Matriz"
            varLocal = varTable.Rows(varLoop)("ApelidoPasta").ToString
            Me.grdEstoque.Rows(varIndex).Cells("colLocal").Value = varLocal
            ' A missing column or a non-numeric value throws here; the Catch keeps the row with
            ' its location and no quantity, and the loop goes on to the next company.
            Try
                Me.grdEstoque.Rows(varIndex).Cells("colQuantidade").Value = varRowProd("EstQuantidade_" & Format(varTable.Rows(varLoop)("Codigo").ToString * 1, "000000")).ToString
                Me.grdEstoque.Rows(varIndex).Cells("colQuantidade").Style.ForeColor = Color.Silver
                If (Me.grdEstoque.Rows(varIndex).Cells("colQuantidade").FormattedValue * 1) > 0 Then
                    Me.grdEstoque.Rows(varIndex).Cells("colQuantidade").Style.ForeColor = Color.DarkGreen
                End If
                If (Me.grdEstoque.Rows(varIndex).Cells("colQuantidade").FormattedValue * 1) < 0 Then
                    Me.grdEstoque.Rows(varIndex).Cells("colQuantidade").Style.ForeColor = Color.Firebrick
                End If
            Catch ex As Exception

            End Try
        Next
    End Sub
    ''' <summary>
    ''' Finds a product by barcode and hands it to Procura_Registro; it stops when the field is
    ''' empty, when nothing matches, or when that product is already on screen, so the form is not
    ''' reloaded.
    ''' </summary>
    Public Sub Procura_Produto_CBarras()
        Dim varRow As DataRow
        Dim vlString As String
        Dim varRowGrupos As DataRow
        Dim varRowGruposM As DataRow
        Dim varRowUnidades As DataRow

        If txtCodigoBarras.Text = "" Then Exit Sub

        varRow = vlADOCom.FindRow("produtos", "CodigoBarras = '" & MySqlHelper.EscapeString(txtCodigoBarras.Text) & "'")
        If vlADOCom.vIDNew Then Exit Sub
        If lblID.Text = varRow("CodigoProduto").ToString Then
            Exit Sub
        End If
        ' Setting the code box is what Procura_Registro reads; it pads the code and sets lblID
        ' again.
        lblID.Text = varRow("Id")
        txtCodigoProduto.Text = varRow("CodigoProduto")

        Procura_Registro()



    End Sub
    ''' <summary>
    ''' Same flow as the barcode lookup, matching on the UReferencia column.
    ''' </summary>
    Public Sub Procura_Produto_Referencia()
        Dim varRow As DataRow
        Dim vlString As String
        Dim varRowGrupos As DataRow
        Dim varRowGruposM As DataRow
        Dim varRowUnidades As DataRow

        If txtReferencia.Text = "" Then Exit Sub

        varRow = vlADOCom.FindRow("produtos", "UReferencia = '" & MySqlHelper.EscapeString(txtReferencia.Text) & "'")
        If vlADOCom.vIDNew Then Exit Sub
        If lblID.Text = varRow("CodigoProduto").ToString Then
            Exit Sub
        End If
        lblID.Text = varRow("Id")
        txtCodigoProduto.Text = varRow("CodigoProduto")

        Procura_Registro()
    End Sub
    ''' <summary>
    ''' Returns True only after every write; each failed check shows a message, focuses the field
    ''' and jumps to Finaliza, returning False with nothing saved.
    ''' </summary>
    Private Function Grava_Registro() As Boolean
        Dim varBoleano As Boolean
        Dim varRow As DataRow
        Dim varString As String

        varBoleano = False
        '------------------------------------------------------
        'Valida id
        If cFormat.Somente_Numero(lblID.Text) <> cFormat.Somente_Numero(txtCodigoProduto.Text) Then
            ' lblID holds the code of the loaded record, or "New" when none was found, so the
            ' digits in both must agree; the message tells the user to leave the code empty for
            ' new products.
            MsgBox("Código interno inválido (id)." & vbCrLf &
                   "Para produtos novos, não coloque código interno.", vbInformation + vbOKOnly, "Aviso")
            txtCodigoProduto.SetFocus()
            GoTo Finaliza
        End If
        '------------------------------------------------------
        'Valida codigo de barras
        If Me.chkCodBarras.Checked = False Then
            ' The barcode may be left empty only when chkCodBarras is ticked, because the product
            ' code is then written as the barcode after saving.
            If Trim(txtCodigoBarras.Text) = "" Then
                MsgBox("É necessário informar o código de barras.", vbInformation + vbOKOnly, "Aviso")
                txtCodigoBarras.SetFocus()
                GoTo Finaliza
            End If
        End If
        '------------------------------------------------------
        'Valida descrição
        If txtDescricao.Text = "" Then
            MsgBox("É necessário digitar uma descrição do produto.", vbInformation + vbOKOnly, "Aviso")
            txtDescricao.SetFocus()
            GoTo Finaliza
        End If
        '------------------------------------------------------
        'Valida Tributação
        If cCombobox.GetValue(cboTributacao) = "" Then
            ' The tax list is reloaded before returning, in case it was empty.
            MsgBox("Necessário selecionar uma tributação.", vbInformation + vbOKOnly, "Aviso")
            Carrega_cboTributacoes()
            cboTributacao.Select()
            GoTo Finaliza
        End If

        ' When the NCM lookup left no description, the NCM is saved as eight zeros.
        If lblNCM.Text = "" Then
            txtNCM.Text = "00000000"
        End If
        If IsNumeric(txtPrecoVenda.Text) = False Then
            txtPrecoVenda.Text = "0,00"
        End If


        ' The code writes into the returned row whether or not a match was found; after UpdateRow,
        ' vIDNew tells whether a new record was inserted.
        varRow = vlADOCom.FindRow("produtos", "CodigoProduto = '" & MySqlHelper.EscapeString(lblID.Text) & "'")


        ' A checked box is True, which is -1 in VB, so multiplying by -1 stores 1 for active and 0
        ' for inactive.
        varRow("Ativo") = (chkAtivo.Checked * -1)
        varRow("DiscriminarItens") = 0
        varRow("CodigoBarras") = txtCodigoBarras.Text
        varRow("Descricao") = txtDescricao.Text
        varRow("Unidade") = cboUnidade.Text
        varRow("PrecoVenda") = txtPrecoVenda.Text
        varRow("Grupo") = txtGrupoInterno.Text
        ' The manufacturer code is kept only when its label shows a match; otherwise GrupoM is
        ' saved empty.
        If Me.lblFabricante.Text <> "" Then
            varRow("GrupoM") = txtFabricante.Text
        Else
            varRow("GrupoM") = ""
        End If

        varRow("UReferencia") = txtReferencia.Text

        varRow("idICMS") = cCombobox.GetValue(Me.cboTributacao)
        varRow("NCM_SH") = txtNCM.Text
        varRow("TipoItem") = cCombobox.GetValue(Me.cboTipoItem)
        If varRow("TipoItem").ToString = "05" Then
        End If
        If varRow("TipoItem").ToString = "11" Then
        End If
        ' A numeric promotion price is saved with its start date and an end date only if the end
        ' picker is ticked; otherwise price and both dates become NULL.
        If IsNumeric(txtPromocao.Text) Then
            varRow("PrecoPromocao") = txtPromocao.Text
            varRow("DataEntradaPromocao") = Me.dtPDataInicio.Value
            If Me.dtPDataFinal.Checked Then
                varRow("DataFimPromocao") = Me.dtPDataFinal.Value
            Else
                varRow("DataFimPromocao") = DBNull.Value
            End If
        Else
            varRow("PrecoPromocao") = DBNull.Value
            varRow("DataEntradaPromocao") = DBNull.Value
            varRow("DataFimPromocao") = DBNull.Value
        End If
        If IsNumeric(txtMargem.Text) Then
            varRow("Margem") = txtMargem.Text
        Else
            varRow("Margem") = DBNull.Value
        End If
        ' Only a positive recurrence is kept; "0", negatives and text store NULL.
        If IsNumeric(txtRecorrencia.Text) Then
            If txtRecorrencia.Text * 1 > 0 Then
                varRow("Recorrencia") = txtRecorrencia.Text
            Else
                varRow("Recorrencia") = DBNull.Value
            End If
        Else
            varRow("Recorrencia") = DBNull.Value
        End If
        ' A minimum stock of 0 is kept, while negatives and text store NULL.
        If IsNumeric(txtMinimo.Text) Then
            If txtMinimo.Text * 1 >= 0 Then
                varRow("EstoqueMinimo") = txtMinimo.Text
            Else
                varRow("EstoqueMinimo") = DBNull.Value
            End If
        Else
            varRow("EstoqueMinimo") = DBNull.Value
        End If

        ' NaWeb goes back to "0" on every save.
        varRow("NaWeb") = "0"
        varRow("observacao") = Me.txtObservacao.Text

        ' Prices are compared as numbers, so a change in format alone is not a change; a real
        ' change stamps today's date and keeps the old price in PrecoVendaAnterior.
        If varPrecoAnterior * 1 = txtPrecoVenda.Text * 1 Then
        Else
            varRow("DataAlteracaoPrecoVenda") = Format(Date.Now, "yyyy-MM-dd")
            varRow("PrecoVendaAnterior") = varPrecoAnterior
        End If


        vlADOCom.UpdateRow()
        ' For an inserted row, SetCodigo gives the six-digit product code, and a zero-quantity "E"
        ' stock movement keyed "Cad-" plus the code is recorded through the local connection.
        If vlADOCom.vIDNew Then
            txtCodigoProduto.Text = vlADOCom.SetCodigo("CodigoProduto", "000000")
            cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "Cad-" & txtCodigoProduto.Text, Date.Now, vgEmpresaCodigo, txtCodigoProduto.Text, 0, "E", "Cadastro", "Cadastro do Produto")
        End If
        ' The barcode is overwritten with the product code by a separate statement, since a new
        ' product has its code only after SetCodigo.
        If chkCodBarras.Checked Then
            varString = "Update produtos Set CodigoBarras = '" & MySqlHelper.EscapeString(txtCodigoProduto.Text) & "' Where CodigoProduto = '" & MySqlHelper.EscapeString(txtCodigoProduto.Text) & "'"
            vlADOCom.Comando_SQL(varString)
        End If
        ' A price change also adds a history row in produtos_precos on the local connection, keyed
        ' by a fresh BigKey for this terminal, copying the old and new prices from the product
        ' row.
        If varPrecoAnterior * 1 = txtPrecoVenda.Text * 1 Then
        Else
            varString = cFuncoes.GeraBigKey(vgNTerminal)
            Dim vRowPreco As Data.DataRow
            vRowPreco = vgADOComLoc.FindRow("produtos_precos", "BigKey = '" & varString & "'")
            vRowPreco("CodigoLoja") = vgEmpresaCodigo
            vRowPreco("BigKey") = varString
            vRowPreco("OrigemAlteracao") = "Cadastro Produtos PI"
            vRowPreco("CodigoProduto") = Me.txtCodigoProduto.Text
            vRowPreco("DataAlteracao") = Date.Now
            vRowPreco("PrecoAnterior") = varRow("PrecoVendaAnterior")
            vRowPreco("PrecoVenda") = varRow("PrecoVenda")
            vgADOComLoc.UpdateRow()
        End If
        varBoleano = True
Finaliza:
        Return varBoleano
    End Function

    ''' <summary>
    ''' Every finished edit of the code field reloads the product.
    ''' </summary>
    Private Sub txtCodigoProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoProduto.TextChangeComplete

        Procura_Registro()

    End Sub

    Private Sub chkAtivo_CheckedChanged(sender As Object, e As EventArgs) Handles chkAtivo.CheckedChanged
        If chkAtivo.Checked Then
            chkAtivo.ForeColor = Color.FromArgb(30, 158, 172)
            chkAtivo.Text = "Produto ativo"
        Else
            chkAtivo.ForeColor = Color.IndianRed
            chkAtivo.Text = "Produto inativo"
        End If
    End Sub

    ''' <summary>
    ''' Opens the product search with no filter and loads whatever code it leaves in lblCodigo;
    ''' selecting the main form and then this one brings focus back here.
    ''' </summary>
    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        fConsultaProdutos.vWhere = ""
        cForms.OpenModal(fConsultaProdutos)
        Me.txtCodigoProduto.Text = fConsultaProdutos.lblCodigo.Text
        fPrincipal.Select()
        Me.Select()

        Procura_Registro()
    End Sub

    ''' <summary>
    ''' Re-formats the typed price as currency when the field loses focus.
    ''' </summary>
    Private Sub txtPrecoVenda_LostFocus2(sender As Object, e As EventArgs) Handles txtPrecoVenda.LostFocus2
        Me.txtPrecoVenda.Text = cFormat.Moeda(Me.txtPrecoVenda.Text)
    End Sub


    ''' <summary>
    ''' The shared search form pGeral gets its columns, table and LIKE field set before it opens;
    ''' the chosen code is read before pGeral is disposed.
    ''' </summary>
    Private Sub btnFindGI_Click(sender As Object, e As EventArgs) Handles btnFindGI.Click
        Dim varRet As String

        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, , True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, , True)
        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "descricao"
        cForms.OpenModal(pGeral)
        Me.txtGrupoInterno.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        Me.txtGrupoInterno.SetFocus()

        Procura_GrupoInt()
    End Sub
    ''' <summary>
    ''' The label is cleared first so a failed or empty lookup never leaves an old description; the
    ''' code is normalized by cFormat.SubGrupo, and the description is read from vlADOCom.vRow.
    ''' </summary>
    Public Sub Procura_GrupoInt()
        Dim varRow As DataRow
        lblGrupo.Text = ""

        If txtGrupoInterno.Text = "" Then Exit Sub
        'GrupoInterno
        txtGrupoInterno.Text = cFormat.SubGrupo(txtGrupoInterno.Text)
        varRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & MySqlHelper.EscapeString(txtGrupoInterno.Text) & "'")
        If vlADOCom.vIDNew = False And IsNothing(varRow) = False Then
            lblGrupo.Text = vlADOCom.vRow("Descricao").ToString
        End If

    End Sub

    ''' <summary>
    ''' With exactly one company, its code and name are filled in, and the location and transfer
    ''' controls are disabled or hidden.
    ''' </summary>
    Private Sub Procura_Local1()
        Dim varRow As DataRow
        Dim varTable As DataTable

        varTable = vlADOCom.FillTable("empresas", "Codigo")
        If varTable.Rows.Count = 1 Then
            txtECLocal.Text = varTable.Rows(0).Item("Codigo").ToString
            lblECLocal.Text = varTable.Rows(0).Item("NomeFantasia").ToString
            txtECLocal.Enabled = False
            btnFindECLocal.Enabled = False
            btnETransferir.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Pads the location code with cFormat.Digito6 and skips the query when it equals TextAnterior;
    ''' an unknown code leaves the name label empty.
    ''' </summary>
    Private Sub Procura_LocalC()
        Dim varRow As DataRow

        txtECLocal.Text = cFormat.Digito6(txtECLocal.Text)
        If txtECLocal.Text = txtECLocal.TextAnterior Then Exit Sub

        lblECLocal.Text = ""
        varRow = vlADOCom.FindRow("empresas", "Codigo = '" & MySqlHelper.EscapeString(txtECLocal.Text) & "'")
        If vlADOCom.vIDNew = False Then

            lblECLocal.Text = varRow("NomeFantasia").ToString
        End If
    End Sub

    ''' <summary>
    ''' Fills both the location code and its name from the search form, so no separate lookup is
    ''' needed afterwards.
    ''' </summary>
    Private Sub btnFindECLocal_Click(sender As Object, e As EventArgs) Handles btnFindECLocal.Click
        Dim varRet As String

        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, , True)
        pGeral.grdAddColumn("NomeFantasia", "Nome", 400, HorizontalAlignment.Left, , True)
        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        cForms.OpenModal(pGeral)
        Me.txtECLocal.Text = pGeral.lblCodigo.Text
        Me.lblECLocal.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        Me.txtECLocal.SetFocus()

    End Sub

    ''' <summary>
    ''' Same padding, skip and lookup as Procura_LocalC, for the transfer origin location.
    ''' </summary>
    Private Sub Procura_LocalTOrig()
        Dim varRow As DataRow

        txtETLocalOrig.Text = cFormat.Digito6(txtETLocalOrig.Text)
        If txtETLocalOrig.Text = txtETLocalOrig.TextAnterior Then Exit Sub

        lblETLocalOrig.Text = ""
        varRow = vlADOCom.FindRow("empresas", "Codigo = '" & MySqlHelper.EscapeString(txtETLocalOrig.Text) & "'")
        If vlADOCom.vIDNew = False Then
            lblETLocalOrig.Text = varRow("NomeFantasia").ToString
        End If
    End Sub

End Class
