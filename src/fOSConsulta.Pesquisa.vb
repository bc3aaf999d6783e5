' Searches service orders by inclusion and billing date ranges, lists them with their items, and
' cancels the selected order. The connection is picked in Load, opened on each activation, and on
' the first activation Active_Load reads the permissions. btnAtualizar runs Pesquisa_OSs, which
' builds the filter with ConfigWhere, fills grdOperacoes, relabels and totals it in
' Pinta_grdOperacoes, then loads the current order's items through Procura_Servicos. Cancelling
' renames the order number with a "-Can" mark, moves its items to the new reference, and posts an
' outgoing entry for each incoming payment, with extra steps for cash and term payments.
Imports MySql.Data.MySqlClient
Imports SolviVo.cCaixa
Imports SolviVo.cContasRP

Partial Public Class fOSConsulta
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Flags filled by Permissoes_Get from the "Clientes." access keys; being Shared, one set of
    ''' values serves every instance of the form.
    ''' </summary>
    Private Class cPermissoes
            Public Shared Incluir As Boolean = False
            Public Shared Ativo As Boolean = False
            Public Shared DadosBasicos As Boolean = False
            Public Shared Credito As Boolean = False
        End Class

    ''' <summary>
    ''' Drags the borderless form: while no button is down it records the cursor point inside the
    ''' label, and once a button is down it moves the form by the cursor's distance from that point.
    ''' Example: grabbed at X=10, a move event at X=15 shifts the form 5 pixels right, which brings
    ''' the cursor back to X=10 inside the label. Static keeps the anchor between events.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static aX1 As Single
        Static aY1 As Single
        If e.Button = 0 Then
            aX1 = e.X
            aY1 = e.Y
        Else
            Me.Left = Me.Left + (e.X - aX1)
            Me.Top = Me.Top + (e.Y - aY1)
        End If
    End Sub

    ''' <summary>
    ''' Same drag as on lblTitulo, with its own Static anchor so the two controls' grab points never
    ''' mix.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static aX2 As Single
        Static aY2 As Single
        If e.Button = 0 Then
            aX2 = e.X
            aY2 = e.Y
        Else
            Me.Left = Me.Left + (e.X - aX2)
            Me.Top = Me.Top + (e.Y - aY2)
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form inside fPrincipal: below its title bar plus a third of the room pnlBody
        ' leaves, and 20 pixels past the fixed menu.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' Pulls the form back so its right edge sits 4 pixels inside fPrincipal. Example: Left 0,
        ' Width 1000, menu 200, form 900 wide gives Left 220; 1120 > 1000, so Left becomes 96.
        If Me.Left + Me.Width > fPrincipal.Left + fPrincipal.Width Then
            Me.Left = fPrincipal.Left + fPrincipal.Width - Me.Width - 4
        End If
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub
    ''' <summary>
    ''' Activated fires each time the form regains focus, so the connection is opened each time; a
    ''' failure closes the form before any load work runs.
    ''' </summary>
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Me.Close()
            Exit Sub
        End If
        ' vLoad is set at the end of Active_Load, so permissions and clearing happen only on the
        ' first activation.
        If Not vLoad Then
            Active_Load()
        End If
    End Sub
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            ' Enter acts like Tab, moving forward to the next control; marking it handled keeps
            ' the key from reaching the control.
            Case Chr(Keys.Enter)
                Dim NextControl As Control = CType(sender, Control)
                NextControl.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.Handled = True
            Case Chr(Keys.Escape)
        End Select
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow moves focus backward with Shift+Tab, except in txtObservacao and grdContatos,
        ' where Up keeps its own meaning inside the control.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then
                Return
            End If
            If Me.ActiveControl.Name = "grdContatos" Then
                Return
            End If
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub
    ''' <summary>
    ''' Permissions are read before the screen is cleared, and vLoad is set last, since Limpa_Tela
    ''' clears only while vLoad is still False.
    ''' </summary>
    Private Sub Active_Load()
        Permissoes_Get()
        Permissoes_Acesso(True)
        Limpa_Tela()
        vLoad = True
    End Sub
    Private Sub Limpa_Tela()
        If Not vLoad Then
            cForms.Clear(Me)
        End If
    End Sub
    ''' <summary>
    ''' Each flag is its own Usuario_Acesso call keyed by company CNPJ, this form's title text, an
    ''' access key and the current user.
    ''' </summary>
    Private Sub Permissoes_Get()
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Incluir", vgUsuario, vlADOCom)
        cPermissoes.Ativo = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Ativo.Atualizar", vgUsuario, vlADOCom)
        cPermissoes.DadosBasicos = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.DadosBasicos.Atualizar", vgUsuario, vlADOCom)
        cPermissoes.Credito = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Credito.Atualizar", vgUsuario, vlADOCom)
    End Sub
    Private Sub Permissoes_Acesso(ByVal varSet As Boolean)
        If Not varSet Then
            Return
        End If
    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Pesquisa_OSs()
    End Sub
    Private Function ConfigWhere() As String
        ' The base condition always holds, so each optional filter below can start with "And".
        ' With no picker checked, every order is listed.
        Dim wPesq As String = "Where osc.Id <> '' "
        If dtODataInicio.Checked Then
            ' Start bounds get 00:00:00 and end bounds 23:59:59, so both chosen days are included
            ' whole.
            wPesq += "And OSC.DataInclusao >= '" & cFormat.DataMySQL(dtODataInicio.Value) & " 00:00:00' "
        End If
        If dtODataFinal.Checked Then
            wPesq += "And OSC.DataInclusao <= '" & cFormat.DataMySQL(dtODataFinal.Value) & " 23:59:59' "
        End If
        If dtFatDataInicio.Checked Then
            wPesq += "And OSC.DataFaturamento >= '" & cFormat.DataMySQL(dtFatDataInicio.Value) & " 00:00:00' "
        End If
        If dtFatDataFinal.Checked Then
            wPesq += "And OSC.DataFaturamento <= '" & cFormat.DataMySQL(dtFatDataFinal.Value) & " 23:59:59' "
        End If
        Return wPesq
    End Function
    Private Sub Pesquisa_OSs()
        Dim wPesq As String = ConfigWhere()

        wPesq += " Order by OSNumero"

        Dim vLeft As String = ""
        vLeft += "Left Join Clientes on Clientes.codigo = osc.participanteid "
        Dim wSQLLista As String = "Select osc.*, Clientes.nome as NomeCliente from osc "
        wSQLLista += vLeft & wPesq
        ' The whole result is read before the count is checked; more than 2000 rows leaves both
        ' grids as they were.
        Dim dt As DataTable = vlADOCom.FillTable(wSQLLista)
        If dt.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", vbInformation, "Aviso")
            Exit Sub
        End If
        lblCarregando.Visible = True
        grdOperacoes.Visible = False
        cGridview.Fill(grdOperacoes, dt, lblCarregando)
        ' Relabelling runs before Procura_Servicos, because for a cancelled order it moves the
        ' full number into the Tag that the item lookup needs.
        Pinta_grdOperacoes()
        Procura_Servicos()
        grdOperacoes.Visible = True
        lblCarregando.Visible = False
    End Sub
    ''' <summary>
    ''' Replaces situation codes with labels: 0 becomes Ab in blue, 9 Fat in green, and 8 Can with
    ''' the whole row in red strikeout. The checks run in sequence, so once a code is replaced the
    ''' later checks see the label, not the code. The total adds cTotalLiquido of every row,
    ''' cancelled ones included, and the count shows all rows.
    ''' </summary>
    Private Sub Pinta_grdOperacoes()
        Dim wVTotal As Double = 0
        Dim wVSubtotal As Double = 0
        For wInt As Integer = 0 To grdOperacoes.Rows.Count - 1
            If grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").FormattedValue = "0" Then
                grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").Value = "Ab"
                grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").Style.ForeColor = Color.DodgerBlue
                grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)
            End If
            If grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").FormattedValue = "9" Then
                grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").Value = "Fat"
                grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").Style.ForeColor = Color.Green
                grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)
            End If
            If grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").FormattedValue = "8" Then
                grdOperacoes.Rows.Item(wInt).Cells.Item("cSituacao").Value = "Can"
                ' The cancelled number is shown without its "-Can" mark. The full number stays in the
                ' cell's Tag, since the order's items are filed under it.
                grdOperacoes.Rows.Item(wInt).Cells.Item("colOS").Tag = grdOperacoes.Rows.Item(wInt).Cells.Item("colOS").FormattedValue
                ' Example: a Tag of "57-Can" followed by the generated key leaves "57" in the
                ' cell, which passes the numeric test in Procura_Servicos.
                grdOperacoes.Rows.Item(wInt).Cells.Item("colOS").Value = Split(CStr(grdOperacoes.Rows.Item(wInt).Cells.Item("colOS").Tag), "-Can")(0)
                For wInt1 As Integer = 0 To grdOperacoes.Columns.Count - 1
                    grdOperacoes.Rows.Item(wInt).Cells.Item(wInt1).Style.ForeColor = Color.Firebrick
                    grdOperacoes.Rows.Item(wInt).Cells.Item(wInt1).Style.Font = New Font("Segoe UI", 10, FontStyle.Strikeout Or FontStyle.Italic)
                Next
            End If

            ' Only numeric values are added, so an empty cell neither breaks the sum nor counts as
            ' zero text.
            If IsNumeric(grdOperacoes.Rows.Item(wInt).Cells.Item("cTotalLiquido").FormattedValue) Then
                wVTotal += grdOperacoes.Rows.Item(wInt).Cells.Item("cTotalLiquido").FormattedValue
            End If
        Next
        lblValorTotalOp.Text = cFormat.Moeda(CStr(wVTotal), "", -1)
        lblQtdOp.Text = "Total de " & grdOperacoes.Rows.Count & " registros, no valor de R$"
    End Sub

    Private Sub grdOperacoes_SelectionChanged(sender As Object, e As EventArgs) Handles grdOperacoes.SelectionChanged
        ' Items are reloaded before the null check; Procura_Servicos makes its own check. The
        ' button stays off for rows labelled Can, so a cancelled order cannot be cancelled a
        ' second time.
        Procura_Servicos()
        If IsNothing(grdOperacoes.CurrentRow) Then Exit Sub
        If grdOperacoes.CurrentRow.Cells.Item("cSituacao").FormattedValue <> "Can" Then
            btnCancelar.Enabled = True
        Else
            btnCancelar.Enabled = False
        End If
    End Sub
    Private Sub Procura_Servicos()
        If IsNothing(grdOperacoes.CurrentRow) Then
            Exit Sub
        End If

        ' Items are linked to the order by "OSC-" plus this number, the full one kept in the Tag for
        ' a cancelled order. A non-numeric value leaves the item grid unchanged.
        Dim wVOS As String = CStr(grdOperacoes.CurrentRow.Cells.Item("colOS").FormattedValue)
        If Not IsNumeric(wVOS) Then
            Exit Sub
        End If
        ' The Tag is set only on rows Pinta_grdOperacoes marked as cancelled; other rows use the
        ' displayed number.
        If Not IsNothing(grdOperacoes.CurrentRow.Cells.Item("colOS").Tag) Then wVOS = grdOperacoes.CurrentRow.Cells.Item("colOS").Tag
        Dim wPesq As String = "Where osi.Id_Referencia = 'OSC-" & wVOS & "' "
        wPesq += " Order by Item"
        Dim vLeft As String = ""
        vLeft += "Left Join centrocusto on centrocusto.codigo = osi.CodCentroCusto "
        vLeft += "Left Join caixa_planocontas on caixa_planocontas.codigo = osi.CodPlanoContas "
        vLeft += "Left Join usuarios on usuarios.codigo = osi.CodigoTecnico "

        Dim wSQLLista As String = "Select osi.*, "
        wSQLLista += " centrocusto.descricao as CentroCustoDesc, "
        wSQLLista += " caixa_planocontas.descricao as PlanoContasDesc, "
        wSQLLista += " usuarios.nome as TecnicoNome "
        wSQLLista += " from osi "
        wSQLLista += vLeft & wPesq
        Dim dt As DataTable = vlADOCom.FillTable(wSQLLista)
        grdProdutos.Visible = False
        cGridview.Fill(grdProdutos, dt, lblCarregando)
        grdProdutos.Visible = True
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        If IsNothing(grdOperacoes.CurrentRow) Then
            Exit Sub
        End If
        ' Cancel access is queried at click time, not taken from cPermissoes.
        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "OServicos.Cancelar", vgUsuario, vlADOCom) Then
            ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
            Exit Sub
        End If
        ' The default button is No, so pressing Enter on the prompt does not cancel.
        Dim wResp1 As MsgBoxResult = MsgBox("Confirma cancelar esta Ordem de Serviço ?", vbQuestion + vbYesNo + vbDefaultButton2, "Cancelamento")
        If wResp1 = vbNo Then
            Exit Sub
        End If

        Dim wIDosc As String = CStr(grdOperacoes.CurrentRow.Cells.Item("cId").FormattedValue)
        Cancela_OrdemServico(wIDosc)
        ' The search reruns so the grid shows the new number and Can label.
        Pesquisa_OSs()
    End Sub
    ''' <summary>
    ''' Makes text fit inside a quoted MySQL literal by doubling backslashes and single quotes.
    ''' Example: O'Neil\ becomes O''Neil\\. Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlTexto(ByVal varValor As String) As String
        If varValor Is Nothing Then
            Return ""
        End If
        Return varValor.Replace("\", "\\").Replace("'", "''")
    End Function
    ''' <summary>
    ''' Marks the order as situation 8 under a new number, then moves its items from the old
    ''' reference to the new one. Payments keep the old reference, so they are read with wOS. Each
    ''' incoming payment produces an outgoing one with the same reference, box, origin, code,
    ''' description and value. The first three characters of the payment code pick the extra step:
    ''' Din posts a cash movement, Prz marks receivables, Crt sets debit or credit.
    ''' </summary>
    Private Sub Cancela_OrdemServico(ByVal varID As String)
        Dim cRegC As DataRow = vlADOCom.FindRow("osc", "Id = '" & SqlTexto(varID) & "'")
        Dim wOS As String = cRegC.Item("OSNumero").ToString
        ' The cancelled number gets "-Can" plus a generated key, so it is no longer numeric. The
        ' grid shows the number before the mark, and Procura_Servicos reads the items by the full one.
        Dim wCancelado As String = cRegC.Item("OSNumero").ToString & "-Can" & cFuncoes.GeraBigKeyString(4, True)
        cRegC.Item("OSNumero") = wCancelado
        cRegC.Item("Situacao") = "8"
        vlADOCom.UpdateRow(Nothing)

        Dim wSql As String = "Update osi Set Id_Referencia = 'OSC-" & SqlTexto(wCancelado) & "' Where Id_Referencia = 'OSC-" & SqlTexto(wOS) & "' "
        ' Runs after the order row is saved, so the items and the order both carry the new number.
        vlADOCom.Comando_SQL(wSql, False)

        '--- pagamentos
        Dim wTablePagamentos As DataTable = vlADOCom.FillTable("pagamentos", "Id_Referencia = 'OSC-" & SqlTexto(wOS) & "' and TipoES = 'E' ")
        For wInt As Integer = 0 To wTablePagamentos.Rows.Count - 1
            Dim vPgto As New cCaixa.Pagamento
            vPgto.Id_Referencia = wTablePagamentos.Rows(wInt).Item("Id_Referencia")
            vPgto.CodigoCaixa = wTablePagamentos.Rows(wInt).Item("Caixa")
            vPgto.Complemento = "Cancelamento de O.S."
            vPgto.OrigemPagamento = wTablePagamentos.Rows(wInt).Item("OrigemPagamento")
            vPgto.CodigoPagamento = wTablePagamentos.Rows(wInt).Item("CodigoPagamento")
            vPgto.DescricaoPagamento = wTablePagamentos.Rows(wInt).Item("DescricaoPagamento")
            vPgto.Valor = wTablePagamentos.Rows(wInt).Item("Valor")
            vPgto.TipoES = "S"
            Select Case Mid(wTablePagamentos.Rows(wInt).Item("CodigoPagamento"), 1, 3)
                Case "Din"
                    If wTablePagamentos.Rows(wInt).Item("TipoES") <> "P" Then
                        Cancela_Dinheiro(wTablePagamentos.Rows(wInt).Item("Id_Referencia"), wTablePagamentos.Rows(wInt).Item("Valor"))
                    End If
                Case "Prz"
                    ' Runs once for each term payment row and marks all receivables of the order
                    ' each time, using the old number under which they were filed.
                    Cancela_Prazo(wOS)
                Case "Crt"
                    ' Card payments carry debit or credit in TipoCD, read from the first three
                    ' characters of DescricaoPagamento.
                    Select Case Mid(wTablePagamentos.Rows(wInt).Item("DescricaoPagamento"), 1, 3)
                        Case "Déb"
                            vPgto.TipoCD = "D"
                        Case "Cré"
                            vPgto.TipoCD = "C"
                    End Select
            End Select
            LancaPagamento(vPgto, vlADOCom)
            ' Lets the interface repaint between postings.
            Application.DoEvents()
        Next
        ShowAlert("Cancelado com sucesso!", PNAlertType.Success, "")
    End Sub
    ''' <summary>
    ''' Posts an outgoing movement dated now in box "001", taking the participant from the current
    ''' grid row. That row is still the order being cancelled, because the grid is refreshed only
    ''' after Cancela_OrdemServico returns. The value arrives as text and is converted with CDbl.
    ''' Returns True in every case.
    ''' </summary>
    Private Function Cancela_Dinheiro(ByVal varIdR As String, ByVal varValor As String) As Boolean
        Dim VMovimento As New cCaixa.Movimento
        VMovimento.Id_Referencia = varIdR
        VMovimento.DataMovimento = Date.Now
        VMovimento.CodigoCaixa = "001"
        Dim wCodPart As String = CStr(grdOperacoes.CurrentRow.Cells.Item("cCodigoCliente").FormattedValue)
        Dim wNomePart As String = CStr(grdOperacoes.CurrentRow.Cells.Item("cNomeCliente").FormattedValue)
        VMovimento.CodigoParticipante = wCodPart
        VMovimento.NomeParticipante = wNomePart
        VMovimento.Complemento = "Cancelamento de Ordem Serviço"
        VMovimento.TipoES = "S"
        VMovimento.Valor = CDbl(varValor)
        LancaCaixaDemontrativo(VMovimento, vlADOCom)
        Return True
    End Function
    ''' <summary>
    ''' Sets situation "80" on every receivable filed under "OSC-" plus the number, filling only Id
    ''' and Situacao before Grava_Conta. With no match nothing is written, and it returns True in
    ''' every case.
    ''' </summary>
    Private Function Cancela_Prazo(ByVal varIdR As String) As Boolean
        Dim wTable As DataTable = vlADOCom.FillTable("contas_rp", "Id_Referencia = 'OSC-" & SqlTexto(varIdR) & "'")
        For wInt As Integer = 0 To wTable.Rows.Count - 1
            Dim vConta As New cContasRP.Conta
            vConta.Id = wTable.Rows.Item(wInt).Item("Id")
            vConta.Situacao = "80"
            cContasRP.Grava_Conta(vConta, vlADOCom)
        Next
        Return True
    End Function

    Private Sub grdOperacoes_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdOperacoes.CellContentClick

    End Sub
End Class
