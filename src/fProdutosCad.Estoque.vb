' Stock handling for the product form: counting corrections, transfers between locations and
' write-offs that also post a cash entry, plus code lookups and tab switching around them. Each
' lookup button sets up the shared pGeral search form, opens it, copies the chosen code and
' description back, disposes it and returns focus. When a code field finishes changing, a Procura_
' routine normalises the code and fills its description label from vlADOCom.FindRow. An Atualiza_
' routine then reads that location's stock column, named EstQuantidade_ followed by the location
' code. The Verifica_ functions treat an empty description label as "not chosen", so the matching
' lookup must succeed before cBDEstoque.Produtos_MovEstoque is called.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports MessagingToolkit.QRCode.Codec
Imports Newtonsoft.Json
Imports SolviVo.cCaixa
Imports SolviVo.cProduto
Imports SolviVo.fConfig_ImpressoraDoc
Imports System.Math
Partial Public Class fProdutosCad
    Inherits System.Windows.Forms.Form

    '...Estoque com Contagem
    Private Sub btnFindETLocalOrig_Click(sender As Object, e As EventArgs) Handles btnFindETLocalOrig.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        ' The results are read from pGeral's code and description labels as soon as OpenModal
        ' returns, so they must be copied before the Dispose below.
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtETLocalOrig.Text = pGeral.lblCodigo.Text
        lblETLocalOrig.Text = pGeral.lblDescricao.Text

        ' Each search button adds its own columns, title, table and filter field before opening,
        ' so no search relies on settings left over from an earlier one.
        pGeral.Dispose()
        ' Selecting the main form and then this one brings focus back to this form after the
        ' search closes, before the code field itself is focused.
        fPrincipal.Select()
        Me.Select()
        txtETLocalOrig.SetFocus()
    End Sub
    Private Sub Procura_LocalTDest()
        txtETLocalDest.Text = cFormat.Digito6(txtETLocalDest.Text)
        ' TextAnterior holds the previous text, so an unchanged code keeps its current label and
        ' skips the query.
        If txtETLocalDest.Text = txtETLocalDest.TextAnterior Then Exit Sub
        lblETLocalDest.Text = ""
        ' The typed code is escaped with SqlTexto before being placed inside the quoted literal.
        ' vIDNew = False is taken to mean a row was found; otherwise the label stays empty, and
        ' Verifica_EstoqueTransf then reports that no destination was chosen.
        Dim vRow As DataRow = vlADOCom.FindRow("empresas", "Codigo = '" + SqlTexto(txtETLocalDest.Text) + "'")
        If vlADOCom.vIDNew = False Then
            lblETLocalDest.Text = vRow("NomeFantasia").ToString
        End If

    End Sub
    Private Sub btnFindETLocalDest_Click(sender As Object, e As EventArgs) Handles btnFindETLocalDest.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtETLocalDest.Text = pGeral.lblCodigo.Text
        lblETLocalDest.Text = pGeral.lblDescricao.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtETLocalDest.SetFocus()
    End Sub
    Private Sub Procura_PlanoContasB()
        ' Unlike the other lookups, there is no TextAnterior check here, so every completed change
        ' runs the query again.
        txtEBPlanoContas.Text = cFormat.SubGrupo(txtEBPlanoContas.Text)
        lblEBPlanoContas.Text = ""
        Dim vRow As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" + SqlTexto(txtEBPlanoContas.Text) + "'")
        If vlADOCom.vIDNew = False Then
            lblEBPlanoContas.Text = vRow("Descricao").ToString
        End If
    End Sub
    Private Sub btnFindEBPC_Click(sender As Object, e As EventArgs) Handles btnFindEBPC.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Plano de Contas"
        pGeral.vTabela = "caixa_planocontas"
        pGeral.vCampoLike = "Descricao"
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtEBPlanoContas.Text = pGeral.lblCodigo.Text
        lblEBPlanoContas.Text = pGeral.lblDescricao.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBPlanoContas.SetFocus()
    End Sub
    Private Sub Procura_CentroCustoB()
        txtEBCentroCusto.Text = cFormat.SubGrupo(txtEBCentroCusto.Text)
        If txtEBCentroCusto.Text = txtEBCentroCusto.TextAnterior Then Exit Sub
        lblEBCentroCusto.Text = ""
        Dim vRow As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" + SqlTexto(txtEBCentroCusto.Text) + "'")
        If vlADOCom.vIDNew = False Then
            lblEBCentroCusto.Text = vRow("Descricao").ToString
        End If
    End Sub
    Private Sub btnFindEBCC_Click(sender As Object, e As EventArgs) Handles btnFindEBCC.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Centro Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtEBCentroCusto.Text = pGeral.lblCodigo.Text
        lblEBCentroCusto.Text = pGeral.lblDescricao.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBCentroCusto.SetFocus()
    End Sub
    Private Sub Procura_CaixaB()
        txtEBCaixaInc.Text = cFormat.SubGrupo(txtEBCaixaInc.Text)
        If txtEBCaixaInc.Text = txtEBCaixaInc.TextAnterior Then Exit Sub
        lblEBCaixaInc.Text = ""
        ' Caixas are matched on CodigoCaixa rather than Codigo, which is also the column the
        ' search button below returns.
        Dim vRow As DataRow = vlADOCom.FindRow("caixas", "CodigoCaixa = '" + SqlTexto(txtEBCaixaInc.Text) + "'")
        If vlADOCom.vIDNew = False Then
            lblEBCaixaInc.Text = vRow("Descricao").ToString
        End If
    End Sub
    Private Sub btnFindEBCaixaInc_Click(sender As Object, e As EventArgs) Handles btnFindEBCaixaInc.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("CodigoCaixa", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtEBCaixaInc.Text = pGeral.lblCodigo.Text
        lblEBCaixaInc.Text = pGeral.lblDescricao.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBCaixaInc.SetFocus()
    End Sub
    Private Sub Procura_LocalB()
        txtEBLocal.Text = cFormat.Digito6(txtEBLocal.Text)
        If txtEBLocal.Text = txtEBLocal.TextAnterior Then Exit Sub
        lblEBLocal.Text = ""
        Dim vRow As DataRow = vlADOCom.FindRow("empresas", "Codigo = '" + SqlTexto(txtEBLocal.Text) + "'")
        If vlADOCom.vIDNew = False Then
            lblEBLocal.Text = vRow("NomeFantasia").ToString
        End If
    End Sub
    Private Sub btnFindEBLocal_Click(sender As Object, e As EventArgs) Handles btnFindEBLocal.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Locais"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "NomeFantasia"
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtEBLocal.Text = pGeral.lblCodigo.Text
        lblEBLocal.Text = pGeral.lblDescricao.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtEBLocal.SetFocus()
    End Sub

    ''' <summary>
    ''' Makes a value safe to place between single quotes in SQL by doubling backslashes and quotes.
    ''' For example, O'Neil becomes O''Neil and a\b becomes a\\b. Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlTexto(valor As String) As String
        If valor Is Nothing Then Return ""
        Return valor.Replace("\", "\\").Replace("'", "''")
    End Function
    ''' <summary>
    ''' Builds a column-name fragment by keeping only letters, digits and underscores. For example,
    ''' "00 1-A" becomes "001A". Nothing or an empty code gives "", which leaves the bare column
    ''' name EstQuantidade_.
    ''' </summary>
    Private Function SqlCampo(valor As String) As String
        Dim vResultado As String = ""
        If valor Is Nothing Then Return vResultado
        For Each vChar As Char In valor
            If Char.IsLetterOrDigit(vChar) OrElse vChar = "_"c Then vResultado &= vChar
        Next
        Return vResultado
    End Function

#Region "Atualiza Estoque"
    Private Sub Atualiza_EstoqueProd()
        ' The location code picks the column. For example, location 000001 reads
        ' EstQuantidade_000001 for the current product.
        Dim vDT As DataTable = vlADOCom.FillTable("Select EstQuantidade_" + SqlCampo(txtECLocal.Text) + " from produtos Where CodigoProduto = '" + SqlTexto(txtCodigoProduto.Text) + "'")
        If IsNothing(vDT) = False Then
            If vDT.Rows.Count > 0 Then
                ' A value that is not numeric, such as DBNull, is shown as 0. If no table or no
                ' row comes back, the label keeps whatever it showed before.
                If IsNumeric(vDT.Rows(0)(0)) Then
                    lblECEstoque.Text = vDT.Rows(0)(0)
                Else
                    lblECEstoque.Text = "0"
                End If
            End If
        End If
    End Sub
    Private Sub Procura_ProdutoTransf()

    End Sub
    Private Sub Atualiza_EstoqueProdTransfOrig()
        Dim vDT As DataTable = vlADOCom.FillTable("Select EstQuantidade_" + SqlCampo(txtETLocalOrig.Text) + " From produtos Where CodigoProduto = '" + SqlTexto(txtCodigoProduto.Text) + "'")
        If IsNothing(vDT) = False Then
            If vDT.Rows.Count > 0 Then
                ' Unlike Atualiza_EstoqueProd, the raw value is shown through ToString, so a null
                ' stock shows as empty text rather than 0.
                lblETEstoqOrig.Text = vDT.Rows(0)(0).ToString
            End If
        End If
    End Sub
    Private Sub Atualiza_EstoqueProdTransfDest()
        Dim vDT As DataTable = vlADOCom.FillTable("Select EstQuantidade_" + SqlCampo(txtETLocalDest.Text) + " From produtos Where CodigoProduto = '" + SqlTexto(txtCodigoProduto.Text) + "'")
        If IsNothing(vDT) = False Then
            If vDT.Rows.Count > 0 Then
                lblETEstoqDest.Text = vDT.Rows(0)(0).ToString
            End If
        End If
    End Sub
    Private Sub Atualiza_EstoqueProdBaix()
        ' Reads the stock at the write-off location and the product's last cost in a single query.
        Dim vDT As DataTable = vlADOCom.FillTable("Select EstQuantidade_" + SqlCampo(txtEBLocal.Text) + ", UCusto_NotaFiscalGeral From produtos Where CodigoProduto = '" + SqlTexto(txtCodigoProduto.Text) + "'")
        If IsNothing(vDT) = False Then
            If vDT.Rows.Count > 0 Then
                lblEBEstoqueA.Text = vDT.Rows(0)(0).ToString
                ' This formatted cost is the unit value that btnEBBaixar_Click multiplies by the
                ' quantity for the cash entry.
                lblEBCusto.Text = cFormat.Moeda(vDT.Rows(0)(1), "0,00")
            End If
        End If
    End Sub
#End Region

    Private Sub txtFabricante_LostFocus2(sender As Object, e As EventArgs) Handles txtFabricante.LostFocus2
        Procura_Fabricante()
    End Sub
    Private Sub btnFindM_Click(sender As Object, e As EventArgs) Handles btnFindM.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Marcas"
        pGeral.vTabela = "fabricantes"
        pGeral.vCampoLike = "descricao"
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtFabricante.Text = pGeral.lblCodigo.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtFabricante.SetFocus()
        Procura_Fabricante()
    End Sub
    ''' <summary>
    ''' Clears the label first, so an empty or unknown code always leaves it blank.
    ''' </summary>
    Sub Procura_Fabricante()
        lblFabricante.Text = ""
        If txtFabricante.Text = "" Then Exit Sub
        txtFabricante.Text = cFormat.SubGrupo(txtFabricante.Text)
        Dim vRow As DataRow = vlADOCom.FindRow("fabricantes", "Codigo = '" + SqlTexto(txtFabricante.Text) + "'")
        ' Requires both a found flag and a returned row before reading the description.
        If vlADOCom.vIDNew = False And IsNothing(vRow) = False Then
            lblFabricante.Text = vlADOCom.vRow("Descricao").ToString
        End If
    End Sub
    Private Sub btnFindNCM_Click(sender As Object, e As EventArgs) Handles btnFindNCM.Click
        'Informacoes da Pesquisa
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de NCM's"
        pGeral.vTabela = "produtos_ncm"
        pGeral.vCampoLike = "descricao"
        cForms.OpenModal(pGeral)

        'Tratar Retorno
        txtNCM.Text = pGeral.lblCodigo.Text

        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
        txtNCM.SetFocus()
        Procura_NCM()
    End Sub
    Sub Procura_NCM()
        lblNCM.Text = ""
        If txtNCM.Text = "" Then Exit Sub
        ' The lookup uses the NCM-formatted code, but the text box is rewritten in that format
        ' only when a match exists; an unknown code stays as typed.
        Dim vRow As DataRow = vlADOCom.FindRow("produtos_ncm", "Codigo = '" + SqlTexto(cFormat.NCM(txtNCM.Text)) + "'")
        If vlADOCom.vIDNew = False Then
            txtNCM.Text = cFormat.NCM(txtNCM.Text)
            lblNCM.Text = vRow("Descricao").ToString
        End If
    End Sub
#Region "Salvar Registros"
    ''' <summary>
    ''' Handles both save buttons. Disabling the button while Grava_Registro runs blocks repeat
    ''' clicks. Only a successful save clears the screen and returns to the first cadastro tab.
    ''' </summary>
    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click, btnSalvarPromocao.Click
        btnGravar.Enabled = False
        If Grava_Registro() Then
            Call Limpa_Tela()
            tabTopo.SelectedTab = TabPage8
            tabAbas.SelectedTab = TabPage1
            txtCodigoProduto.SetFocus()
        End If
        btnGravar.Enabled = True
    End Sub
    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Call Limpa_Tela()
        txtCodigoBarras.SetFocus()
    End Sub
    ''' <summary>
    ''' Checks the location's description label rather than its code, so a location counts as chosen
    ''' only after its lookup succeeded. The count only has to be non-empty.
    ''' </summary>
    Private Function Verifica_EstoqueCorrigir() As Boolean
        If lblECLocal.Text = "" Then
            ShowAlert("Selecione um local.", PNAlertType.Warning)
            Return False
        End If
        If txtECEstoqueCont.Text = "" Then
            ShowAlert("Digite uma contagem.", PNAlertType.Warning)
            Return False
        End If
        Return True
    End Function
    Private Sub btnECCorrigir_Click(sender As Object, e As EventArgs) Handles btnECCorrigir.Click
        If Verifica_EstoqueCorrigir() = False Then Exit Sub
        ' The counted amount is passed unchanged. No difference from lblECEstoque is computed
        ' here, so any adjustment it implies is left to Produtos_MovEstoque.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "", Now, txtECLocal.Text, txtCodigoProduto.Text,
                                       txtECEstoqueCont.Text, "C", "Correção", txtECComplemento.Text, 0)
        ' The cost is formatted before being compared with lblCustoUlt, so the comparison is made
        ' between formatted texts. The product row is updated and the old and new values are
        ' logged only when they differ.
        txtCusto.Text = cFormat.Moeda(txtCusto.Text)
        If txtCusto.Text <> lblCustoUlt.Text Then
            'ATUALIZA CUSTO CADASTRAL
            Dim vRow As DataRow = vlADOCom.FindRow("produtos", "CodigoProduto = '" + SqlTexto(txtCodigoProduto.Text) + "'")
            If vlADOCom.vIDNew = False And IsNothing(vRow) = False Then
                vRow("UCusto_NotaFiscalGeral") = txtCusto.Text
                vlADOCom.UpdateRow()
                cUsuario.Grava_Log_Acessos(vgUsuario, vgEmpresaDados.CNPJ, lblTitulo.Text, "Produtos.Custo.Alterar",
                                                   lblID.Text, "Alterado de : " + lblCustoUlt.Text + " para : " + txtCusto.Text, vgADOComLoc2)
            End If
        End If
        ' The screen is cleared only after the movement and any cost update, because both read
        ' their values from the form's fields.
        Call Limpa_Tela()
        ShowAlert("Correção feita com Sucesso.", PNAlertType.Success)
    End Sub
#End Region
#Region "Estoque - Transferencia"
    ''' <summary>
    ''' Origin and destination are compared by their description labels, so two codes with the same
    ''' NomeFantasia are also rejected as equal. The quantity only has to be non-empty.
    ''' </summary>
    Private Function Verifica_EstoqueTransf() As Boolean
        If lblETLocalOrig.Text = "" Then
            ShowAlert("Selecione um Local de Origem.", PNAlertType.Warning)
            Return False
        End If
        If lblETLocalDest.Text = "" Then
            ShowAlert("Selecione um Local de Destino.", PNAlertType.Warning)
            Return False
        End If
        If lblETLocalDest.Text = lblETLocalOrig.Text Then
            ShowAlert("Os locais não podem ser iguais.", PNAlertType.Warning)
            Return False
        End If
        If txtETQuantidade.Text = "" Then
            ShowAlert("Digite uma quantidade.", PNAlertType.Warning)
            Return False
        End If
        Return True
    End Function
    Private Sub btnETTransferir_Click(sender As Object, e As EventArgs) Handles btnETTransferir.Click
        If Verifica_EstoqueTransf() = False Then Exit Sub
        ' The exit ("S") from the origin is written before the entry ("E") at the destination.
        ' Both use the same quantity and complement.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "", Now, txtETLocalOrig.Text, txtCodigoProduto.Text, txtETQuantidade.Text, "S", "Transferência", txtETComplemento.Text, 0)
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "", Now, txtETLocalDest.Text, txtCodigoProduto.Text, txtETQuantidade.Text, "E", "Transferência", txtETComplemento.Text, 0)
        Call Limpa_Tela()
        ShowAlert("Transferência feita com Sucesso.", PNAlertType.Success)
    End Sub
#End Region
#Region "Estoque - Baixa"
    ''' <summary>
    ''' All three description labels must be filled by successful lookups. The quantity must be
    ''' numeric because btnEBBaixar_Click converts it with CDbl.
    ''' </summary>
    Private Function Verifica_EstoqueBaixa() As Boolean
        If lblEBPlanoContas.Text = "" Then
            ShowAlert("Selecione um Plano de Contas.", PNAlertType.Warning)
            Return False
        End If
        If lblEBCentroCusto.Text = "" Then
            ShowAlert("Selecione um Centro de Custo.", PNAlertType.Warning)
            Return False
        End If
        If lblEBLocal.Text = "" Then
            ShowAlert("Selecione um Local.", PNAlertType.Warning)
            Return False
        End If
        If Not IsNumeric(txtEBQuantidade.Text) Then
            ShowAlert("Digite uma quantidade.", PNAlertType.Warning)
            Return False
        End If
        Return True
    End Function
    Private Sub btnEBBaixar_Click(sender As Object, e As EventArgs) Handles btnEBBaixar.Click
        If Verifica_EstoqueBaixa() = False Then Exit Sub

        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "", Now, txtEBLocal.Text, txtCodigoProduto.Text, txtEBQuantidade.Text, "S", "Baixa", txtEBMotivo.Text, 0)
        ' GetRowID is read right after the movement is written, so it identifies that movement.
        ' Another write on vgADOComLoc in between would change which ID is taken.
        Dim ID_Movimento As String = vgADOComLoc.GetRowID
        Dim oMovBaixar As New cCaixa.Movimento
        ' Links the cash entry to the stock movement. For example, movement 1234 gives "Mov-1234".
        oMovBaixar.Id_Referencia = "Mov-" + ID_Movimento
        oMovBaixar.DataMovimento = Now
        oMovBaixar.CodigoCaixa = "Estoque"
        oMovBaixar.CodigoParticipante = txtCodigoCliente.Text
        oMovBaixar.NomeParticipante = lblCliente.Text
        oMovBaixar.CPlanoContas = txtEBPlanoContas.Text
        oMovBaixar.CCentroCusto = txtEBCentroCusto.Text
        oMovBaixar.NumeroDocumento = txtCodigoProduto.Text
        oMovBaixar.Complemento = txtEBMotivo.Text
        oMovBaixar.TipoES = "S"
        ' Value is unit cost times quantity. For example, under a culture whose decimal separator
        ' is the comma, cost "12,50" and quantity "4" give 12.5 × 4 = 50.
        oMovBaixar.Valor = CDbl(lblEBCusto.Text) * CDbl(txtEBQuantidade.Text)
        cCaixa.LancaCaixaDemontrativo(oMovBaixar, vgADOComLoc)
        Call Limpa_Tela()
        ShowAlert("Produto Baixado com Sucesso.", PNAlertType.Success)
    End Sub
#End Region

    ''' <summary>
    ''' The registration form is shown without waiting, so a manufacturer added there is not looked
    ''' up here until the code is entered again.
    ''' </summary>
    Private Sub btnAddM_Click(sender As Object, e As EventArgs) Handles btnAddM.Click
        fCadastroSimples.lblTitulo.Text = "Cadastro de Fabricantes"
        fCadastroSimples.vTabela = "fabricantes"
        fCadastroSimples.Show()
        fCadastroSimples.Select()
    End Sub
    Private Sub txtCodigoBarras_LostFocus2(sender As Object, e As EventArgs) Handles txtCodigoBarras.LostFocus2
        Beep()
    End Sub
#Region "Botões Controle de Views"
    ''' <summary>
    ''' tabTopo chooses the upper tab page and tabAbas chooses the lower one; each view button sets
    ''' the pair it needs.
    ''' </summary>
    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        tabTopo.SelectedTab = TabPage8
        tabAbas.SelectedTab = Me.TabPage1
    End Sub
    Private Sub btnBalanca_Click(sender As Object, e As EventArgs) Handles btnBalanca.Click
        tabTopo.SelectedTab = TabPage9
        tabAbas.SelectedTab = TabPage10
    End Sub
    Private Sub btnAEstoque_Click(sender As Object, e As EventArgs) Handles btnAEstoque.Click
        tabTopo.SelectedTab = Me.TabPage8
        tabAbas.SelectedTab = Me.TabPage2
    End Sub
    Private Sub btnEAlteracao_Click(sender As Object, e As EventArgs) Handles btnEAlteracao.Click
        tabEstoque.SelectedTab = TabPage4
    End Sub
    Private Sub btnETransferir_Click(sender As Object, e As EventArgs) Handles btnETransferir.Click
        tabEstoque.SelectedTab = TabPage3
    End Sub
    ''' <summary>
    ''' The description lookup runs before the stock read. The stock read runs even when the lookup
    ''' exits early because the code did not change.
    ''' </summary>
    Private Sub txtECLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtECLocal.TextChangeComplete
        Procura_LocalC()
        Atualiza_EstoqueProd()
    End Sub
    ''' <summary>
    ''' Fills the destination's name first, then its current stock for the product.
    ''' </summary>
    Private Sub txtETLocalDest_TextChangeComplete(sender As Object, e As EventArgs) Handles txtETLocalDest.TextChangeComplete
        Procura_LocalTDest()
        Atualiza_EstoqueProdTransfDest()
    End Sub
    Private Sub txtETLocalOrig_TextChangeComplete(sender As Object, e As EventArgs) Handles txtETLocalOrig.TextChangeComplete
        Procura_LocalTOrig()
        Atualiza_EstoqueProdTransfOrig()
    End Sub
    Private Sub txtEBPlanoContas_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBPlanoContas.TextChangeComplete
        Procura_PlanoContasB()
    End Sub
    Private Sub txtEBCentroCusto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBCentroCusto.TextChangeComplete
        Procura_CentroCustoB()
    End Sub
    Private Sub txtEBCaixaInc_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBCaixaInc.TextChangeComplete
        Procura_CaixaB()
    End Sub
    ''' <summary>
    ''' Besides the stock, this also refreshes the unit cost used for the write-off value.
    ''' </summary>
    Private Sub txtEBLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtEBLocal.TextChangeComplete
        Procura_LocalB()
        Atualiza_EstoqueProdBaix()
    End Sub
    Private Sub txtECEstoqueCont_TextChangeComplete(sender As Object, e As EventArgs) Handles txtECEstoqueCont.TextChangeComplete

    End Sub
    Private Sub btnBaixar_Click(sender As Object, e As EventArgs) Handles btnBaixar.Click
        tabEstoque.SelectedTab = TabPage5
    End Sub
    Private Sub pnlDetEstoque_Click(sender As Object, e As EventArgs) Handles btnDetEstoque.Click
    End Sub
#End Region
    ''' <summary>
    ''' Enter in the origin field moves straight on to the destination field.
    ''' </summary>
    Private Sub txtETLocalOrig_KeyPressEnter(sender As Object, e As EventArgs) Handles txtETLocalOrig.KeyPressEnter
        txtETLocalDest.SetFocus()
    End Sub
    ''' <summary>
    ''' Returns to the cadastro tab, marks its button as checked and clears every field.
    ''' </summary>
    Private Sub btnLimparPromocao_Click(sender As Object, e As EventArgs) Handles btnLimparPromocao.Click
        tabAbas.SelectedTab = TabPage1
        btnACadastro.PN_Checked = True
        Call Limpa_Tela()
        txtCodigoBarras.SetFocus()
    End Sub
    Private Sub btnAPromocao_Click(sender As Object, e As EventArgs) Handles btnAPromocao.Click
        tabAbas.SelectedTab = TabPage7
    End Sub
    Private Sub btnPromocao_Click(sender As Object, e As EventArgs) Handles btnPromocao.Click
        tabAbas.SelectedTab = Me.TabPage7
        btnAPromocao.PN_Checked = True
    End Sub
    ''' <summary>
    ''' A checked box blocks typing in the barcode field; unchecking it enables the field again.
    ''' </summary>
    Private Sub chkCodBarras_CheckedChanged(sender As Object, e As EventArgs) Handles chkCodBarras.CheckedChanged
        If chkCodBarras.Checked Then
            txtCodigoBarras.Enabled = False
        Else
            txtCodigoBarras.Enabled = True
        End If
    End Sub
    Private Sub btnAVendas_Click(sender As Object, e As EventArgs) Handles btnAVendas.Click
        ' Acts only when a product is loaded, as shown by a non-empty lblID.
        If lblID.Text <> "" Then
            cForms.openChildForm(fConsultaOperacoes)
            cCombobox.SetIndex(fConsultaOperacoes.cboTipo, "Pedidos", 0)
            fConsultaOperacoes.txtCodProduto.Text = txtCodigoProduto.Text
            ' The consultation form's own product lookup must run before its product label is
            ' tested below.
            fConsultaOperacoes.Procura_Produto()
            ' The start-date picker is unchecked only when that lookup found the product. The grid
            ' is then filled and the consultation's left menu is disabled.
            If fConsultaOperacoes.lblProduto.Text <> "" Then
                fConsultaOperacoes.dtODataInicio.Checked = False
            End If
            fConsultaOperacoes.Preenche_grdProdMes()
            fConsultaOperacoes.pnlMenuL.Enabled = False
        End If
    End Sub
    Private Sub btnLConsEstoque_Click(sender As Object, e As EventArgs) Handles btnLConsEstoque.Click
        ' The stock form is opened in every case, but it is given the product and its movements
        ' are loaded only when a product is loaded here.
        cForms.openChildForm(fEstoque)
        If lblID.Text <> "" Then
            fEstoque.txtCodigoProduto.Text = txtCodigoProduto.Text
            fEstoque.lblProduto.Text = txtDescricao.Text
            fEstoque.Preenche_grdMovimentos()
        End If
    End Sub
    Private Sub txtGrupoInterno_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupoInterno.TextChangeComplete
        Procura_GrupoInt()
    End Sub

End Class
