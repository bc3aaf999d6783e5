' Shows cash-book entries from caixa_demonstrativo, filtered by the on-screen fields, either as a
' detail list or as a per-account-plan summary. On the first activation the connection is opened,
' Active_Load fills the combos, restores the default cash code from configuration and triggers a
' refresh; an access check then closes the form if the user is denied. ConfigWhere builds the
' shared WHERE clause used by both Pesquisa_DemCaixa (detail grid) and Pesquisa_TotPlanoContas
' (grouped totals). Each result is loaded into its grid and then colored and totaled. Closing the
' form saves the current cash code back to the same configuration key.
Imports SolviVo.mForms
Imports MySql.Data.MySqlClient
Imports SolviVo.mVariaveisG
Imports SolviVo.mFuncoes

Partial Public Class fDemonstrativoCaixa
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' dx/dy hold the last cursor position over lblTitulo and dz/ea the same for pnlTitulo; there
    ''' are separate pairs because mouse coordinates are relative to the control that raised the
    ''' event.
    ''' </summary>
    Private dx, dy, dz, ea As Integer

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button held the grab point is recorded. While dragging, the form shifts by the
        ' offset from that point, e.g. grabbed at (10,5) and moved to (14,5) shifts the form 4 px
        ' right, which brings the cursor back near the grab point.
        If e.Button = MouseButtons.None Then
            dx = e.X
            dy = e.Y
        Else
            Me.Left += e.X - dx
            Me.Top += e.Y - dy
        End If
    End Sub

    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            dz = e.X
            ea = e.Y
        Else
            Me.Left += e.X - dz
            Me.Top += e.Y - ea
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        ' Saves the cash code under the key Active_Load reads, so the next opening starts on this
        ' cash.
        mBDRaldevel.Config_VeltaTia2("CaixaDemonstrativo.CxPadrao", txtCaixa.Text, True, True)
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Places the form one third of the way down the leftover body height below fPrincipal's
        ' title bar, e.g. body 600 and form 300 gives 100 px. The division yields a Double that is
        ' rounded into Top.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' A form that would pass fPrincipal's right edge is pulled back to sit 4 px inside it.
        If (Me.Left + Me.Width) > fPrincipal.Left + fPrincipal.Width Then
            Me.Left = fPrincipal.Left + fPrincipal.Width - Me.Width - 4
        End If

        ' Picks the web or local connection once; every query on this form then goes through
        ' vlADOCom.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Activated fires on every refocus, so the connection is opened each time before anything
        ' else, and the form closes if that fails.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        ' vLoad makes the setup and the access check run only once, because Active_Load sets it to
        ' True.
        If Not vLoad Then
            Call Active_Load()

            'SEGURANÇA---------------------------------------------------------
            If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "DemonstCaixa.AcessarTela", MUsuarios.vgUsuario, vlADOCom) Then
                ' Active_Load and its first refresh have already run when this denial closes the
                ' form.
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Me.Close()
            End If
            '------------------------------------------------------------------

        End If
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter advances focus like Tab. In the three named fields it exits with Handled left
        ' False, so that control still receives the Enter.
        If e.KeyChar = Chr(Keys.Enter) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            Dim ctl As Control
            ctl = CType(sender, Windows.Forms.Control)
            ctl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(Keys.Escape) Then
        End If
    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow steps back through Shift+Tab, except in the observation box and the contacts
        ' grid, which keep their own Up behavior.
        If (e.KeyCode = Keys.Up) Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub

            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If (e.KeyCode = Keys.F1) Then
        End If

    End Sub

#Region "PROCEDIMENTOS DE USUARIO"
    ''' <summary>
    ''' The combos are filled before Limpa_Tela because it sets their SelectedIndex to 0. The saved
    ''' cash code (default "001") is applied after the clear, and PerformClick then refreshes the
    ''' totals and grid for it.
    ''' </summary>
    Private Sub Active_Load()

        btnADemonstrativo.PN_Checked = True

        Carrega_cboTipoES()
        Carrega_cboNivel()
        Limpa_Tela()

        vLoad = True

        txtCaixa.Text = mBDRaldevel.Config_VeltaTia2("CaixaDemonstrativo.CxPadrao", "001", True, False)
        txtCaixaAdd.Text = "010"

        ' Delete is available only to users holding the "CaixaDemonstrativo.Excluir" permission.
        btnExcluir.Enabled = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CaixaDemonstrativo.Excluir", MUsuarios.vgUsuario, vlADOCom)

        btnAtualizar.PerformClick()

    End Sub

    Public Sub Carrega_cboTipoES()
        cboTipoES.Items.Clear()
        ' The stored values are E for Receita and S for Despesa.
        cCombobox.AddItem(cboTipoES, "Receita", "E")
        cCombobox.AddItem(cboTipoES, "Despesa", "S")
        cboTipoES.SelectedIndex = 0
    End Sub

    Private Sub Carrega_cboNivel()
        cboNivel.Items.Clear()
        ' Each item's value is the code-prefix length, 3 or 6, which Pesquisa_TotPlanoContas uses
        ' for filtering and grouping.
        cCombobox.AddItem(cboNivel, "Nível 01", "3")
        cCombobox.AddItem(cboNivel, "Nível 02", "6")
        cboNivel.SelectedIndex = 0
    End Sub

    Private Sub Limpa_Tela()

        Dim vpSerie As String = txtCaixa.Text
        Dim vpSituacaoN As String = txtCaixaAdd.Text

        ' cForms.Clear wipes every field, so both cash codes are kept beforehand, written back,
        ' and their descriptions looked up again.
        cForms.Clear(Me)

        txtCaixa.Text = vpSerie
        Procura_Caixa(txtCaixa, lblCaixa, LblSaldoCx, True, Nothing)
        txtCaixaAdd.Text = vpSituacaoN
        Procura_CaixaAdd()

        cboTipoES.SelectedIndex = 0
        cboNivel.SelectedIndex = 0

    End Sub

#End Region

    Private Sub btnADemonstrativo_Click(sender As Object, e As EventArgs) Handles btnADemonstrativo.Click
        Pesquisa_DemCaixa()
    End Sub

    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        ' Toggles between the filter page and the list page.
        If tabDem.SelectedIndex = 0 Then
            tabDem.SelectedTab = TabPage4
        Else
            tabDem.SelectedTab = TabPage3
        End If
    End Sub

    Private Sub btnAOutros_Click(sender As Object, e As EventArgs) Handles btnAOutros.Click
        tabAbas.SelectedTab = TabPage2
    End Sub

    Private Function ConfigWhere() As String

        Dim vpSQL As String = ""
        ' The store condition (current store, or '*' for shared rows) is always present, so each
        ' optional filter below can simply append an AND.
        vpSQL = vpSQL & "Where (caixa_demonstrativo.CodigoLoja = '" & vgEmpresaCodigo & "' or caixa_demonstrativo.CodigoLoja = '*') and caixa_demonstrativo.Id <> '' "

        ' Rows whose cash code starts with "Exc-" are hidden unless chkExclusoes is ticked.
        If chkExclusoes.Checked = False Then vpSQL = vpSQL & " and caixa_demonstrativo.CodigoCaixa not like 'Exc-%' "

        ' The code filters on cash, plan and cost center apply only when their description label
        ' is filled, i.e. the code was looked up. Plan and cost center match by prefix, while the
        ' free-text fields match anywhere.
        If txtCaixa.Text <> "" And lblCaixa.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.CodigoCaixa = '" & MySqlHelper.EscapeString(txtCaixa.Text) & "' "

        If txtParticipante.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.NomeParticipante like '%" & MySqlHelper.EscapeString(txtParticipante.Text) & "%' "

        If txtCodigoPC.Text <> "" And lblPlanoContas.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.CodigoHistorico like '" & MySqlHelper.EscapeString(txtCodigoPC.Text) & "%' "

        If txtCodCC.Text <> "" And lblCentroCusto.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.CentroCusto like '" & MySqlHelper.EscapeString(txtCodCC.Text) & "%' "

        If txtDocumento.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.NumeroDocumento like '%" & MySqlHelper.EscapeString(txtDocumento.Text) & "%' "
        ' The amounts are converted by cFormat.MoedaMySQL and compared as quoted values.
        If txtValorIni.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.Valor >= '" & MySqlHelper.EscapeString(cFormat.MoedaMySQL(txtValorIni.Text, "")) & "' "
        If txtValorFim.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.Valor <= '" & MySqlHelper.EscapeString(cFormat.MoedaMySQL(txtValorFim.Text, "")) & "' "

        If txtComplemento.Text <> "" Then vpSQL = vpSQL & "AND caixa_demonstrativo.Complemento like '%" & MySqlHelper.EscapeString(txtComplemento.Text) & "%' "

        Dim sDataI As String = cFormat.DataMySQL(dtIDataInicio.Value)
        Dim sDataF As String = cFormat.DataMySQL(dtIDataFinal.Value)
        ' Each date bound applies only when its picker is checked. The end bound runs to 23:59:59,
        ' so the whole final day is included.
        If dtIDataInicio.Checked = True Then vpSQL = vpSQL & "AND caixa_demonstrativo.Data >= '" & sDataI & " 00:00:00' "
        If dtIDataFinal.Checked = True Then vpSQL = vpSQL & "AND caixa_demonstrativo.Data <= '" & sDataF & " 23:59:59' "

        Return vpSQL

    End Function

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Call Procura_Caixa(txtCaixa, lblCaixa, LblSaldoCx, True, Nothing)
        ' Tabs 0 and 1 both show the detail query, and tab 2 shows the plan summary.
        If tabDem.SelectedIndex = 0 Then
            Pesquisa_DemCaixa()
        End If
        If tabDem.SelectedIndex = 1 Then
            Pesquisa_DemCaixa()
        End If
        If tabDem.SelectedIndex = 2 Then
            Pesquisa_TotPlanoContas()
        End If

    End Sub

#Region "PESQUISA DOCAIXA"
    Private Sub Pesquisa_DemCaixa()

        Dim vpSQL As String
        Dim vpSQLTabela As String
        Dim vpSQLCampos As String
        Dim vpSQLFull As String
        Dim rTabela As DataTable

        vpSQL = ConfigWhere()

        vpSQL = vpSQL & " Order by Data, caixa_demonstrativo.Id "

        vpSQLTabela = " "
        vpSQLTabela = vpSQLTabela & " Left Join caixas ON caixas.codigocaixa = caixa_demonstrativo.CodigoCaixa AND caixas.CodigoLoja = caixa_demonstrativo.CodigoLoja "
        vpSQLTabela = vpSQLTabela & " Left Join centrocusto ON centrocusto.Codigo = caixa_demonstrativo.centrocusto "
        vpSQLTabela = vpSQLTabela & " Left Join caixa_planocontas ON caixa_planocontas.Codigo = caixa_demonstrativo.CodigoHistorico "

        vpSQLCampos = "select caixa_demonstrativo.* "
        vpSQLCampos = vpSQLCampos & ", caixas.descricao as DCaixa, caixa_planocontas.TipoContaFC, caixa_planocontas.descricao as DPlanoContas, centrocusto.descricao as DCentroCusto "
        vpSQLCampos = vpSQLCampos & " from caixa_demonstrativo "

        vpSQLFull = vpSQLCampos & vpSQLTabela & vpSQL
        rTabela = vlADOCom.FillTable(vpSQLFull)

        ' Over 2000 rows the search stops with a message and the grid keeps its previous contents.
        If rTabela.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If


        cGridview.Fill(grdCaixa, rTabela, Nothing)
        Call Pinta_grdCaixa()
        tabAbas.SelectedTab = TabPage1
        tabDem.SelectedTab = TabPage3

    End Sub

    Private Sub Pinta_grdCaixa()

        ' The totals accumulate in the label text itself, with "* 1" forcing numeric math.
        ' Positive values count as entries and zero or negative ones as exits, so exits total
        ' negative: 100, -30, 0 gives 100 and -30.
        lblTotEntradas.Text = 0
        lblTotSaidas.Text = 0
        For vpi = 0 To grdCaixa.Rows.Count - 1
            If (grdCaixa.Rows(vpi).Cells("colValor").FormattedValue * 1) > 0 Then
                grdCaixa.Rows(vpi).Cells("colValor").Style.ForeColor = Color.DarkGreen
                lblTotEntradas.Text = (lblTotEntradas.Text * 1) + grdCaixa.Rows(vpi).Cells("colValor").FormattedValue
            Else
                grdCaixa.Rows(vpi).Cells("colValor").Style.ForeColor = Color.Firebrick
                lblTotSaidas.Text = (lblTotSaidas.Text * 1) + grdCaixa.Rows(vpi).Cells("colValor").FormattedValue
            End If

            If IsNumeric(grdCaixa.Rows(vpi).Cells("colSaldo").FormattedValue) Then
                If (grdCaixa.Rows(vpi).Cells("colSaldo").FormattedValue * 1) > 0 Then
                    grdCaixa.Rows(vpi).Cells("colSaldo").Style.ForeColor = Color.DarkGreen
                Else
                    grdCaixa.Rows(vpi).Cells("colSaldo").Style.ForeColor = Color.Firebrick
                End If
            Else
                ' A non-numeric balance reveals btnRecalcular; nothing in this routine hides it
                ' again.
                btnRecalcular.Visible = True
            End If


        Next
        lblTotEntradas.Text = cFormat.Moeda(lblTotEntradas.Text, "", -1)
        lblTotSaidas.Text = cFormat.Moeda(lblTotSaidas.Text, "", -1)

    End Sub

    Private Sub Pesquisa_TotPlanoContas()

        Dim vpSQL As String
        Dim vpSQLTabela As String
        Dim vpSQLCampos As String
        Dim vpSQLFull As String
        Dim rTabela As DataTable
        Dim vpi As Integer

        Dim vpNivel As Integer

        tabAbas.SelectedTab = TabPage1
        tabDem.SelectedTab = TabPage7

        ' Clearing both makes ConfigWhere skip the plan filter, so the summary covers every
        ' account.
        txtCodigoPC.Text = ""
        lblPlanoContas.Text = ""
        Application.DoEvents()

        vpNivel = cCombobox.GetValue(cboNivel)

        If vpNivel = 3 Then
            ' Level 3 lists only the 3-character parent codes, while level 6 lists every account
            ' as a target row.
            rTabela = vlADOCom.FillTable("Select * from caixa_planocontas Where length(Codigo) = 3 Order by Codigo")
        End If
        If vpNivel = 6 Then
            rTabela = vlADOCom.FillTable("Select * from caixa_planocontas Order by Codigo")
        End If
        cGridview.Fill(grdPC, rTabela, Label30)
        Label30.Text = "Resumo por Plano de Contas"

        Application.DoEvents()

        vpSQL = ConfigWhere()

        ' Entries are grouped on their first vpNivel characters: at level 3, 101001 and 101002
        ' both fall under 101.
        vpSQL = vpSQL & "GROUP BY mid(codigohistorico,1," & vpNivel & ") Order by caixa_demonstrativo.codigohistorico, caixa_demonstrativo.Id "

        vpSQLTabela = " "
        vpSQLTabela = vpSQLTabela & " Left Join caixas ON caixas.codigocaixa = caixa_demonstrativo.CodigoCaixa AND caixas.CodigoLoja = caixa_demonstrativo.CodigoLoja "
        vpSQLTabela = vpSQLTabela & " Left Join centrocusto ON centrocusto.Codigo = caixa_demonstrativo.centrocusto "
        vpSQLTabela = vpSQLTabela & " Left Join caixa_planocontas ON caixa_planocontas.Codigo = caixa_demonstrativo.CodigoHistorico "

        vpSQLCampos = "select COUNT(caixa_demonstrativo.id) as QtdPlanoContas , SUM(caixa_demonstrativo.valor) as TotPlanoContas, caixa_demonstrativo.* "
        vpSQLCampos = vpSQLCampos & ", caixas.descricao as DCaixa, caixa_planocontas.TipoContaFC, caixa_planocontas.descricao as DPlanoContas, centrocusto.descricao as DCentroCusto "
        vpSQLCampos = vpSQLCampos & " from caixa_demonstrativo "

        vpSQLFull = vpSQLCampos & vpSQLTabela & vpSQL
        rTabela = vlADOCom.FillTable(vpSQLFull)

        If rTabela.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
            Exit Sub
        End If

        'DETALHAR QUANTIDADE E PLANOCONTAS
        For vpi = 0 To rTabela.Rows.Count - 1

            ' Comes from caixa_demonstrativo.*, so in a grouped row this is the code of one of the
            ' group's entries; cut to the level's length it is the group's own code.
            Dim find As String = Mid(rTabela.Rows(vpi).Item("codigohistorico").ToString, 1, vpNivel)
            Dim vpLinha As Integer = cGridview.Find_Row(grdPC, "colPCCodigo", find, False)

            ' Shows how many groups remain and the current code, with DoEvents letting the label
            ' repaint.
            Label30.Text = "Pesquisando... " & rTabela.Rows.Count - vpi & "  " & find
            Application.DoEvents()
            If vpLinha >= 0 Then
                ' A group's own count and sum overwrite its row.
                grdPC.Rows(vpLinha).Cells("colPCQtd").Value = rTabela.Rows(vpi).Item("QtdPlanoContas")
                grdPC.Rows(vpLinha).Cells("colPCValorTotal").Value = rTabela.Rows(vpi).Item("TotPlanoContas")
            End If

            ' At level 6 each longer group's sum is also added to its 3-character parent. Rows
            ' arrive ordered by code, so the parent's own assignment above (code 101 sorts before
            ' 101001) comes before the children are added to it.
            If find.Length > 3 Then
                Dim vpLinhaC As Integer = cGridview.Find_Row(grdPC, "colPCCodigo", Mid(find, 1, 3), False)
                If vpLinhaC >= 0 Then
                    If Not IsNumeric(grdPC.Rows(vpLinhaC).Cells("colPCValorTotal").FormattedValue) Then grdPC.Rows(vpLinhaC).Cells("colPCValorTotal").Value = "0"
                    grdPC.Rows(vpLinhaC).Cells("colPCValorTotal").Value = (grdPC.Rows(vpLinhaC).Cells("colPCValorTotal").FormattedValue * 1) + (rTabela.Rows(vpi).Item("TotPlanoContas").ToString * 1)
                End If
            End If

        Next

        Call Pinta_grdPC()
        Label30.Text = "Resumo por Plano de Contas"

    End Sub

#End Region

End Class
