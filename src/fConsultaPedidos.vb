''' <summary>
''' Lets the user search supplier orders, with headers in pedfornc and items in pedforni, filtered
''' by order date, forecast date, product, supplier and status. Load picks the connection into
''' vlADOCom, and the first Activated call runs Active_Load and the permission checks. The filter
''' controls feed Config_Where, which Preenche_grdPedidosC turns into the header query before
''' calling Pinta_grdPedidosC and Preenche_grdPedidosI. Selecting a header reloads its items, and
''' the status, delete and edit buttons act on the current header row. The shared cPermissoes flags
''' decide which action buttons are enabled.
''' </summary>
Public Class fConsultaPedidos

    ''' <summary>
    ''' Stays False until Active_Load finishes, so the one-time setup in Activated runs once and
    ''' Limpa_Tela clears the controls only on that first pass.
    ''' </summary>
    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Connection set once in Load to the web or local instance, then used by every lookup, query
    ''' and update on this form.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String

    '-------------------------------------------------------------------------------------------------------
    '-------------- GERAL
    '-------------------------------------------------------------------------------------------------------
    '-- Move o formulário
    Dim mX, mYPos, pX, pY As Single
    ''' <summary>
    ''' While no button is pressed, the cursor position over the label is stored as an anchor; while
    ''' dragging, the form moves by the distance from that anchor. Grabbing at X=50 and moving to
    ''' X=60 shifts Left by 10, and because the label moves with the form the anchor stays valid.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            mX = e.X
            mYPos = e.Y
        Else
            Me.Left = Me.Left + (e.X - mX)
            Me.Top = Me.Top + (e.Y - mYPos)
        End If
    End Sub
    ''' <summary>
    ''' Same drag logic for the title panel, with its own anchor pair so it does not mix with the
    ''' label's anchor.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            pX = e.X
            pY = e.Y
        Else
            Me.Left = Me.Left + (e.X - pX)
            Me.Top = Me.Top + (e.Y - pY)
        End If
    End Sub
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Close()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    '-- LOAD e ACTIVATED
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form below the main title bar, a third of the way down the leftover body
        ' space, and 20 pixels right of the fixed menu. With a body of 600 and a form of 300, Top
        ' is 100 below the title bar.
        Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Height) / 3)
        Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        ' Every query on this form goes through whichever connection is chosen here.
        If varServidorWebBool Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc

    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated

        ' Runs on every activation, including when focus returns from a modal form; a failed open
        ' closes the form before any setup.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        ' The one-time block: Active_Load sets vLoad, so later activations only recheck the
        ' connection.
        If Not vLoad Then

            Active_Load()

            Permissoes_Get()
            ' Without the consult permission the user sees an alert and the form closes.
            If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Pedidos.Fornec.Consultar", vgUsuario, vlADOCom) Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Me.Close()
            End If
        End If

    End Sub

    '-- KEYPRESS
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress

        '--- Enter / Return
        If e.KeyChar = Chr(13) Then
            ' For these control names Enter is left to the control and focus does not move.
            If Me.ActiveControl.Name = "txtCPF" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtLimiteCredito" Then
                Exit Sub
            End If

            ' Sender is the form itself; SelectNextControl moves forward in tab order and wraps
            ' past the last control, and Handled stops further processing of the Enter key.
            Dim c As Control = sender
            c.SelectNextControl(Me.ActiveControl, True, True, True, True)

            e.Handled = True

        End If

        '--- ESC
        If e.KeyChar = Chr(27) Then

        End If

    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' Up arrow steps back one control by sending Shift+Tab, except in the two named controls,
        ' where the arrow keeps its usual behaviour.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "grdContatos" Then
                Exit Sub
            End If

            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F1 Then

        End If
    End Sub

    ''' <summary>
    ''' Flags filled by Permissoes_Get and read by Permissoes_Acesso and by the header selection
    ''' handler; being Shared, they hold one value for the type rather than per form instance.
    ''' </summary>
    Private Class cPermissoes
        Public Shared Editar As Boolean = False
        Public Shared AlterarStatus As Boolean = False
    End Class

    ''' <summary>
    ''' Order matters: the status combo must be filled before Limpa_Tela selects "T" in it, and the
    ''' flags must be loaded before Permissoes_Acesso reads them. vLoad is set last.
    ''' </summary>
    Private Sub Active_Load()

        btnACadastro.PN_Checked = True

        Carrega_cboSituacao()

        Permissoes_Get()

        Limpa_Tela()

        vLoad = True

    End Sub
    Private Sub Limpa_Tela()

        If Not vLoad Then
            cForms.Clear(Me)
        End If

        ' Applies the flags to the buttons after the clear.
        Permissoes_Acesso(False)

        cCombobox.SetIndex(cboSituacao, "T", -1)

    End Sub
    Private Sub Permissoes_Get()
        cPermissoes.Editar = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Pedidos.Fornec.Editar", vgUsuario, vlADOCom)
        cPermissoes.AlterarStatus = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Pedidos.Fornec.AlterarStatus", vgUsuario, vlADOCom)

    End Sub
    ''' <summary>
    ''' With the default argument, btnEditar follows the edit flag and the three status buttons plus
    ''' delete follow the status flag.
    ''' </summary>
    Private Sub Permissoes_Acesso(Optional varSet As Boolean = False)

        If varSet = False Then

            btnEditar.Enabled = cPermissoes.Editar

            btnEfetuado.Enabled = cPermissoes.AlterarStatus
            btnRecebido.Enabled = cPermissoes.AlterarStatus
            btnCancelado.Enabled = cPermissoes.AlterarStatus
            btnExcluir.Enabled = cPermissoes.AlterarStatus

        Else


        End If

    End Sub

    '---- Menu
    Private Sub btnLFaltas_Click(sender As Object, e As EventArgs) Handles btnLFaltas.Click
        cForms.openChildForm(fProdutosFaltas)
    End Sub
    Private Sub btnLPedidos_Click(sender As Object, e As EventArgs) Handles btnLPedidos.Click
        cForms.openChildForm(fPedidosForn)
    End Sub

    '-------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------
    '-------------- PEDIDOS FORNECEDORES
    '-------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------
    Private Sub Carrega_cboSituacao()
        ' The values are the codes stored in pedfornc.Situacao. "T" means no filter in
        ' Config_Where, and Pinta_grdPedidosC maps E, A, R and C to the labels shown in the grid.
        cboSituacao.Items.Clear()
        cCombobox.AddItem(cboSituacao, "(Todos)", "T")
        cCombobox.AddItem(cboSituacao, "Edições", "E")
        cCombobox.AddItem(cboSituacao, "Efetuados", "A")
        cCombobox.AddItem(cboSituacao, "Recebidos", "R")
        cCombobox.AddItem(cboSituacao, "Cancelados", "C")

    End Sub

    '--- Produto
    Private Sub Procura_Produto()

        ' The code is normalised before being compared with the previous text, so a value that
        ' normalises to the same code does not trigger a second lookup.
        txtProduto.Text = cFormat.Digito6(txtProduto.Text)

        If txtProduto.Text = txtProduto.TextAnterior Then Exit Sub
        ' The label is cleared before the lookup, so an unknown code leaves it empty, and
        ' Config_Where then ignores the product filter.
        lblProduto.Text = ""
        If txtProduto.Text = "" Then Exit Sub

        '-- Localiza Produto
        Dim vTabela As DataRow

        vTabela = vlADOCom.FindRow("produtos", "CodigoProduto = '" & SqlTexto(txtProduto.Text) & "' ")
        ' The row is read only when vIDNew is False; otherwise the typed code stays and the label
        ' stays empty.
        If Not vlADOCom.vIDNew Then
            txtProduto.Text = vTabela("CodigoProduto").ToString
            lblProduto.Text = vTabela("Descricao").ToString
        End If

    End Sub
    Private Sub txtProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtProduto.TextChangeComplete
        Procura_Produto()
    End Sub
    Private Sub btnFindProd_Click(sender As Object, e As EventArgs) Handles btnFindProd.Click
        ' After the modal search closes, its code and description labels hold the choice and are
        ' copied here.
        cForms.OpenModal(fConsultaProdutos)
        txtProduto.Text = fConsultaProdutos.lblCodigo.Text
        lblProduto.Text = fConsultaProdutos.lblDescricao.Text
        ' Selecting the main form and then this one brings focus back to this form after the
        ' modal.
        fPrincipal.Select()
        Me.Select()
    End Sub

    '-- Fornecedor
    Private Sub Procura_FornecedorCod()

        txtFornecedor.Text = cFormat.Digito6(txtFornecedor.Text)

        ' As with products, an unchanged normalised code exits early. The CPF and name are cleared
        ' so they never show a previous supplier.
        If txtFornecedor.Text = txtFornecedor.TextAnterior Then Exit Sub
        txtCPFForn.Text = ""
        lblFornecedor.Text = ""
        If txtFornecedor.Text = "" Then Exit Sub

        '-- Localiza Fornecedor
        Dim vTabela As DataRow

        vTabela = vlADOCom.FindRow("clientes", "Codigo = '" & SqlTexto(txtFornecedor.Text) & "' ")
        ' On a match, code, CPF and name are all taken from the same clientes row.
        If Not vlADOCom.vIDNew Then
            txtCPFForn.Text = vTabela("CPF").ToString
            txtFornecedor.Text = vTabela("Codigo").ToString
            lblFornecedor.Text = vTabela("Nome").ToString
        End If

    End Sub
    Private Sub Procura_FornecedorCPF()

        txtCPFForn.Text = cFormat.Format_CPFCNPJ(txtCPFForn.Text, False)

        ' Mirror of the code search, keyed by CPF/CNPJ; clearing the code keeps the two fields
        ' from pointing at different suppliers.
        If txtCPFForn.Text = txtCPFForn.TextAnterior Then Exit Sub
        txtFornecedor.Text = ""
        lblFornecedor.Text = ""
        If txtCPFForn.Text = "" Then Exit Sub

        '-- Localiza Fornecedor
        Dim vTabela As DataRow

        vTabela = vlADOCom.FindRow("clientes", "CPF = '" & SqlTexto(txtCPFForn.Text) & "' ")
        If Not vlADOCom.vIDNew Then
            txtCPFForn.Text = vTabela("CPF").ToString
            txtFornecedor.Text = vTabela("Codigo").ToString
            lblFornecedor.Text = vTabela("Nome").ToString
        End If

    End Sub
    Private Sub txtFornecedor_TextChangeComplete(sender As Object, e As EventArgs) Handles txtFornecedor.TextChangeComplete
        Procura_FornecedorCod()
    End Sub
    Private Sub btnFindFornec_Click(sender As Object, e As EventArgs) Handles btnFindFornec.Click

        ' Sets up the shared search form with a code and a name column over the clientes table,
        ' using Nome as the field for its search.
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, CStr(False), True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Fornecedores"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"
        cForms.OpenModal(pGeral)

        ' The code is read before Dispose releases the search form; Procura_FornecedorCod then
        ' fills the CPF and name for it.
        txtFornecedor.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()

        Procura_FornecedorCod()

        fPrincipal.Select()
        Me.Select()

    End Sub
    Private Sub txtCPFForn_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPFForn.TextChangeComplete
        Procura_FornecedorCPF()
    End Sub

    '-- Grids
    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Preenche_grdPedidosC()
    End Sub

    '-- Protege o texto antes de colocá-lo entre aspas no SQL
    Private Function SqlTexto(ByVal varTexto As String) As String
        If varTexto Is Nothing Then Return ""
        Return varTexto.Replace("\", "\\").Replace("'", "''")
    End Function

    ''' <summary>
    ''' Starts with a condition that holds for any row with a non-empty Id, so every filter can be
    ''' appended with "And". Start dates use 00:00:00 and end dates 23:59:59, so both end days are
    ''' included. With only status "R" chosen, the result is "Where pedfornc.Id &lt;&gt; '' And
    ''' pedfornc.Situacao = 'R' ".
    ''' </summary>
    Private Function Config_Where() As String

        '=== Dados Gerais
        Config_Where = "Where pedfornc.Id <> '' "
        If dtPeDataInicio.Checked Then Config_Where = Config_Where & "And pedfornc.DataPedido >= '" & cFormat.DataMySQL(dtPeDataInicio.Value) & " 00:00:00' "
        If dtPeDataFinal.Checked Then Config_Where = Config_Where & "And pedfornc.DataPedido <= '" & cFormat.DataMySQL(dtPeDataFinal.Value) & " 23:59:59' "
        If dtPrDataInicio.Checked Then Config_Where = Config_Where & "And pedfornc.PrevisaoEntrega >= '" & cFormat.DataMySQL(dtPrDataInicio.Value) & " 00:00:00' "
        If dtPrDataFinal.Checked Then Config_Where = Config_Where & "And pedfornc.PrevisaoEntrega <= '" & cFormat.DataMySQL(dtPrDataFinal.Value) & " 23:59:59' "

        ' Product and supplier filters apply only when the label is filled, meaning the lookup
        ' succeeded, not just when text was typed.
        If lblProduto.Text <> "" And txtProduto.Text <> "" Then Config_Where = Config_Where & "And pedforni.CodigoProduto = '" & SqlTexto(txtProduto.Text) & "' "
        If lblFornecedor.Text <> "" And txtFornecedor.Text <> "" Then Config_Where = Config_Where & "And CodigoFornecedor = '" & SqlTexto(txtFornecedor.Text) & "' "

        If cCombobox.GetValue(cboSituacao) <> "T" Then Config_Where = Config_Where & "And pedfornc.Situacao = '" & cCombobox.GetValue(cboSituacao) & "' "

    End Function

    ''' <summary>
    ''' The item join links on Id_Referencia = 'PDC-' plus the header Id, which lets the product
    ''' filter reach pedforni. Because that join repeats a header once per item, Group By
    ''' pedfornc.Id reduces it to one row per order, and the clientes join adds NomeFornecedor.
    ''' </summary>
    Private Sub Preenche_grdPedidosC()

        '-- Config Where
        Dim vWhere As String = Config_Where()
        vWhere = vWhere & "Group By pedfornc.Id "
        Dim vLeft As String = "Left Join clientes on pedfornc.CodigoFornecedor = clientes.Codigo "
        vLeft = vLeft & "Left Join pedforni On pedforni.Id_Referencia = Concat('PDC-', pedfornc.Id) "

        Dim vSQL As String = "Select pedfornc.*, clientes.Nome as 'NomeFornecedor' "
        vSQL = vSQL & "From pedfornc "

        vSQL = vSQL & vLeft & vWhere

        Dim vAtual As DataTable
        vAtual = vlADOCom.FillTable(vSQL)
        cGridview.Fill(grdPedidosC, vAtual, Nothing)

        ' Painting must follow the fill because it rewrites the raw codes; the items grid then
        ' follows whichever row is current.
        Pinta_grdPedidosC()

        Preenche_grdPedidosI()

    End Sub
    Private Sub Pinta_grdPedidosC()

        ' Each row's status code is replaced by a label and colour. Rows that already hold a label
        ' match no Case and keep their earlier colour, so repainting after a single-row update is
        ' harmless.
        For i As Integer = 0 To grdPedidosC.Rows.Count - 1
            With grdPedidosC.Rows(i)

                '-- cores situação
                Select Case .Cells("colcSituacao").FormattedValue
                    Case "E"
                        .Cells("colcSituacao").Style.ForeColor = Color.SkyBlue
                        .Cells("colcSituacao").Value = "Edição"
                    Case "A"
                        .Cells("colcSituacao").Style.ForeColor = Color.RoyalBlue
                        .Cells("colcSituacao").Value = "Efetuado"
                    Case "R"
                        .Cells("colcSituacao").Style.ForeColor = Color.MediumSeaGreen
                        .Cells("colcSituacao").Value = "Recebido"
                    Case "C"
                        .Cells("colcSituacao").Style.ForeColor = Color.SandyBrown
                        .Cells("colcSituacao").Value = "Cancelado"
                End Select

                .Cells("colcDataPed").Style.ForeColor = Color.DimGray
                .Cells("colcDataPrev").Style.ForeColor = Color.DimGray

                '--- Calculo Prazo
                If Not IsDate(.Cells("colcDataPrev").FormattedValue) Then Continue For
                Dim vDataPrev As Date = .Cells("colcDataPrev").FormattedValue

                ' Formatting and re-parsing today's date drops the time, so the value counts whole
                ' calendar days to the forecast.
                .Cells("colcDataPraz").Value = DateDiff(DateInterval.Day, CDate(Format(Date.Now, "dd/MM/yyyy")), vDataPrev)
                ' A past forecast shows "Atrasado" only for orders whose label is "Efetuado", so
                ' the status labels must already be written above; other statuses get a blank
                ' deadline.
                If .Cells("colcDataPraz").FormattedValue * 1 < 0 Then
                    If .Cells("colcSituacao").Value = "Efetuado" Then
                        .Cells("colcDataPraz").Value = "Atrasado"
                        .Cells("colcDataPraz").Style.ForeColor = Color.Firebrick
                    Else
                        .Cells("colcDataPraz").Value = ""
                    End If
                End If

                ' Exactly 1 day becomes "Amanhã" and 0 becomes "Hoje", before the numeric check
                ' below can add a suffix.
                If .Cells("colcDataPraz").FormattedValue = "1" Then
                    .Cells("colcDataPraz").Value = "Amanhã"
                    .Cells("colcDataPraz").Style.ForeColor = Color.SkyBlue
                ElseIf .Cells("colcDataPraz").Value = "0" Then
                    .Cells("colcDataPraz").Value = "Hoje"
                    .Cells("colcDataPraz").Style.ForeColor = Color.Green
                End If

                ' Only counts still numeric get " dias": a forecast 5 days ahead shows "5 dias",
                ' while 3 days late on a received order shows blank.
                If IsNumeric(.Cells("colcDataPraz").FormattedValue) Then
                    .Cells("colcDataPraz").Value = .Cells("colcDataPraz").FormattedValue & " dias"
                End If

            End With
        Next

    End Sub

    ''' <summary>
    ''' Reloads the items, then enables Editar only for an "Edição" row and only when the edit flag
    ''' allows it. This relies on the label text written by Pinta_grdPedidosC, not the raw code.
    ''' </summary>
    Private Sub grdPedidosC_SelectionChanged(sender As Object, e As EventArgs) Handles grdPedidosC.SelectionChanged

        If IsNothing(grdPedidosC.CurrentRow) Then Exit Sub

        Preenche_grdPedidosI()

        With grdPedidosC

            Dim vCurrentRow As Integer = .CurrentRow.Index

            If .Rows(vCurrentRow).Cells("colcSituacao").FormattedValue = "Edição" Then
                btnEditar.Enabled = cPermissoes.Editar
            Else
                btnEditar.Enabled = False
            End If

        End With

    End Sub
    Private Sub Preenche_grdPedidosI()

        If IsNothing(grdPedidosC.CurrentRow) Then Exit Sub

        '-- Config Where
        Dim vWhere As String = "Where pedforni.Id_Referencia = 'PDC-" & SqlTexto(CStr(grdPedidosC.CurrentRow.Cells("colcId").FormattedValue)) & "' "
        Dim vLeft As String = "Left Join produtos on pedforni.CodigoProduto = produtos.CodigoProduto "

        Dim vSQL As String = "Select pedforni.*, produtos.Descricao as 'DescProd', produtos.unidade "
        vSQL = vSQL & "From pedforni "

        vSQL = vSQL & vLeft & vWhere

        Dim vAtual As DataTable
        vAtual = vlADOCom.FillTable(vSQL)
        cGridview.Fill(grdPedidosI, vAtual, Nothing)

    End Sub

    '--- Status
    Private Sub btnEfetuado_Click(sender As Object, e As EventArgs) Handles btnEfetuado.Click
        Atualiza_PedidosC("A")
    End Sub
    Private Sub btnRecebido_Click(sender As Object, e As EventArgs) Handles btnRecebido.Click
        Atualiza_PedidosC("R")
    End Sub
    Private Sub btnCancelado_Click(sender As Object, e As EventArgs) Handles btnCancelado.Click
        Atualiza_PedidosC("C")
    End Sub
    ''' <summary>
    ''' Writes the new code to the database and to the cell, then repaints so the cell shows the
    ''' label and colour for the new status.
    ''' </summary>
    Private Sub Atualiza_PedidosC(ByVal varSituacao As String)

        If IsNothing(grdPedidosC.CurrentRow) Then Exit Sub

        Dim vId As String = grdPedidosC.CurrentRow.Cells("colcId").FormattedValue
        vlADOCom.Comando_SQL("Update pedfornc Set Situacao = '" & varSituacao & "' Where Id = '" & SqlTexto(vId) & "'", False)

        grdPedidosC.CurrentRow.Cells("colcSituacao").Value = varSituacao
        Pinta_grdPedidosC()

        mPNAlert.ShowAlert("Atualizado com sucesso.", mPNAlert.PNAlertType.Success, "")

    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        Exclui_PedidosC()
    End Sub
    Private Sub Exclui_PedidosC()

        If IsNothing(grdPedidosC.CurrentRow) Then Exit Sub

        ' The Id is taken from the grid cell and quoted for the Delete; only pedfornc is targeted
        ' here.
        Dim vId As String = grdPedidosC.CurrentRow.Cells("colcId").FormattedValue
        vlADOCom.Comando_SQL("Delete from pedfornc Where Id = '" & SqlTexto(vId) & "'", False)

        ' The row is removed from the grid only; the database was already updated above.
        grdPedidosC.Rows.Remove(grdPedidosC.CurrentRow)

        mPNAlert.ShowAlert("Excluído com sucesso.", mPNAlert.PNAlertType.Success, "")

        ' The items grid is cleared so it does not show lines of the removed order.
        grdPedidosI.Rows.Clear()

    End Sub
    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click

        ' The editor opens even with no header selected; only with a selection does it receive the
        ' Id through lblId and load that order with Procura_Pedido.
        cForms.openChildForm(fPedidosForn)

        If IsNothing(grdPedidosC.CurrentRow) Then Exit Sub

        fPedidosForn.lblId.Text = grdPedidosC.CurrentRow.Cells("colcId").FormattedValue
        fPedidosForn.Procura_Pedido()

    End Sub

    Private Sub grdPedidosC_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdPedidosC.CellContentClick

    End Sub
End Class
