Imports SolviVo.mForms

Partial Public Class fProdutosS21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation comes first. The product row is written next, then a new product gets its code
    ''' and an opening stock movement, then the barcode may be replaced, and finally a price-history
    ''' row is added when the price changed. The function returns True only after all of these
    ''' steps. Every early exit leaves it False, which btnGravar_Click uses to keep the screen
    ''' filled.
    ''' </summary>
    Private Function Grava_Registro() As Boolean
        Grava_Registro = False
        ' The row written further down is found through lblID, so the typed code must hold the
        ' same digits as the loaded one. This stops one product's data from being saved over
        ' another.
        If cFormat.Somente_Numero(lblID.Text, "") <> cFormat.Somente_Numero(txtCodigoProduto.Text, "") Then
            MsgBox("Código interno inválido (id).", MsgBoxStyle.Information, "Aviso")
            txtCodigoProduto.SetFocus()
            Exit Function
        End If
        ' The barcode is required only when chkCodBarras is unchecked. When it is checked, the
        ' barcode is overwritten with the internal code after the save.
        If chkCodBarras.Checked = False Then
            If Trim(txtCodigoBarras.Text) = "" Then
                MsgBox("É necessário informar o código de barras.", MsgBoxStyle.Information, "Aviso")
                txtCodigoBarras.SetFocus()
                Exit Function
            End If
        End If
        If txtDescricao.Text = "" Then
            MsgBox("É necessário digitar uma descrição do produto.", MsgBoxStyle.Information, "Aviso")
            txtDescricao.SetFocus()
            Exit Function
        End If
        '
        ' --- Tributação
        '
        If cCombobox.GetValue(cboTributacao) = "" Then
            ' The list is reloaded before the user is sent back to pick a taxation entry.
            MsgBox("Necessário selecionar uma tributação.", MsgBoxStyle.Information, "Aviso")
            Carrega_cboTributacoes()
            cboTributacao.Select()
            Exit Function
        End If

        ' An empty lblNCM means no NCM description was found, and the code is then replaced with
        ' "00000000".
        If lblNCM.Text = "" Then txtNCM.Text = "00000000"

        ' A non-numeric price is replaced so that the CDbl comparisons against varPrecoAnterior
        ' further down always get a number.
        If IsNumeric(txtPrecoVenda.Text) = False Then txtPrecoVenda.Text = "0,00"

        Dim vRd As New Random
        ' The key joins yyMMdd, HHmmss, the milliseconds and a random number from 0 to 998.
        ' Neither of the last two is zero-padded, so the length of the key can vary.
        Dim vIdChave As String = Format(DateTime.Now, "yyMMdd") & Format(TimeOfDay, "HHmmss") & DateTime.Now.Millisecond & vRd.Next(0, 999)

        ' The filter matches on lblID. The code treats vIDNew as True when no product matched, and
        ' only then does it give the new row an Id_Chave, so an existing key is never replaced.
        Dim row As DataRow = vlADOCom.FindRow("produtos", "CodigoProduto = '" & lblID.Text & "'")
        If vlADOCom.vIDNew = True Then
            row.Item("Id_Chave") = vIdChave
        End If
        ' A Boolean True converts to -1, so multiplying by -1 stores 1 for an active product and 0
        ' for an inactive one.
        row.Item("Ativo") = (chkAtivo.Checked * -1)
        row.Item("DiscriminarItens") = 0
        ' The barcode is stored between pipes, so "789" becomes "|789|". The update for the
        ' internal-code barcode writes the same form.
        row.Item("CodigoBarras") = "|" & txtCodigoBarras.Text & "|"
        row.Item("Descricao") = txtDescricao.Text
        row.Item("Unidade") = cboUnidade.Text
        row.Item("PrecoVenda") = txtPrecoVenda.Text
        row.Item("Grupo") = txtGrupoInterno.Text
        ' The manufacturer code is kept only when Procura_Fabricante found a description for it.
        If lblFabricante.Text <> "" Then
            row.Item("GrupoM") = txtFabricante.Text
        Else
            row.Item("GrupoM") = ""
        End If
        row.Item("GrupoF") = cCombobox.GetValue(cboTributacao)
        row.Item("NCM_SH") = txtNCM.Text
        row.Item("TributacaoIndividual") = "0"
        row.Item("TipoItem") = "00"
        If row.Item("TipoItem").ToString = "05" Then
        End If
        '
        ' --- Tipo do Item = Materia Prima / Embalagem
        '
        If row.Item("TipoItem").ToString = "11" Then
        End If
        ' A numeric promotion price stores the start date, and also the end date if its picker is
        ' checked; an unchecked picker leaves the end as NULL. A non-numeric price clears all
        ' three promotion columns.
        If IsNumeric(txtPromocao.Text) = True Then
            row.Item("PrecoPromocao") = txtPromocao.Text
            row.Item("DataEntradaPromocao") = dtPDataInicio.Value
            If dtPDataFinal.Checked = True Then
                row.Item("DataFimPromocao") = dtPDataFinal.Value
            Else
                row.Item("DataFimPromocao") = DBNull.Value
            End If
        Else
            row.Item("PrecoPromocao") = DBNull.Value
            row.Item("DataEntradaPromocao") = DBNull.Value
            row.Item("DataFimPromocao") = DBNull.Value
        End If
        ' A margin that is not numeric is stored as NULL, not 0.
        If IsNumeric(txtMargem.Text) = True Then
            row.Item("Margem") = txtMargem.Text
        Else
            row.Item("Margem") = DBNull.Value
        End If
        row.Item("NaWeb") = "0"
        row.Item("observacao") = txtObservacao.Text
        '
        ' --- PrecoVenda 
        '
        If Not (varPrecoAnterior * 1) = (CDbl(txtPrecoVenda.Text) * 1) Then
            ' These columns are set only when the price differs from varPrecoAnterior. For
            ' example, with a previous price of 10 and a new price of 12.5, the change date and
            ' PrecoVendaAnterior = 10 are written.
            row.Item("Data_Alteracao_PrecoVenda") = Format(DateTime.Now, "yyyy-MM-dd")
            row.Item("PrecoVendaAnterior") = varPrecoAnterior
        End If
        ' The row is written before a new product receives its code, so the code step below
        ' depends on this write having run.
        vlADOCom.UpdateRow(Nothing)

        If vlADOCom.vIDNew = True Then
            ' The code assigned to a new product goes into txtCodigoProduto. The opening movement,
            ' the barcode update and the price-history row all read it from there, so this step
            ' must come before them.
            txtCodigoProduto.Text = vlADOCom.SetCodigo("CodigoProduto", "000000")
            ' A new product gets a zero-quantity entry ("E") at vgEmpresaCodigo. Its reference is
            ' "Cad-" plus the code, so code 000045 gives "Cad-000045".
            Call cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "Cad-" & txtCodigoProduto.Text, Date.Now, vgEmpresaCodigo, txtCodigoProduto.Text, 0, "E", "Cadastro", "Cadastro do Produto", 0)
        End If

        '
        ' --- Atualização Codigo de Barras, se estiver marcado para utilizar o Codigo Interno.
        '
        If chkCodBarras.Checked = True Then
            ' This runs after the save, so a new product already has its code when its digits are
            ' written as the barcode between pipes.
            Call vlADOCom.Comando_SQL("Update produtos Set CodigoBarras = '|" & cFormat.Somente_Numero(txtCodigoProduto.Text, "") & "|' Where CodigoProduto = '" & cFormat.Somente_Numero(txtCodigoProduto.Text, "") & "'", False)
        End If
        '
        ' --- Grava os novos precos na tabela de precos
        '
        If Not (varPrecoAnterior * 1) = (CDbl(txtPrecoVenda.Text) * 1) Then
            ' The history row is keyed by a new BigKey from the terminal number and is written
            ' through vgADOComLoc, whichever connection vlADOCom points to.
            Dim vNovoBigKey As String = cFuncoes.GeraBigKey(vgNTerminal)
            Dim rowP As DataRow = vgADOComLoc.FindRow("produtos_precos", "BigKey = '" & vNovoBigKey & "'")
            rowP.Item("CodigoLoja") = vgEmpresaCodigo
            rowP.Item("BigKey") = vNovoBigKey
            rowP.Item("OrigemAlteracao") = "Cadastro Produtos PI"
            rowP.Item("CodigoProduto") = txtCodigoProduto.Text
            rowP.Item("DataAlteracao") = DateTime.Now
            ' Both prices are copied from the product row set above, so the history matches what
            ' was stored in produtos.
            rowP.Item("PrecoAnterior") = row.Item("PrecoVendaAnterior")
            rowP.Item("PrecoVenda") = row.Item("PrecoVenda")
            vgADOComLoc.UpdateRow(Nothing)
        End If
        ' The function reaches True only after every write above has been issued.
        Grava_Registro = True
    End Function

    Private Sub txtCodigoProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoProduto.TextChangeComplete
        Procura_Registro()
    End Sub
    Private Sub chkAtivo_CheckedChanged(sender As Object, e As EventArgs) Handles chkAtivo.CheckedChanged
        If chkAtivo.Checked = True Then
            chkAtivo.ForeColor = Color.FromArgb(30, 158, 172)
            chkAtivo.Text = "Produto ativo"
        Else
            chkAtivo.ForeColor = Color.IndianRed
            chkAtivo.Text = "Produto inativo"
        End If
    End Sub

    ''' <summary>
    ''' The code picked in the modal query is copied into the code field. Selecting fPrincipal and
    ''' then this form brings focus back here, and the record is then loaded explicitly.
    ''' </summary>
    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        cForms.OpenModal(fConsultaProdutos)
        txtCodigoProduto.Text = fConsultaProdutos.lblCodigo.Text
        fPrincipal.Select()
        Me.Select()
        Call Procura_Registro()
    End Sub
    Private Sub txtPrecoVenda_LostFocus2(sender As Object, e As EventArgs) Handles txtPrecoVenda.LostFocus2
        ' The price is reformatted with Moeda each time the field loses focus.
        txtPrecoVenda.Text = Moeda(txtPrecoVenda.Text, "", -1)
    End Sub

    ''' <summary>
    ''' pGeral is given its columns, table, filter field and order before the search runs and the
    ''' modal opens. It is disposed after its code is read, so the next lookup starts from a new
    ''' default instance with its own columns.
    ''' </summary>
    Private Sub btnFindGI_Click(sender As Object, e As EventArgs) Handles btnFindGI.Click
        '
        ' --- Define as opções de exibição do grid
        '
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        pGeral.vTabela = "produtos_grupos"
        pGeral.vCampoLike = "descricao"
        pGeral.vWhere = " Order by Codigo"
        pGeral.Processa_Pesquisa()
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtGrupoInterno.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtGrupoInterno.SetFocus()
        Call Procura_GrupoInt()
    End Sub
    ''' <summary>
    ''' The label is cleared first, so an empty code leaves no stale description. Both the group
    ''' picker and the field's TextChangeComplete handler call this method.
    ''' </summary>
    Public Sub Procura_GrupoInt()
        lblGrupo.Text = ""
        If txtGrupoInterno.Text = "" Then
            Exit Sub
        End If
        '
        ' --- Ajusta o código
        '
        txtGrupoInterno.Text = SubGrupo(txtGrupoInterno.Text)
        ' The description shown is taken from vlADOCom.vRow after the lookup by the adjusted code.
        Dim row As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & txtGrupoInterno.Text & "'")
        lblGrupo.Text = vlADOCom.vRow.Item("Descricao").ToString
    End Sub

    ''' <summary>
    ''' The code is normalised with Digito6. If it matches TextAnterior, the method exits and the
    ''' label keeps its value. Otherwise the label is cleared and is filled only when the location
    ''' is found, and Verifica_EstoqueCorrigir needs it to be filled.
    ''' </summary>
    Private Sub Procura_LocalC()
        txtECLocal.Text = cFormat.Digito6(txtECLocal.Text)
        If txtECLocal.Text = txtECLocal.TextAnterior Then
            Exit Sub
        End If
        lblECLocal.Text = ""
        Dim row As DataRow = vlADOCom.FindRow("empresas", "Codigo = '" & txtECLocal.Text & "'")
        If vlADOCom.vIDNew = False Then
            lblECLocal.Text = row.Item("NomeFantasia").ToString
        End If
    End Sub
    ''' <summary>
    ''' The picker fills both the code and the name, so the label is set here without a database
    ''' lookup.
    ''' </summary>
    Private Sub btnFindECLocal_Click(sender As Object, e As EventArgs) Handles btnFindECLocal.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("ApelidoPasta", "Local", 200, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome", 200, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        pGeral.Processa_Pesquisa()
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtECLocal.Text = pGeral.lblCodigo.Text
        lblECLocal.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtECLocal.SetFocus()
    End Sub
    ''' <summary>
    ''' This follows the same pattern as Procura_LocalC. Verifica_EstoqueTransf later compares this
    ''' label with the destination label to reject equal locations.
    ''' </summary>
    Private Sub Procura_LocalTOrig()
        txtETLocalOrig.Text = cFormat.Digito6(txtETLocalOrig.Text)
        If txtETLocalOrig.Text = txtETLocalOrig.TextAnterior Then
            Exit Sub
        End If
        lblETLocalOrig.Text = ""
        Dim row As DataRow = vlADOCom.FindRow("empresas", "Codigo = '" & txtETLocalOrig.Text & "'")
        If vlADOCom.vIDNew = False Then
            lblETLocalOrig.Text = row.Item("NomeFantasia").ToString
        End If
    End Sub
    ''' <summary>
    ''' The origin picker works like the location picker, with two columns, and sets the code and
    ''' the label from pGeral.
    ''' </summary>
    Private Sub btnFindETLocalOrig_Click(sender As Object, e As EventArgs) Handles btnFindETLocalOrig.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("NomeFantasia", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtETLocalOrig.Text = pGeral.lblCodigo.Text
        lblETLocalOrig.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtETLocalOrig.SetFocus()
    End Sub
    ''' <summary>
    ''' This is the destination counterpart of Procura_LocalTOrig and fills the label that the
    ''' transfer check reads.
    ''' </summary>
    Private Sub Procura_LocalTDest()
        txtETLocalDest.Text = cFormat.Digito6(txtETLocalDest.Text)
        If txtETLocalDest.Text = txtETLocalDest.TextAnterior Then
            Exit Sub
        End If
        lblETLocalDest.Text = ""
        Dim row As DataRow = vlADOCom.FindRow("empresas", "Codigo = '" & txtETLocalDest.Text & "'")
        If vlADOCom.vIDNew = False Then
            lblETLocalDest.Text = row.Item("NomeFantasia").ToString
        End If
    End Sub
    Private Sub btnFindETLocalDest_Click(sender As Object, e As EventArgs) Handles btnFindETLocalDest.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("NomeFantasia", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtETLocalDest.Text = pGeral.lblCodigo.Text
        lblETLocalDest.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtETLocalDest.SetFocus()
    End Sub

    ''' <summary>
    ''' The code is adjusted with SubGrupo before the unchanged-code check. Verifica_EstoqueBaix
    ''' requires lblEBPlanoContas, so a write-off needs a successful lookup here.
    ''' </summary>
    Private Sub Procura_PlanoContasB()
        '
        ' --- Ajusta o Código
        '
        txtEBPlanoContas.Text = SubGrupo(txtEBPlanoContas.Text)
        If txtEBPlanoContas.Text = txtEBPlanoContas.TextAnterior Then
            Exit Sub
        End If
        lblEBPlanoContas.Text = ""
        Dim row As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & txtEBPlanoContas.Text & "'")
        If vlADOCom.vIDNew = False Then
            lblEBPlanoContas.Text = row.Item("Descricao").ToString
        End If
    End Sub
    ''' <summary>
    ''' The account plan uses its own query form, and its chosen code and description are copied
    ''' back.
    ''' </summary>
    Private Sub btnFindEBPC_Click(sender As Object, e As EventArgs) Handles btnFindEBPC.Click
        cForms.OpenModal(fPlanoContasCons)
        txtEBPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
        lblEBPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        fPlanoContasCons.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBPlanoContas.SetFocus()
    End Sub
    ''' <summary>
    ''' This uses the same lookup pattern for the cost centre that the write-off sends to the cash
    ''' movement.
    ''' </summary>
    Private Sub Procura_CentroCustoB()
        '
        ' --- Ajusta o Código
        '
        txtEBCentroCusto.Text = SubGrupo(txtEBCentroCusto.Text)
        If txtEBCentroCusto.Text = txtEBCentroCusto.TextAnterior Then
            Exit Sub
        End If
        lblEBCentroCusto.Text = ""
        Dim row As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & txtEBCentroCusto.Text & "'")
        If vlADOCom.vIDNew = False Then
            lblEBCentroCusto.Text = row.Item("Descricao").ToString
        End If
    End Sub
    Private Sub btnFindEBCC_Click(sender As Object, e As EventArgs) Handles btnFindEBCC.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Centro Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtEBCentroCusto.Text = pGeral.lblCodigo.Text
        lblEBCentroCusto.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBCentroCusto.SetFocus()
    End Sub
    ''' <summary>
    ''' The cash box code is looked up by CodigoCaixa, not by Codigo.
    ''' </summary>
    Private Sub Procura_CaixaB()
        '
        ' --- Ajusta o Código
        '
        txtEBCaixaInc.Text = SubGrupo(txtEBCaixaInc.Text)
        If txtEBCaixaInc.Text = txtEBCaixaInc.TextAnterior Then
            Exit Sub
        End If
        lblEBCaixaInc.Text = ""
        Dim row As DataRow = vlADOCom.FindRow("caixas", "CodigoCaixa = '" & txtEBCaixaInc.Text & "'")
        If vlADOCom.vIDNew = False Then
            lblEBCaixaInc.Text = row.Item("Descricao").ToString
        End If
    End Sub
    Private Sub btnFindEBCaixaInc_Click(sender As Object, e As EventArgs) Handles btnFindEBCaixaInc.Click
        pGeral.grdAddColumn("CodigoCaixa", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtEBCaixaInc.Text = pGeral.lblCodigo.Text
        lblEBCaixaInc.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBCaixaInc.SetFocus()
    End Sub
    ''' <summary>
    ''' Verifica_EstoqueBaix requires the label filled here.
    ''' </summary>
    Private Sub Procura_LocalB()
        txtEBLocal.Text = cFormat.Digito6(txtEBLocal.Text)
        If txtEBLocal.Text = txtEBLocal.TextAnterior Then
            Exit Sub
        End If
        lblEBLocal.Text = ""
        Dim row As DataRow = vlADOCom.FindRow("empresas", "Codigo = '" & txtEBLocal.Text & "'")
        If vlADOCom.vIDNew = False Then
            lblEBLocal.Text = row.Item("NomeFantasia").ToString
        End If

    End Sub
    Private Sub btnFindEBLocal_Click(sender As Object, e As EventArgs) Handles btnFindEBLocal.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("NomeFantasia", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Locais"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtEBLocal.Text = pGeral.lblCodigo.Text
        lblEBLocal.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBLocal.SetFocus()
    End Sub

    ''' <summary>
    ''' The column name is built from the digits of the location. For example, location digits
    ''' 000002 read EstQuantidade_000002 of the current product. The label is left unchanged when
    ''' there is no table or no row.
    ''' </summary>
    Private Sub Atualiza_EstoqueProd()
        Dim vdt As DataTable = vlADOCom.FillTable("Select EstQuantidade_" & cFormat.Somente_Numero(txtECLocal.Text, "") & " from produtos Where CodigoProduto = '" & cFormat.Somente_Numero(txtCodigoProduto.Text, "") & "'")
        If Not IsNothing(vdt) Then
            If vdt.Rows.Count > 0 Then
                lblECEstoque.Text = vdt.Rows(0)(0).ToString
            End If
        End If
    End Sub
    Private Sub Procura_ProdutoTransf()
    End Sub
    ''' <summary>
    ''' This reads the stock of the origin location into lblETEstoqOrig, using the same column
    ''' pattern.
    ''' </summary>
    Private Sub Atualiza_EstoqueProdTransfOrig()
        Dim vdt As DataTable = vlADOCom.FillTable("Select EstQuantidade_" & cFormat.Somente_Numero(txtETLocalOrig.Text, "") & " From produtos Where CodigoProduto = '" & cFormat.Somente_Numero(txtCodigoProduto.Text, "") & "'")
        If Not IsNothing(vdt) Then
            If vdt.Rows.Count > 0 Then
                lblETEstoqOrig.Text = vdt.Rows(0)(0).ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' This reads the stock of the destination location into lblETEstoqDest.
    ''' </summary>
    Private Sub Atualiza_EstoqueProdTransfDest()
        Dim vdt As DataTable = vlADOCom.FillTable("Select EstQuantidade_" & cFormat.Somente_Numero(txtETLocalDest.Text, "") & " From produtos Where CodigoProduto = '" & cFormat.Somente_Numero(txtCodigoProduto.Text, "") & "'")
        If Not IsNothing(vdt) Then
            If vdt.Rows.Count > 0 Then
                lblETEstoqDest.Text = vdt.Rows(0)(0).ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' The stock label defaults to "0". When the stored quantity is not numeric, that location's
    ''' column is set to '0' in every product row where it is NULL. The last cost is then formatted
    ''' with a default of "0,00" into lblEBCusto, which the write-off requires to be numeric and
    ''' multiplies by the quantity.
    ''' </summary>
    Private Sub Atualiza_EstoqueProdBaix()
        Dim vdt As DataTable = vlADOCom.FillTable("Select EstQuantidade_" & cFormat.Somente_Numero(txtEBLocal.Text, "") & ", UCusto_NotaFiscalGeral From produtos Where CodigoProduto = '" & cFormat.Somente_Numero(txtCodigoProduto.Text, "") & "'")
        If Not IsNothing(vdt) Then
            If vdt.Rows.Count > 0 Then
                lblEBEstoqueA.Text = "0"
                If IsNumeric(vdt.Rows(0)(0)) = True Then
                    'Quantidades
                    lblEBEstoqueA.Text = CStr(vdt.Rows(0)(0))
                Else
                    Call vlADOCom.Comando_SQL("Update produtos set EstQuantidade_" & cFormat.Somente_Numero(txtEBLocal.Text, "") & " = '0' where EstQuantidade_" & cFormat.Somente_Numero(txtEBLocal.Text, "") & " is null ", False)
                End If
                lblEBCusto.Text = Moeda(vdt.Rows(0)("UCusto_NotaFiscalGeral").ToString, "0,00", -1)
            End If
        End If
    End Sub
    Private Sub txtFabricante_LostFocus2(sender As Object, e As EventArgs) Handles txtFabricante.LostFocus2
        Procura_Fabricante()
    End Sub
    Private Sub btnFindM_Click(sender As Object, e As EventArgs) Handles btnFindM.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.lblTitulo.Text = "Pesquisa de Marcas"
        pGeral.vTabela = "fabricantes"
        pGeral.vCampoLike = "descricao"
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtFabricante.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtFabricante.SetFocus()
        Call Procura_Fabricante()
    End Sub
    ''' <summary>
    ''' The label is cleared first. Grava_Registro stores the manufacturer only when this label ends
    ''' up filled.
    ''' </summary>
    Public Sub Procura_Fabricante()
        lblFabricante.Text = ""
        If txtFabricante.Text = "" Then
            Exit Sub
        End If
        '
        ' --- Ajusta o código
        '
        txtFabricante.Text = SubGrupo(txtFabricante.Text)
        Dim row As DataRow = vlADOCom.FindRow("fabricantes", "Codigo = '" & txtFabricante.Text & "'")
        lblFabricante.Text = vlADOCom.vRow.Item("Descricao").ToString
    End Sub
    Private Sub txtNCM_LostFocus2(sender As Object, e As EventArgs) Handles txtNCM.LostFocus2
        Procura_NCM()
    End Sub
    Private Sub btnFindNCM_Click(sender As Object, e As EventArgs) Handles btnFindNCM.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True) ' Column Name, Column Title, Column Width, Column HorizontalAlignment, Default Value, Loading Data Option
        pGeral.lblTitulo.Text = "Pesquisa de NCM's"
        pGeral.vTabela = "produtos_ncm"
        pGeral.vCampoLike = "descricao"
        '
        ' --- Abre a tela para seleção
        '
        cForms.OpenModal(pGeral)
        txtNCM.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtNCM.SetFocus()
        Call Procura_NCM()
    End Sub
    ''' <summary>
    ''' The code is reduced to digits, brought to 8 characters with cFormat.Rigth, and split 4.2.2
    ''' with Mid, so 22030000 becomes 2203.00.00. The label filled here is what Grava_Registro
    ''' checks before it falls back to "00000000".
    ''' </summary>
    Public Sub Procura_NCM()
        lblNCM.Text = ""
        If txtNCM.Text = "" Then
            Exit Sub
        End If
        txtNCM.Text = cFormat.Somente_Numero(txtNCM.Text, "")
        txtNCM.Text = cFormat.Rigth("99999999" & txtNCM.Text, 8)
        txtNCM.Text = Mid(txtNCM.Text, 1, 4) & "." & Mid(txtNCM.Text, 5, 2) & "." & Mid(txtNCM.Text, 7, 2)
        Dim row As DataRow = vlADOCom.FindRow("produtos_ncm", "Codigo = '" & txtNCM.Text & "'")
        lblNCM.Text = row.Item("Descricao").ToString
    End Sub
End Class
