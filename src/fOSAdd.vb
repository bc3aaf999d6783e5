Imports SolviVo.mPNAlert

Public Class fOSAdd
    ''' <summary>
    ''' Set to True at the end of Active_Load, so the permission read and screen clearing run on the
    ''' first activation only, while the connection check runs on every activation.
    ''' </summary>
    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Assigned in Load from either the web or the local connection, then used by every query and
    ''' save in this form.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String

    ''' <summary>
    ''' The flags are Shared, so every cPermissoes instance sees the same values; Permissoes_Get
    ''' fills them when the form is first activated.
    ''' </summary>
    Dim vPermissoes As New cPermissoes 'classe permissoes
    Private Class cPermissoes
        Public Shared Incluir As Boolean = False
        Public Shared Ativo As Boolean = False
        Public Shared DadosBasicos As Boolean = False
        Public Shared Credito As Boolean = False
    End Class 'classe permissoes

#Region "Movimento"
    ''' <summary>
    ''' Moves the form by dragging the title label: with no button pressed, the static fields keep
    ''' the pointer offset inside the control; while a button is held the form shifts by the change,
    ''' e.g. grabbed at X=40 and now at X=55 moves Left by 15, and the label moves with the form.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static deltaX As Single
        Static deltaY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            'Ele nao apertou o botao do mouse, entao so pega as coordenadas
            deltaX = e.X : deltaY = e.Y
        Else
            'Ele esta arrastando o formulario
            Me.Left += e.X - deltaX
            Me.Top += e.Y - deltaY
        End If
    End Sub
    ''' <summary>
    ''' Same drag handling for the title panel; its own static offsets are kept apart from the
    ''' label's.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static deltaX As Single
        Static deltaY As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            'Ele nao apertou o botao do mouse, entao so pega as coordenadas
            deltaX = e.X : deltaY = e.Y
        Else
            'Ele esta arrastando o formulario
            Me.Left += e.X - deltaX
            Me.Top += e.Y - deltaY
        End If
    End Sub


#End Region

#Region "Botoes da Borda Principal"
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        ' Toggles the side menu, and resets its width to 188 on each toggle.
        pnlMenuL.Visible = Not pnlMenuL.Visible : pnlMenuL.Width = 188
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub
#End Region
#Region "Botoes da Borda Menu Horizontal"
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

#End Region
#Region "Menu Lateral"

#End Region

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Places the form under the main window's title bar, a third of the spare body height
        ' down; e.g. a body 600 high and a form 300 high puts it 100 below the title bar.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' Pulls the form back so that it ends 4 pixels inside the main window's right edge when
        ' the offset past the fixed menu would push it out.
        If Me.Left + Me.Width > fPrincipal.Left + fPrincipal.Width Then Me.Left = fPrincipal.Left + fPrincipal.Width - Me.Width - 4

        ' Picks the web or local connection from the global flag; Activated uses it, so Load must
        ' run first.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The connection is opened on every activation; if it fails the form closes before any
        ' data is read.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso") : Me.Close()
            Exit Sub
        End If

        If vLoad = False Then Active_Load()
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter acts like Tab, moving focus to the next control and swallowing the key.
        If e.KeyChar = Chr(Keys.Enter) Then 'enter
            Dim ctl As Control = CType(sender, Control)
            ctl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(Keys.Escape) Then 'escape
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then 'seta para cima
            ' Up arrow acts like Shift+Tab, except in the observation box and the contacts grid,
            ' where the arrow keeps its own meaning.
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then 'F1
        End If
    End Sub

#Region "Programacao"
    ''' <summary>
    ''' Permissions are read before anything else because they need the connection chosen in Load;
    ''' the screen is cleared last, and only then is vLoad set.
    ''' </summary>
    Private Sub Active_Load()
        Permissoes_Get()
        Permissoes_Acesso(True)
        btnACadastro.PN_Checked = True : pnlMenuL.Visible = False
        Limpa_Tela()
        vLoad = True
    End Sub
    Private Sub Limpa_Tela()
        cForms.Clear(Me)
        grdProdutos.Select()
        ' Both buttons are enabled again here because loading an invoiced order disables them.
        btnGravar.Enabled = True
        btnFaturar.Enabled = True

        LblCreditoSuspenso.Visible = False : LblSubstituto.Visible = False
        lblSituacao.Text = ""
        lblTotalLiquido.Text = "0,00"
    End Sub
    Private Sub Permissoes_Get()
        ' Each flag is asked of cUsuario.Usuario_Acesso with the company CNPJ, the form title, an
        ' action key and the logged user.
        vPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Incluir", vgUsuario, vlADOCom)
        vPermissoes.Ativo = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Ativo.Atualizar", vgUsuario, vlADOCom)
        vPermissoes.DadosBasicos = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.DadosBasicos.Atualizar", vgUsuario, vlADOCom)
        vPermissoes.Credito = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Credito.Atualizar", vgUsuario, vlADOCom)
    End Sub
    Private Sub Permissoes_Acesso(varSet As Boolean)
        If varSet = False Then Exit Sub
    End Sub
    ''' <summary>
    ''' Doubles backslashes and single quotes so text can sit inside quoted SQL literals; e.g.
    ''' O'Neil\A becomes O''Neil\\A.
    ''' </summary>
    Private Function SqlTexto(varTexto As String) As String
        Return Replace(Replace(varTexto, "\", "\\"), "'", "''")
    End Function

#Region "Produtos"
    Private Sub btnFindProdutos_Click(sender As Object, e As EventArgs) Handles btnFindProdutos.Click
        ' Limits the product lookup to item type '09' under the title "Serviços"; once the modal
        ' closes, the chosen code is read from its lblCodigo.
        fConsultaProdutos.vWhere = " and TipoItem = '09' "
        fConsultaProdutos.lblTitulo.Text = "Serviços"
        cForms.OpenModal(fConsultaProdutos)
        Procura_Produto(fConsultaProdutos.lblCodigo.Text)
        fPrincipal.Select() : Me.Select() : grdProdutos.Select()
    End Sub
    ''' <summary>
    ''' Finds a service by code or barcode and writes its code, description, price and recurrence
    ''' into a grid row: the row given, or the current row when none is given.
    ''' </summary>
    Private Sub Procura_Produto(varCodigo As String, Optional varRowProd As Integer = -1)
        ' Empty or non-numeric input only clears the code cell of the grid's last row.
        If varCodigo = "" Or Not IsNumeric(varCodigo) Then
            grdProdutos.Rows(grdProdutos.Rows.Count - 1).Cells("colbCodigoProduto").Value = "" : Exit Sub
        End If
        varCodigo = cFormat.Digito6(varCodigo)

        ' The same formatted value is matched against both CodigoProduto and CodigoBarras.
        Dim vlStrWhere As String = "Where TipoItem = '09' and (CodigoProduto = '" & varCodigo & "' or CodigoBarras = '" & varCodigo & "') "

        Dim vlSQLAux As String = ""
        Dim vlIsFrom As String = "CP"
        Dim vlQtd As Double = 1

        Dim vlRow As Integer = varRowProd
        ' With no row given, the current row is used; if that is the grid's last row, a blank row
        ' is inserted before it, so the product lands in the inserted row at the same index.
        If vlRow = -1 Then
            vlRow = grdProdutos.CurrentRow.Index
            If grdProdutos.CurrentRow.Index = grdProdutos.Rows.Count - 1 Then grdProdutos.Rows.Insert(grdProdutos.Rows.Count - 1, "")
        End If
        If IsNumeric(grdProdutos.Rows(vlRow).Cells("colbQuantidade").FormattedValue) Then vlQtd = grdProdutos.Rows(vlRow).Cells("colbQuantidade").FormattedValue

Read_Cache:
        Dim vlSql As String = "Select * from produtos "
        vlSql &= vlSQLAux & vlStrWhere
        Dim vlRow1 As DataRow
        vlRow1 = vlADOCom.FindRow(vlSql)
        ' A match goes to the fill step. With no match on the first pass and a code starting with
        ' "2", the code is read as a scale barcode and searched once more.
        If vlADOCom.vIDNew = False Then
            GoTo Inclui_Produto

        ElseIf vlIsFrom = "CP" And Mid(varCodigo, 1, 1) = "2" Then 'balanca
            ' vlIsFrom changes to "Balanca" so the scale retry happens at most once.
            vlIsFrom = "Balanca"
            Try
                ' Characters 8 to 12 are read as thousandths, plus 0.0001, and the first 7
                ' characters become the barcode; e.g. 2123456012345 gives 1.2341 and barcode
                ' 2123456. Conversion errors end the search.
                vlQtd = Mid(varCodigo, 8, 5) * 1 / 1000 + 0.0001
                varCodigo = Mid(varCodigo, 1, 7)
                ' The retry searches by barcode only, without the item-type filter.
                vlStrWhere = "Where CodigoBarras = '" & varCodigo & "' "
            Catch ex As Exception
                Exit Sub
            End Try
            GoTo Read_Cache
        End If
        ' Reached when neither pass finds a product; the row is left as it was.
        Exit Sub

Inclui_Produto:
        ' The sale price fills the subtotal; Calcula_Total then updates the total and the
        ' highlighting.
        grdProdutos.Rows(vlRow).Cells("colbCodigoProduto").Value = vlRow1.Item("CodigoProduto").ToString
        grdProdutos.Rows(vlRow).Cells("colbDescricao").Value = vlRow1.Item("Descricao").ToString
        grdProdutos.Rows(vlRow).Cells("colbSubtotal").Value = cFormat.Moeda(vlRow1.Item("PrecoVenda").ToString, "", -1)

        grdProdutos.Rows(vlRow).Cells("colRecorrencia").Value = vlRow1.Item("Recorrencia").ToString

        Calcula_Total()
    End Sub
    ''' <summary>
    ''' Shows the description in bold CadetBlue for every row whose Recorrencia is numeric, that is,
    ''' lines that create a recurring task when saved.
    ''' </summary>
    Private Sub Pinta_grdProdutos()
        Dim newFontProdServi As Font
        newFontProdServi = New Drawing.Font("Segoe UI", 12, FontStyle.Bold)

        Dim i As Integer
        For i = 0 To grdProdutos.Rows.Count - 1
            If IsNumeric(grdProdutos.Rows(i).Cells("colRecorrencia").FormattedValue) Then
                grdProdutos.Rows(i).Cells("colbDescricao").Style.Font = newFontProdServi
                grdProdutos.Rows(i).Cells("colbDescricao").Style.ForeColor = Color.CadetBlue
            End If
        Next
    End Sub

#End Region

#Region "Grava Registro"
    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        ' The screen is cleared only when Grava_Registro reports success, so a failed check keeps
        ' the typed data.
        If Grava_Registro() Then Limpa_Tela()
    End Sub
    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
    End Sub
    ''' <summary>
    ''' Loads an order by number. The number is kept and written back because Limpa_Tela clears it
    ''' with the rest of the screen.
    ''' </summary>
    Private Sub Procura_Registro()
        Dim vlOSNumero = txtOSNum.Text
        Limpa_Tela()
        txtOSNum.Text = vlOSNumero

        Dim vlRows As DataRow = vlADOCom.FindRow("osc", "OSNumero = '" & SqlTexto(txtOSNum.Text) & "'")
        ' A header counts as loaded only when a row came back and vIDNew is False; otherwise the
        ' screen stays empty with just the number.
        If vlADOCom.vIDNew = False And Not IsNothing(vlRows) Then
            txtCodigoCliente.Text = vlRows.Item("ParticipanteId").ToString
            ' The client is resolved again from the registry, so current name, CPF and the credit
            ' and tax labels are shown rather than stored copies.
            Procura_Cliente(txtCodigoCliente.Text, False)

            lblTotalLiquido.Text = cFormat.Moeda(vlRows.Item("ValorTotal").ToString, "", -1)
            txtObservacao.Text = vlRows.Item("Observacao").ToString

            ' Situacao "9" is set when an order is invoiced; such orders are shown with both save
            ' and invoice disabled.
            If vlRows.Item("Situacao").ToString = "9" Then
                lblSituacao.Text = "Faturada" : lblSituacao.ForeColor = Color.DarkGreen
                btnGravar.Enabled = False : btnFaturar.Enabled = False
            Else
                lblSituacao.Text = "Aberta" : lblSituacao.ForeColor = Color.DodgerBlue
            End If

            ' Lines are stored in osI under the key "OSC-" plus the order number and come back in
            ' Item order.
            Dim vlTabela As DataTable = vlADOCom.FillTable("osI", "Id_Referencia = 'OSC-" & SqlTexto(txtOSNum.Text) & "' Order by Item")
            ' Procura_Produto is called without a row index below, so it starts from the current
            ' row, set to the first row here.
            grdProdutos.CurrentCell = grdProdutos.Rows(0).Cells("colbCodigoProduto")
            For linha = 0 To vlTabela.Rows.Count - 1
                vlRows = vlTabela.Rows(linha)

                ' The product lookup fills the row, then the stored description and subtotal
                ' overwrite what the catalogue gave, and each stored code is passed through its
                ' own lookup to show a name.
                Procura_Produto(vlRows("CodigoProduto"))
                grdProdutos.Rows(linha).Cells("colbDescricao").Value = vlRows.Item("Descricao").ToString
                grdProdutos.Rows(linha).Cells("colbTecnico").Value = vlRows.Item("CodigoTecnico").ToString
                Procura_TecnicoGrdProdutos(linha)
                grdProdutos.Rows(linha).Cells("colbCentroCusto").Value = vlRows.Item("CodCentroCusto").ToString
                Procura_CentroCustoGrdEd(linha)
                grdProdutos.Rows(linha).Cells("colbPlanoContas").Value = vlRows.Item("CodPlanoContas").ToString
                Procura_PlanoContasGrdEd(linha)
                grdProdutos.Rows(linha).Cells("colbSubtotal").Value = cFormat.Moeda(vlRows.Item("Subtotal").ToString, "", -1)
            Next
        End If
        Calcula_Total()
    End Sub
    ''' <summary>
    ''' Checks before saving: the order number must be numeric and a client must be shown, and each
    ''' grid row with a code needs a description (a valid service) and a technician. Rows with no
    ''' code are skipped.
    ''' </summary>
    Private Function Confere_Dados() As Boolean
        If IsNumeric(txtOSNum.Text) = False Then
            ShowAlert("Erro OS Número", PNAlertType.Warning, "") : Return False
        End If
        If lblCliente.Text = "" Then
            ShowAlert("Falta cliente", PNAlertType.Warning, "") : Return False
        End If
        For linha = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(linha).Cells("colbCodigoProduto").FormattedValue = "" Then
                Continue For
            End If
            If grdProdutos.Rows(linha).Cells("colbDescricao").FormattedValue = "" Then
                ShowAlert("Código de serviço inválido", PNAlertType.Warning, "") : Return False
            End If

            If grdProdutos.Rows(linha).Cells("colbTecnico").FormattedValue = "" Then
                ShowAlert("Selecionar técnico", PNAlertType.Warning, "") : Return False
            End If

        Next

        Return True
    End Function
    ''' <summary>
    ''' Saves the header and lines; on a failed check nothing is written and False is returned.
    ''' </summary>
    Private Function Grava_Registro() As Boolean
        If Confere_Dados() = False Then Return False

        Grava_Registro = False
        ' The code treats vIDNew True as a header not yet stored, and only then sets DataInclusao,
        ' so the creation date is kept on later saves.
        Dim vlRows As DataRow = vlADOCom.FindRow("osc", "OSNumero = '" & SqlTexto(txtOSNum.Text) & "'")
        If vlADOCom.vIDNew = True Then
            vlRows.Item("DataInclusao") = Date.Now
        End If

        vlRows.Item("OSNumero") = txtOSNum.Text
        vlRows.Item("DataAtualizacao") = Date.Now

        vlRows.Item("ParticipanteId") = txtCodigoCliente.Text
        vlRows.Item("ParticipanteCPFCNPJ") = txtCPF.Text
        ' Each save sets Situacao back to "0"; Faturar_OS sets "9" after a confirmed payment.
        vlRows.Item("Situacao") = "0"
        vlRows.Item("ValorTotal") = lblTotalLiquido.Text
        vlRows.Item("Observacao") = txtObservacao.Text
        ' UpdateRow gets no row argument, so it stays right after the FindRow and field
        ' assignments of the row it stores.
        vlADOCom.UpdateRow(Nothing)

        Dim vlItem = 0
        ' Rows without a code or a description are not saved and take no item number, so saved
        ' lines are numbered without gaps.
        For linha = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(linha).Cells("colbCodigoProduto").FormattedValue = "" Then
                Continue For
            End If
            If grdProdutos.Rows(linha).Cells("colbDescricao").FormattedValue = "" Then
                Continue For
            End If

            vlItem += 1
            vlRows = vlADOCom.FindRow("osi", "Id_Referencia = 'OSC-" & SqlTexto(txtOSNum.Text) & "' And Item = '" & vlItem & "'")

            vlRows.Item("Id_Referencia") = "OSC-" & txtOSNum.Text
            ' Item numbers the saved lines 1, 2, 3... Saving again finds and overwrites the stored
            ' line with the same number, and the lines above the last one are deleted below.
            vlRows.Item("Item") = vlItem
            vlRows.Item("CodigoProduto") = grdProdutos.Rows(linha).Cells("colbCodigoProduto").FormattedValue
            vlRows.Item("Descricao") = grdProdutos.Rows(linha).Cells("colbDescricao").FormattedValue
            ' The technician code comes from the colbCodTecnico column filled by the technician
            ' lookup, not from the name shown in colbTecnico; cost centre and account codes come
            ' the same way from colbCodCC and colbCodPC.
            vlRows.Item("CodigoTecnico") = grdProdutos.Rows(linha).Cells("colbCodTecnico").FormattedValue

            vlRows.Item("CodCentroCusto") = grdProdutos.Rows(linha).Cells("colbCodCC").FormattedValue
            vlRows.Item("CodPlanoContas") = grdProdutos.Rows(linha).Cells("colbCodPC").FormattedValue

            ' A non-numeric subtotal is stored as "0".
            If IsNumeric(grdProdutos.Rows(linha).Cells("colbSubtotal").FormattedValue) Then
                vlRows.Item("Subtotal") = grdProdutos.Rows(linha).Cells("colbSubtotal").FormattedValue
            Else
                vlRows.Item("Subtotal") = "0"
            End If
            vlADOCom.UpdateRow(Nothing)
            ' For a recurring line, the id of the line just saved ties a task card to it as "OSI-"
            ' plus that id, and the reminder falls Recorrencia days ahead, e.g. 30 gives a
            ' reminder 30 days from now.
            If IsNumeric(grdProdutos.Rows(linha).Cells("colRecorrencia").FormattedValue) Then
                'e retonar com o ID da tabela i OSI e Cartao de tarefas respectivamente para gerar relativo
                Dim vlNumTarefa As Integer = vlADOCom.GetRowID
                'inclui cartão de tarefas
                Dim vlCartao As New cTarefas.Cartao
                vlCartao.Id_Referencia = "OSI-" & vlNumTarefa
                vlCartao.LembrarEm = Date.Now.AddDays(grdProdutos.Rows(linha).Cells("colRecorrencia").FormattedValue)
                vlCartao.Fase = "Aberta"
                vlCartao.Titulo = "O.S. Recorrente"
                vlCartao.Descricao = "Entrar em contato com : " & txtCodigoCliente.Text & " - " & lblCliente.Text _
                    & " referente ao serviço de : " & grdProdutos.Rows(linha).Cells("colbCodigoProduto").FormattedValue _
                    & " - " & grdProdutos.Rows(linha).Cells("colbDescricao").FormattedValue _
                    & " (" & grdProdutos.Rows(linha).Cells("colbTecnico").FormattedValue & ")"
                cTarefas.Grava_Tarefa(vlCartao, vlADOCom)

            End If

        Next
        ' Removes stored lines numbered past the last one saved; e.g. an order saved before with 5
        ' lines and now with 3 loses items 4 and 5.
        vlADOCom.Comando_SQL("Delete from osi Where Item > '" & vlItem & "' And Id_Referencia = 'OSC-" & SqlTexto(txtOSNum.Text) & "'", False)
        Return True

    End Function
#End Region

#Region "Cliente"
    Private Sub btnAddCliente_Click(sender As Object, e As EventArgs) Handles btnAddCliente.Click
        ' Opens the client registration as a child form; the client still has to be picked or
        ' typed here afterwards.
        cForms.openChildForm(fClientesCad)
    End Sub
    Private Sub txtOSNum_TextChangeComplete(sender As Object, e As EventArgs) Handles txtOSNum.TextChangeComplete
        ' Finishing the order number loads that order, replacing whatever is on screen.
        Procura_Registro()
    End Sub
    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        ' The code picked in the modal search is copied back and resolved like typed input.
        cForms.OpenModal(fConsultaClientes)
        txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        Procura_Cliente(txtCodigoCliente.Text, False)
        fPrincipal.Select() : Me.Select()
    End Sub
    ''' <summary>
    ''' Looks a client up by CPF/CNPJ (formatted first) or by code (passed through Digito6), and
    ''' shows name, code, CPF and the credit-block and tax-substitute labels.
    ''' </summary>
    Private Sub Procura_Cliente(varCodigo As String, varIsCPF As Boolean)
        Dim vlStrWhere As String = ""
        If varIsCPF Then
            varCodigo = cFormat.Format_CPFCNPJ(varCodigo, False)
            vlStrWhere = "Where CPF = '" & SqlTexto(varCodigo) & "' "
            txtCPF.Text = varCodigo
        Else
            varCodigo = cFormat.Digito6(varCodigo)
            vlStrWhere = "Where Codigo = '" & SqlTexto(varCodigo) & "' "
            txtCodigoCliente.Text = varCodigo
        End If

        ' Fields are cleared before the query, so an unknown or inactive client leaves no name
        ' shown, and Confere_Dados then refuses to save.
        lblCliente.Text = ""
        txtCodigoCliente.Text = "" : txtCPF.Text = ""

        Dim vlFrom As String = ""
        Dim vlSql As String = "Select * from clientes "
        vlSql &= vlFrom & vlStrWhere
        Dim vlRows As DataRow = vlADOCom.FindRow(vlSql)
        If IsNothing(vlRows) Or vlADOCom.vIDNew = True Then
            Exit Sub
        ElseIf vlRows.Item("Ativo").ToString = "0" Then
            ShowAlert("Cliente inativo.", PNAlertType.Warning, "")
        Else
            LblCreditoSuspenso.Visible = False : LblSubstituto.Visible = False

            txtCodigoCliente.Text = vlRows.Item("Codigo").ToString
            txtCPF.Text = vlRows.Item("CPF").ToString
            lblCliente.Text = vlRows.Item("Nome").ToString

            ' BloquearCredito "1" shows the suspended-credit label.
            If vlRows.Item("BloquearCredito").ToString = "1" Then LblCreditoSuspenso.Visible = True
            ' A non-null SubstitutoTributario is converted from its text to the label's Boolean
            ' visibility.
            If Not IsDBNull(vlRows.Item("SubstitutoTributario")) Then LblSubstituto.Visible = vlRows.Item("SubstitutoTributario").ToString
        End If
    End Sub
    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        ' Typed codes go through the code search; the CPF box below uses the CPF search.
        Procura_Cliente(txtCodigoCliente.Text, False)
    End Sub
    Private Sub txtCPF_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Procura_Cliente(txtCPF.Text, True)
    End Sub
#End Region

#Region "Produtos"
    ''' <summary>
    ''' Sends each finished cell edit to the lookup for its column and always ends by recalculating
    ''' the total.
    ''' </summary>
    Private Sub grdProdutos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellEndEdit
        Dim vlRow As Integer = e.RowIndex.ToString() * 1
        Dim vlColumn As Integer = e.ColumnIndex.ToString() * 1
        Dim vlColumnName As String = grdProdutos.Columns(vlColumn).Name
        Dim vlValor As String = grdProdutos.Rows(vlRow).Cells(vlColumn).FormattedValue

        If vlColumnName = "colbCodigoProduto" Then Procura_Produto(grdProdutos.Rows(vlRow).Cells("colbCodigoProduto").FormattedValue)
        If vlColumnName = "colbSubtotal" Then
            If IsNumeric(vlValor) Then
                ' A numeric subtotal is reformatted by cFormat.Moeda, and anything else becomes 0
                ' so it can still be summed.
                grdProdutos.Rows(vlRow).Cells("colbSubtotal").Value = cFormat.Moeda(vlValor, "", -1)
            Else
                grdProdutos.Rows(vlRow).Cells("colbSubtotal").Value = 0
            End If
        End If
        ' These lookups get no row index, so they act on the current row, which is the one just
        ' edited.
        If vlColumnName = "colbTecnico" Then Procura_TecnicoGrdProdutos()
        If vlColumnName = "colbPlanoContas" Then Procura_PlanoContasGrdEd()
        If vlColumnName = "colbCentroCusto" Then Procura_CentroCustoGrdEd()
        Calcula_Total()
    End Sub
    ''' <summary>
    ''' Sums the subtotals inside the label's text: a row without a description has its subtotal
    ''' blanked first so it adds nothing, e.g. subtotals 150,00 and 49,90 give 199,9 before Moeda
    ''' formats the result.
    ''' </summary>
    Private Sub Calcula_Total()
        lblTotalLiquido.Text = "0"
        For linha = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(linha).Cells("colbDescricao").FormattedValue = "" Then _
                grdProdutos.Rows(linha).Cells("colbSubTotal").Value = ""
            If grdProdutos.Rows(linha).Cells("colbSubTotal").FormattedValue <> "" Then _
                lblTotalLiquido.Text += grdProdutos.Rows(linha).Cells("colbSubTotal").FormattedValue * 1
        Next
        lblTotalLiquido.Text = cFormat.Moeda(lblTotalLiquido.Text, "", -1)

        ' Highlighting is redone after every total, so rows added or loaded get their colour.
        Pinta_grdProdutos()
    End Sub

#End Region 'Produtos
#Region "Colunas Editaveis - Pesquisas"
    ''' <summary>
    ''' Resolves a technician in a grid row: the text typed in colbTecnico goes through Digito3 into
    ''' colbCodTecnico and the name cell is cleared; then an active user in a group named like
    ''' "Técnic…" is sought by exact code, else by a name containing that text.
    ''' </summary>
    Sub Procura_TecnicoGrdProdutos(Optional varRowPesq As Integer = -1)
        Dim vlRow As Integer = grdProdutos.CurrentRow.Index
        If varRowPesq >= 0 Then vlRow = varRowPesq
        Dim varCodigo As String = cFormat.Digito3(grdProdutos.Rows(vlRow).Cells("colbTecnico").FormattedValue)
        grdProdutos.Rows(vlRow).Cells("colbCodTecnico").Value = varCodigo
        grdProdutos.Rows(vlRow).Cells("colbTecnico").Value = ""
        ' With nothing typed, both the code and the name stay empty.
        If Trim(varCodigo) = "" Then
            Exit Sub
        End If

        Dim vlFrom As String = "SELECT usuarios.* FROM usuarios "
        vlFrom &= "LEFT JOIN usu_grupos ON usuarios.grupo = usu_grupos.Id "
        vlFrom &= "WHERE usuarios.codigo = '" & SqlTexto(varCodigo) & "' and Ativo = '1' and usu_grupos.grupo like 'Técnic%'"
        Dim TecnicoRows As DataRow = vlADOCom.FindRow(vlFrom)
        If vlADOCom.vIDNew = False Then
            grdProdutos.Rows(vlRow).Cells("colbTecnico").Value = TecnicoRows.Item("Nome").ToString
            ' The technician's Grupo value is copied into the cost-centre cell and resolved right
            ' away, so the line gets the cost centre from the user's group.
            If TecnicoRows.Item("Grupo").ToString <> "" Then
                grdProdutos.Rows(vlRow).Cells("colbCentroCusto").Value = TecnicoRows.Item("Grupo").ToString
                Procura_CentroCustoGrdEd(vlRow)
            End If
        Else
            vlFrom = "SELECT usuarios.* FROM usuarios "
            vlFrom &= "LEFT JOIN usu_grupos ON usuarios.grupo = usu_grupos.Id "
            vlFrom &= "WHERE usuarios.Nome like '%" & SqlTexto(varCodigo) & "%' and Ativo = '1' and usu_grupos.grupo like 'Técnic%'"
            TecnicoRows = vlADOCom.FindRow(vlFrom)
            If vlADOCom.vIDNew = False Then
                grdProdutos.Rows(vlRow).Cells("colbTecnico").Value = TecnicoRows.Item("Nome").ToString
                ' On a name match the found user's code replaces the typed text in colbCodTecnico.
                grdProdutos.Rows(vlRow).Cells("colbCodTecnico").Value = TecnicoRows.Item("Codigo").ToString
                If TecnicoRows.Item("Grupo").ToString <> "" Then
                    grdProdutos.Rows(vlRow).Cells("colbCentroCusto").Value = TecnicoRows.Item("Grupo").ToString
                    Procura_CentroCustoGrdEd(vlRow)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same technician lookup as above but against all active users, with no group join or group
    ''' filter.
    ''' </summary>
    Sub Procura_TecnicoGrdProdutosxx(Optional varRowPesq As Integer = -1)
        Dim vlRow As Integer = grdProdutos.CurrentRow.Index
        If varRowPesq >= 0 Then vlRow = varRowPesq
        Dim varCodigo As String = cFormat.Digito3(grdProdutos.Rows(vlRow).Cells("colbTecnico").FormattedValue)
        grdProdutos.Rows(vlRow).Cells("colbCodTecnico").Value = varCodigo
        grdProdutos.Rows(vlRow).Cells("colbTecnico").Value = ""
        If Trim(varCodigo) = "" Then
            Exit Sub
        End If

        Dim TecnicoRows As DataRow = vlADOCom.FindRow("Usuarios", "Codigo = '" & SqlTexto(varCodigo) & "' and Ativo = '1'")
        If vlADOCom.vIDNew = False Then
            grdProdutos.Rows(vlRow).Cells("colbTecnico").Value = TecnicoRows.Item("Nome").ToString
            If TecnicoRows.Item("Grupo").ToString <> "" Then
                grdProdutos.Rows(vlRow).Cells("colbCentroCusto").Value = TecnicoRows.Item("Grupo").ToString
                Procura_CentroCustoGrdEd(vlRow)
            End If
        Else
            TecnicoRows = vlADOCom.FindRow("Usuarios", "Nome like '%" & SqlTexto(varCodigo) & "%' and Ativo = '1'")
            If vlADOCom.vIDNew = False Then
                grdProdutos.Rows(vlRow).Cells("colbTecnico").Value = TecnicoRows.Item("Nome").ToString
                grdProdutos.Rows(vlRow).Cells("colbCodTecnico").Value = TecnicoRows.Item("Codigo").ToString
                If TecnicoRows.Item("Grupo").ToString <> "" Then
                    grdProdutos.Rows(vlRow).Cells("colbCentroCusto").Value = TecnicoRows.Item("Grupo").ToString
                    Procura_CentroCustoGrdEd(vlRow)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Resolves a chart-of-accounts entry: the typed value goes through SubGrupo into colbCodPC,
    ''' then an exact code match, else a description containing it, fills the display cell with the
    ''' description. An empty cell also empties colbCodPC.
    ''' </summary>
    Sub Procura_PlanoContasGrdEd(Optional varRowPesq As Integer = -1)
        Dim vlRow As Integer = grdProdutos.CurrentRow.Index
        If varRowPesq >= 0 Then vlRow = varRowPesq
        If grdProdutos.Rows(vlRow).Cells("colbPlanoContas").FormattedValue = "" Then
            grdProdutos.Rows(vlRow).Cells("colbCodPC").Value = "" : Exit Sub
        End If

        Dim varCodigo As String = cFormat.SubGrupo(grdProdutos.Rows(vlRow).Cells("colbPlanoContas").FormattedValue).ToString
        grdProdutos.Rows(vlRow).Cells("colbCodPC").Value = varCodigo
        grdProdutos.Rows(vlRow).Cells("colbPlanoContas").Value = ""

        ' Only a non-empty, all-blank value stops here; a value with no match leaves the display
        ' empty and the typed value in colbCodPC.
        If Trim(varCodigo) = "" And varCodigo.Length > 0 Then
            Exit Sub
        End If

        Dim vlRows As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & SqlTexto(varCodigo) & "'")
        If vlADOCom.vIDNew = False Then
            grdProdutos.Rows(vlRow).Cells("colbPlanoContas").Value = vlRows.Item("Descricao").ToString
        Else
            vlRows = vlADOCom.FindRow("caixa_planocontas", "Descricao like '%" & SqlTexto(varCodigo) & "%'")
            If vlADOCom.vIDNew = False Then
                grdProdutos.Rows(vlRow).Cells("colbPlanoContas").Value = vlRows.Item("Descricao").ToString
                grdProdutos.Rows(vlRow).Cells("colbCodPC").Value = vlRows.Item("Codigo").ToString
            End If
        End If
    End Sub
    ''' <summary>
    ''' Resolves a cost centre the same way as the chart-of-accounts lookup, into colbCodCC, against
    ''' the centrocusto table; the technician lookup also calls it after copying the user's group.
    ''' </summary>
    Sub Procura_CentroCustoGrdEd(Optional varRowPesq As Integer = -1)
        Dim vlRow As Integer = grdProdutos.CurrentRow.Index
        If varRowPesq >= 0 Then vlRow = varRowPesq
        If grdProdutos.Rows(vlRow).Cells("colbCentroCusto").FormattedValue = "" Then
            grdProdutos.Rows(vlRow).Cells("colbCodCC").Value = "" : Exit Sub
        End If

        Dim varCodigo As String = cFormat.SubGrupo(grdProdutos.Rows(vlRow).Cells("colbCentroCusto").FormattedValue).ToString
        grdProdutos.Rows(vlRow).Cells("colbCodCC").Value = varCodigo
        grdProdutos.Rows(vlRow).Cells("colbCentroCusto").Value = ""

        If Trim(varCodigo) = "" And varCodigo.Length > 0 Then
            Exit Sub
        End If

        Dim vlRows As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & SqlTexto(varCodigo) & "'")
        If vlADOCom.vIDNew = False Then
            grdProdutos.Rows(vlRow).Cells("colbCentroCusto").Value = vlRows.Item("Descricao").ToString
        Else
            vlRows = vlADOCom.FindRow("centrocusto", "Descricao like '%" & SqlTexto(varCodigo) & "%'")
            If vlADOCom.vIDNew = False Then
                grdProdutos.Rows(vlRow).Cells("colbCentroCusto").Value = vlRows.Item("Descricao").ToString
                grdProdutos.Rows(vlRow).Cells("colbCodCC").Value = vlRows.Item("Codigo").ToString
            End If
        End If
    End Sub


#End Region

#Region "Excluir selecionados"
    Private Sub btnExcluirProduto_Click(sender As Object, e As EventArgs) Handles btnExcluirProduto.Click
        Excluir_ItemGrdProdutos()
    End Sub
    Private Sub grdProdutos_SelectionChanged(sender As Object, e As EventArgs) Handles grdProdutos.SelectionChanged
        ' SelectionChanged can fire with no current row, e.g. while the grid is being cleared.
        If IsNothing(grdProdutos.CurrentRow) Then Exit Sub
        ' Back on a row with a service, the delete button disabled on an empty row is enabled again.
        If grdProdutos.CurrentRow.Cells("colbDescricao").FormattedValue <> "" Then btnExcluirProduto.Enabled = True
    End Sub
    ''' <summary>
    ''' Deletes the current service line after a Yes/No question whose default is No; nothing
    ''' happens while the code column is read-only.
    ''' </summary>
    Private Sub Excluir_ItemGrdProdutos()

        If grdProdutos.Columns("colbCodigoProduto").ReadOnly Then Exit Sub
        Dim vlRow = grdProdutos.CurrentRow.Index
        If grdProdutos.Rows(vlRow).Cells("colbDescricao").FormattedValue <> "" Then
            Dim vlResult As MsgBoxResult
            vlResult = MsgBox("Confirma excluir serviço : " & vbNewLine _
             & grdProdutos.Rows(vlRow).Cells("colbDescricao").FormattedValue & " ?",
             MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question + MsgBoxStyle.YesNo,
             "Confirmação")
            If vlResult = MsgBoxResult.No Then Exit Sub
        Else
            ' On a row with no service the button is disabled instead; SelectionChanged enables it
            ' again.
            btnExcluirProduto.Enabled = False : Exit Sub
        End If
        ' Any exception from Remove is ignored, and the total is recalculated either way.
        Try
            grdProdutos.Rows.Remove(grdProdutos.CurrentRow)
        Catch ex As Exception
        End Try

        Calcula_Total()


    End Sub
#End Region

#Region "Faturar O.S."
    ''' <summary>
    ''' Invoicing runs in order: save, payment, then the header is read again and stamped with
    ''' DataFaturamento and Situacao "9", and the payment records are written under "OSC-" plus the
    ''' order number. A failed save or a cancelled payment changes nothing further.
    ''' </summary>
    Private Sub Faturar_OS()
        If Grava_Registro() Then
            If Efetua_Pgto() Then
                Dim vlRows As DataRow = vlADOCom.FindRow("osc", "OSNumero = '" & SqlTexto(txtOSNum.Text) & "'")
                vlRows.Item("DataFaturamento") = Date.Now
                vlRows.Item("Situacao") = "9"
                vlADOCom.UpdateRow(Nothing)
                fPagamentos.lblDocOrigem.Text = "OS-" & txtOSNum.Text
                fPagamentos.Grava_PagamentosMFP("OSC-" & txtOSNum.Text)

                Limpa_Tela()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sets up the payment form for an incoming payment (lblTipoES "E") with this order's client
    ''' and total, shows it modally, and reports whether the payment was confirmed.
    ''' </summary>
    Private Function Efetua_Pgto() As Boolean
        fPagamentos.Close()
        fPagamentos.lblTipoES.Text = "E"

        ' The cash permission also decides the card, PIX and cash-confirm controls; without it the
        ' billing choices are limited to blank, (Indefinida) and Boleto.
        fPagamentos.btnADinheiro.Enabled = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Pgto.Dinheiro", vgUsuario, vlADOCom)
        fPagamentos.txtDinRecebido.Visible = fPagamentos.btnADinheiro.Enabled
        fPagamentos.btnConfirmaDin.Enabled = fPagamentos.btnADinheiro.Enabled
        fPagamentos.btnACartaoD.Enabled = fPagamentos.btnADinheiro.Enabled
        fPagamentos.btnACartaoC.Enabled = fPagamentos.btnADinheiro.Enabled
        fPagamentos.btnAPIX.Enabled = fPagamentos.btnADinheiro.Enabled
        If fPagamentos.btnADinheiro.Enabled = False Then
            'inclui caixa mensal pagamento montado
            fPagamentos.cboFormaCobranca.Items.Clear()
            cCombobox.AddItem(fPagamentos.cboFormaCobranca, "", "")
            cCombobox.AddItem(fPagamentos.cboFormaCobranca, "(Indefinida)", "-")
            cCombobox.AddItem(fPagamentos.cboFormaCobranca, "Boleto", "001")
        End If

        ' Gross, net and amount to receive all start at the order total, with no discount.
        fPagamentos.lblValorBruto.Text = lblTotalLiquido.Text
        fPagamentos.txtDescontoRS.Text = "0"
        fPagamentos.lblValorLiquido.Text = lblTotalLiquido.Text
        fPagamentos.lblValorReceber.Text = lblTotalLiquido.Text

        fPagamentos.txtCodigoCliente.Text = txtCodigoCliente.Text
        fPagamentos.txtCPF.Text = txtCPF.Text
        fPagamentos.lblCliente.Text = lblCliente.Text
        fPagamentos.lblOrigPagamento.Text = "OS"

        cForms.OpenModal(fPagamentos)
        ' The payment form leaves "False" in LblConfirmado when not confirmed; the form is then
        ' closed and invoicing stops.
        If fPagamentos.LblConfirmado.Text = "False" Then
            fPagamentos.Close() : Return False
        Else
            Return True
        End If

    End Function

    Private Sub btnFaturar_Click(sender As Object, e As EventArgs) Handles btnFaturar.Click
        ' Saving comes first inside Faturar_OS, so unsaved grid edits are stored before payment.
        Faturar_OS()
    End Sub

#End Region


#End Region 'Programacao



End Class
