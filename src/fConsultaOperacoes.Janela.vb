' A draggable child window lists internal operations, filtered by date, customer, seller, product,
' product group, operation type and user group. Load places the window relative to fPrincipal and
' picks the web or local connection into vlADOCom, which every query then uses. Activated opens
' that connection each time the window gains focus. On the first activation, Active_Load fills the
' type combo, resets the screen and loads the operations grid, and only then is the user's access
' checked. ConfigWhere turns the filter controls into one WHERE clause that the grid fillers build
' on.
Imports MySql.Data.MySqlClient

Partial Public Class fConsultaOperacoes
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' fd/fe hold the grab point inside lblTitulo and ff/fg the grab point inside pnlTitulo, so
    ''' each control drags from its own point.
    ''' </summary>
    Private fd, fe, ff, fg As Integer

    Private Sub lblTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button held the current point is recorded; with a button held the form shifts by
        ' the difference. For example, grabbed at X=30 and moved to X=45, the form moves 15 px
        ' right, so the cursor is back at X=30 relative to the label.
        If e.Button = Windows.Forms.MouseButtons.None Then
            fd = e.X
            fe = e.Y
        Else
            Me.Left = Me.Left + (e.X - fd)
            Me.Top = Me.Top + (e.Y - fe)
        End If
    End Sub

    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            ff = e.X
            fg = e.Y
        Else
            Me.Left = Me.Left + (e.X - ff)
            Me.Top = Me.Top + (e.Y - fg)
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub fMe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Vertical spot is below the main title bar plus a third of the leftover body height.
        ' Example: Top 100, title 40, body 700, form 400 gives 140 + 100 = 240.
        Me.Top = (fPrincipal.Top + fPrincipal.pnlTitulo.Height) + (((fPrincipal.pnlBody.Height) - Me.Height) / 3)
        Me.Left = (fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width) + 20
        ' If the right edge would pass the main window's right edge, the form is pulled left to
        ' end 4 px inside it.
        If (Me.Left + Me.Width) > (fPrincipal.Left + fPrincipal.Width) Then
            Me.Left = (fPrincipal.Left + fPrincipal.Width - Me.Width) - 4
        End If

        If varServidorWebBool = True Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires on every focus gain, so the connection is reopened each time; a failure
        ' closes the form.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Me.Close()
            Exit Sub
        End If

        ' vLoad is set True only at the end of Active_Load, so the one-time load and the access
        ' check run on the first activation only.
        If vLoad = False Then
            Active_Load()
            If cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "OpInternas.Consultar", MUsuarios.vgUsuario, vlADOCom) = False Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Me.Close()
                Exit Sub
            End If
        End If
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves focus to the next control, wrapping at the end; Handled stops the key from
        ' reaching the control.
        If e.KeyChar = Chr(13) Then
            Dim senderC As Control = CType(sender, Control)
            senderC.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        If e.KeyChar = Chr(27) Then
        End If
    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow sends Shift+Tab, moving focus to the previous control.
        If e.KeyCode = Keys.Up Then
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

    ''' <summary>
    ''' The combo must be filled before Limpa_Tela sets SelectedIndex 0, and both must happen before
    ''' the grid query reads the type filter.
    ''' </summary>
    Private Sub Active_Load()
        btnAGeral.PN_Checked = True
        Carrega_CboTipo()
        Limpa_Tela()
        Preenche_grdOperacoes()

        vLoad = True
    End Sub

    Private Sub Limpa_Tela()
        ' cForms.Clear runs only before the first load; later calls only reset the type combo to
        ' its first entry.
        If vLoad = False Then
            cForms.Clear(Me)
        End If

        cboTipo.SelectedIndex = 0
    End Sub

    Private Sub btnAGeral_Click(sender As Object, e As EventArgs) Handles btnAGeral.Click
        Preenche_grdOperacoes()
    End Sub

    Private Sub btnAGrupos_Click(sender As Object, e As EventArgs) Handles btnAGrupos.Click
        Preenche_grdGrupos()
    End Sub

    Private Sub btnACProdutos_Click(sender As Object, e As EventArgs) Handles btnACProdutos.Click
        ' ConfigWhere tests lblProduto, so clearing it drops the product filter before the reload.
        lblProduto.Text = ""
        txtCodProduto.Text = ""
        txtGrupoInterno.Text = ""
        lblGrupoInterno.Text = ""
        Preenche_grdProdutos()
    End Sub

    Private Sub btnAVendedores_Click(sender As Object, e As EventArgs) Handles btnAVendedores.Click
        ' Clearing lblVendedor drops the seller filter, because ConfigWhere tests the label, not
        ' the text box.
        txtVendedor.Text = ""
        lblVendedor.Text = ""
        Preenche_grdVendedores()
    End Sub

    Private Sub Carrega_CboTipo()
        ' The second argument is the code that ConfigWhere puts into the CodigoTipoOp filter.
        cCombobox.AddItem(cboTipo, "Orçamento", "ORC")
        cCombobox.AddItem(cboTipo, "Pré Venda", "PRE")
        cCombobox.AddItem(cboTipo, "Venda Reserva", "VDR")
        cCombobox.AddItem(cboTipo, "Pedidos", "VND")
    End Sub

    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click

        ' The shared search form is set up with columns, table and search field, then shown
        ' modally. The chosen code is read from its lblCodigo before the form is disposed.
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome / Razão Social", 400, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome Fantasia", 150, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("CPF", "CPF/CNPJ", 150, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Telefone", "Telefone", 120, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("Endereco", "Endereço", 150, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Clientes"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"
        cForms.OpenModal(pGeral)
        txtCodCliente.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()

        ' Reselecting the main form and then this one fires Activated again; vLoad is already
        ' True, so only the connection is reopened.
        fPrincipal.Select()
        Me.Select()

        ' Procura_Cliente reformats the code and fills the customer's CPF and name.
        Procura_Cliente(txtCodCliente.Text, False)
    End Sub

    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        ' Switches between the first two tabs.
        If tabAbas.SelectedIndex = 1 Then
            tabAbas.SelectedIndex = 0
        Else
            tabAbas.SelectedIndex = 1
        End If
    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        ' The button stays disabled while the grid for the current tab reloads.
        btnAtualizar.Enabled = False
        If tabAbas.SelectedIndex = 0 Then Preenche_grdOperacoes()
        If tabAbas.SelectedIndex = 1 Then Preenche_grdOperacoes()
        If tabAbas.SelectedIndex = 2 Then Preenche_grdGrupos()
        If tabAbas.SelectedIndex = 3 Then Preenche_grdProdutos()
        If tabAbas.SelectedIndex = 4 Then Preenche_grdVendedores()
        If tabAbas.SelectedIndex = 5 Then Preenche_grdProdMes()
        If tabAbas.SelectedTab.TabIndex = TabPage7.TabIndex Then Preenche_grdUsuarios()
        If tabAbas.SelectedIndex = 7 Then Preenche_grdPagamentos()
        btnAtualizar.Enabled = True
    End Sub

    Private Function ConfigWhere() As String
        Dim Where As String = ""
        ' A base condition lets every later filter be appended with a leading "And".
        Where = "Where opinternai.Id <> '' "

        ' Unless canceled ones are included, only operations with Situacao '1' are kept.
        If chkCanceladas.Checked = False Then Where += "And (opinternac.Situacao = '1') "

        ' Whole days are covered, from 00:00:00 on the start date to 23:59:59 on the end date.
        If dtODataInicio.Checked = True Then Where += "And opinternac.DataOperacao >= '" & cFormat.DataMySQL(dtODataInicio.Value) & " 00:00:00' "
        If dtODataFinal.Checked = True Then Where += "And opinternac.DataOperacao <= '" & cFormat.DataMySQL(dtODataFinal.Value) & " 23:59:59' "

        If txtCodCliente.Text <> "" Then Where += "And opinternac.CodigoCliente = '" & MySqlHelper.EscapeString(txtCodCliente.Text) & "' "
        ' Whether the filter applies is decided by the label, filled by a lookup, while the value
        ' comes from the text box.
        If lblVendedor.Text <> "" Then Where += "And opinternai.CodigoVendedor = '" & MySqlHelper.EscapeString(txtVendedor.Text) & "' "
        If lblProduto.Text <> "" Then Where += "And opinternai.CodigoProduto = '" & MySqlHelper.EscapeString(txtCodProduto.Text) & "' "

        ' Prefix match: group text "01" matches every product group starting with "01".
        If lblGrupoInternoFt.Text <> "" Then Where += "And produtos.Grupo like '" & MySqlHelper.EscapeString(txtGrupoInternoFt.Text) & "%' "

        If cCombobox.GetValue(cboTipo) <> "" Then Where += "And opinternac.CodigoTipoOp = '" & cCombobox.GetValue(cboTipo) & "' "

        ' This refers to whichever usuarios join Preenche_grdOperacoes chose.
        If lblGrupo.Text <> "" Then Where += "And Usuarios.Grupo = '" & MySqlHelper.EscapeString(txtGrupo.Text) & "' "

        Return Where
    End Function

    Public Sub Preenche_grdOperacoes()
        tabAbas.SelectedTab = TabPage1

        ' ConfigWhere filters on item rows, so grouping by header Id keeps one row per operation.
        Dim Where As String = ConfigWhere()
        Where += "Group By opinternac.Id "

        Dim Join As String = ""
        Join += "LEFT JOIN opinternai ON opinternai.Id_Referencia = CONCAT('OPC-', opinternac.Id)  "
        ' With a user-group filter, users are joined through the item's technician; otherwise
        ' through the header's seller. NomeVendedor follows whichever join is chosen.
        If lblGrupo.Text <> "" Then
            Join += "LEFT JOIN usuarios ON usuarios.codigo = opinternai.CodigoTecnico "
        Else
            Join += "LEFT JOIN usuarios ON usuarios.codigo = opinternac.CodigoVendedor "
        End If
        ' produtos is joined only when the group filter needs produtos.Grupo.
        If lblGrupoInternoFt.Text <> "" Then Join += "LEFT JOIN produtos ON produtos.codigoProduto = opinternai.CodigoProduto "

        Dim varSql As String = ""
        varSql = "Select opinternac.*, usuarios.nome as NomeVendedor from opinternac "
        varSql += Join + Where

        Dim dt As DataTable = vlADOCom.FillTable(varSql)

        ' Above 2000 rows the method returns before the grid is touched, so the previous results
        ' stay shown.
        If dt.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", vbInformation, "Aviso")
            Exit Sub
        End If

        lblCarregando.Visible = True
        grdOperacoes.Visible = False
        cGridview.Fill(grdOperacoes, dt, lblCarregando)
        grdOperacoes.Visible = True
        lblCarregando.Visible = False
        Pinta_grdOperacoes()

        ' The customer and receivables buttons follow whether the current row has a customer code;
        ' with no current row their state is left as it was.
        If Not IsNothing(grdOperacoes.CurrentRow) Then
            If grdOperacoes.CurrentRow.Cells("cCodigoCliente").FormattedValue <> "" Then
                btnACliente.Enabled = True
                btnAReceber.Enabled = True
            Else
                btnACliente.Enabled = False
                btnAReceber.Enabled = False
            End If
        End If

        ' Cancel is enabled only when the current row has Situacao "1".
        btnCancelar.Enabled = False
        If Not IsNothing(grdOperacoes.CurrentRow) Then
            If grdOperacoes.CurrentRow.Cells("cSituacao").FormattedValue = "1" Then
                btnCancelar.Enabled = True
            End If
        End If
    End Sub

    Private Sub Procura_Cliente(varCodigo As String, varIsCPF As Boolean)
        Dim sWhere As String = ""
        ' A CPF search formats the value and matches the CPF column; otherwise the code goes
        ' through Digito6 and matches Codigo. Either way the normalized value is written back to
        ' its box.
        If varIsCPF = True Then
            varCodigo = cFormat.Format_CPFCNPJ(varCodigo, False)
            sWhere = "Where CPF = '" & MySqlHelper.EscapeString(varCodigo) & "' "
            txtCPFCliente.Text = varCodigo
        Else
            varCodigo = cFormat.Digito6(varCodigo)
            sWhere = "Where Codigo = '" & MySqlHelper.EscapeString(varCodigo) & "' "
            txtCodCliente.Text = varCodigo
        End If

        Dim Join As String = ""
        Dim varSql As String = ""
        varSql = "Select * from clientes "
        varSql += Join + sWhere
        Dim dr As DataRow = vlADOCom.FindRow(varSql)
        ' The fields are overwritten only when vIDNew is False after FindRow.
        If vlADOCom.vIDNew = False Then
            txtCodCliente.Text = dr.Item("Codigo").ToString
            txtCPFCliente.Text = dr.Item("CPF").ToString
            lblCliente.Text = dr.Item("Nome").ToString
        End If
    End Sub
End Class
