' Drives a borderless company registration form whose window is dragged by its title label or
' title panel. The first activation positions the form over fPrincipal, reads permissions, fills
' the state and tax-regime lists and clears the screen; later activations only reopen the database
' connection. A record is loaded by code in Procura_ClienteId, or by document in
' Procura_ClienteCPF, which finds the empresas row and then hands its code to Procura_ClienteId.
' Every load clears the screen first, fills the state list before the municipality list that
' depends on it, and ends with Permissoes_Acesso(True); lblID holds the loaded Id and is empty
' while no record is loaded.
Partial Public Class fEmpresaCad
    Inherits System.Windows.Forms.Form

#Region "Variaveis Globais Formulario"

    ''' <summary>
    ''' Cursor position inside lblTitulo, recorded while no button is held; it is the anchor for
    ''' dragging the form.
    ''' </summary>
    Dim lblMouseX As Integer
    Dim lblMouseY As Integer
    ''' <summary>
    ''' Separate anchor for pnlTitulo, because mouse coordinates are relative to the control that
    ''' raised the event.
    ''' </summary>
    Dim pnlMouseX As Integer
    Dim pnlMouseY As Integer
#End Region

#Region "Formulario"
    ''' <summary>
    ''' With no button down only the anchor is updated; with a button down the form moves by the
    ''' cursor's drift from the anchor. Example: anchor X=10 and an event at X=15 shift Left by 5,
    ''' which puts the cursor back at X=10 within the label.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            lblMouseX = e.X
            lblMouseY = e.Y
        Else
            Me.Left = Me.Left + (e.X - lblMouseX)
            Me.Top = Me.Top + (e.Y - lblMouseY)
        End If
    End Sub
    ''' <summary>
    ''' Same dragging scheme as the title label, using the panel's own anchor.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            pnlMouseX = e.X
            pnlMouseY = e.Y
        Else
            Me.Left = Me.Left + (e.X - pnlMouseX)
            Me.Top = Me.Top + (e.Y - pnlMouseY)
        End If
    End Sub
    Private Sub btnMenuH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub
    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub
    Private Sub btnMFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub
    Private Sub fMe_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The connection is chosen and opened before the vLoad guard, so every later activation
        ' still gets an open connection.
        If varServidorWebBool Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
        vlADOCom.OpenBD("")

        ' Once the first pass has set vLoad, later activations return here and the screen keeps
        ' its data.
        If vLoad Then
            Application.DoEvents()
            Exit Sub
        End If

        If vgSistemaSubVersao = "Prime" Then btnAtivar.Enabled = False
        ' Set before the DoEvents below, so an Activated raised while events are pumped returns at
        ' the guard and does not rerun setup.
        vLoad = True
        ' Top sits below fPrincipal's title panel plus a third of the spare body height. Example:
        ' Top 0, title 40, body 600 and form 300 give 0 + 40 + 100 = 140. The next two lines place
        ' the form 20 px right of the fixed menu and pull it back to 4 px inside fPrincipal's
        ' right edge if it overflows.
        Me.Top = My.Forms.fPrincipal.Top + My.Forms.fPrincipal.pnlTitulo.Height + ((My.Forms.fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = My.Forms.fPrincipal.Left + My.Forms.fPrincipal.pnlMenuLFixo.Width + 20
        If (Me.Left + Me.Width) > (My.Forms.fPrincipal.Left + My.Forms.fPrincipal.Width) Then Me.Left = My.Forms.fPrincipal.Left + My.Forms.fPrincipal.Width - Me.Width - 4
        cForms.DrawBoderAddPnl(pnlBody, Color.Silver)

        Application.DoEvents()

        ' cPermissoes must be filled before Permissoes_Acesso and Limpa_Tela read it.
        Permissoes_Get()
        Permissoes_Acesso(True)
        btnACadastro.PN_Checked = True
        ' The combo lists are filled before Limpa_Tela, which selects the company's default UF and
        ' municipality in them.
        CarregaCboUF()
        CarregaCboCRT()

        Limpa_Tela()

        pnlBody.Visible = True
        Me.txtCPF.SetFocus()

        'Verifica Se o Usuario tem acesso a tela.
        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Clientes.Acessar", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
            Exit Sub
        End If

        ' Only the user with code "000" may edit txtChaveMig.
        If vgUsuario.Codigo = "000" Then txtChaveMig.Enabled = True Else txtChaveMig.Enabled = False

        EmpresaLicenca()
    End Sub
    ''' <summary>
    ''' Looks up the current company's CNPJ with "PI2". btnAtivar changes only when KeyID has more
    ''' than 20 characters: it is enabled just for an empty Situacao, "1" shows "Ativado" in green
    ''' and "2" shows "Ativado" in firebrick.
    ''' </summary>
    Private Sub EmpresaLicenca()
        Dim VELTATIA As New cPNAuth()
        VELTATIA.GetCliente(vgEmpresaDados.CNPJ, "PI2")
        If VELTATIA.KeyID.Length > 20 Then
            If VELTATIA.Situacao = "" Then btnAtivar.Enabled = True Else btnAtivar.Enabled = False
            If VELTATIA.Situacao = "1" Then
                btnAtivar.Text = "Ativado"
                btnAtivar.IconColor = Color.Green
            End If
            If VELTATIA.Situacao = "2" Then
                btnAtivar.Text = "Ativado"
                btnAtivar.IconColor = Color.Firebrick
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter acts like Tab, except in the listed controls, which keep Enter for themselves. Escape
    ''' clicks btnDesfazer.
    ''' </summary>
    Private Sub fMe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            If Me.ActiveControl.Name = "grdProdutos" Then Exit Sub
            If Me.ActiveControl.Name = "txtGrupo" Then Exit Sub
            Dim pControl As Control = sender
            ' sender is the form; the call wraps around and stays within tab-stop controls, and
            ' Handled stops the Enter keystroke from reaching the control.
            pControl.SelectNextControl(Me.ActiveControl, True, True, True, True) : e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Escape) Then btnDesfazer.PerformClick()
    End Sub
    ''' <summary>
    ''' Up arrow moves focus back by sending Shift+Tab, except in the listed controls, where Up
    ''' stays with the control. F1 in txtNome opens the search.
    ''' </summary>
    Private Sub fMe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            If Me.ActiveControl.Name = "grdOperacoes" Then Exit Sub
            If Me.ActiveControl.Name = "grdProdutos" Then Exit Sub
            If Me.ActiveControl.Name = "txtGrupo" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}") : e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
            If Me.ActiveControl.Name = "txtNome" Then btnFindCliente.PerformClick()
        End If
    End Sub
#End Region


#Region "Abas"
    Private Sub btnAOutros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAOutros.Click
        ' Opens the default browser with the digits of txtCPF passed through cFuncoes.Cripto and
        ' the trade name; only the spaces in the trade name are encoded, as %20.
        System.Diagnostics.Process.Start("http://ws3.activation.example/ativar?Sistema=PI2&Cliente=" & cFuncoes.Cripto(cFormat.Somente_Numero(txtCPF.Text, "")) & "&NF=" & Me.txtNomeFantasia.Text.Replace(" ", "%20"))
    End Sub
    Private Sub btnACadastro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnACadastro.Click
        tabAbas0.SelectedTab = TabPage5
        tabAbas.SelectedTab = TabPage1
        btnAOutros.PN_Checked = False
    End Sub
#End Region

#Region "Limpa Tela"
    ''' <summary>
    ''' The stored values are "1", "3" and "0"; index 0 ("Simples Nacional") is the default chosen
    ''' by Limpa_Tela and by SetIndex when no stored CRT matches.
    ''' </summary>
    Private Sub CarregaCboCRT()
        cboCRT.Items.Clear()
        cCombobox.AddItem(cboCRT, "Simples Nacional", "1")
        cCombobox.AddItem(cboCRT, "Empresa Geral", "3")
        cCombobox.AddItem(cboCRT, "MEI", "0")
    End Sub
    Private Sub CarregaCboUF()
        cboUF.Items.Clear()
        Dim tmpBuild As String
        Dim rsAux As DataTable
        ' Grouping by NomeUF yields one row per state, in name order; only the abbreviation is
        ' shown and the item value stays empty.
        tmpBuild = "SELECT nfe_municipios.SiglaUF FROM nfe_municipios WHERE id <> '' AND SiglaUF <> '' group by NomeUF Order by NomeUF"
        rsAux = vlADOCom.FillTable(tmpBuild)
        For iLancto As Int32 = 0 To rsAux.Rows.Count - 1
            cCombobox.AddItem(cboUF, CStr(rsAux.Rows(iLancto)(0)), "")
        Next
        cboUF.SelectedIndex = -1
    End Sub
    Private Sub CarregaCboMunicipio()
        ' With no state selected, the current municipality list is kept.
        If IsNothing(cboUF.SelectedItem) Then Exit Sub
        cboMunicipio.Items.Clear()
        Dim tmpBuild As String
        Dim rsAux As DataTable
        tmpBuild = "SELECT Codigo, Nome FROM nfe_municipios WHERE SiglaUF = '" & Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(CStr(cboUF.SelectedItem.Texto)) & "'"
        rsAux = vlADOCom.FillTable(tmpBuild)
        For iLancto As Int32 = 0 To rsAux.Rows.Count - 1
            ' The item value is seven characters of Codigo starting at index 4, passed through
            ' cFuncoes.DesCripto; the item text is Nome.
            Dim vItem0 As String = cFuncoes.DesCripto(rsAux.Rows(iLancto)("Codigo").Substring(4, 7))
            Dim vItem1 As String = rsAux.Rows(iLancto)("Nome").ToString
            cCombobox.AddItem(cboMunicipio, vItem1, vItem0)
        Next
        cboMunicipio.SelectedIndex = -1
    End Sub
    Private Sub Permissoes_Get()
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Empresa.Incluir", vgUsuario, vlADOCom)
        cPermissoes.Ativo = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Empresa.Ativo.Atualizar", vgUsuario, vlADOCom)
        cPermissoes.DadosBasicos = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, Me.lblTitulo.Text, "Empresa.DadosBasicos.Atualizar", vgUsuario, vlADOCom)
    End Sub
    ''' <summary>
    ''' False is new-record mode: CPF stays editable and saving needs Incluir. True is loaded-record
    ''' mode: fields follow Ativo and DadosBasicos, and saving is always enabled.
    ''' </summary>
    Private Sub Permissoes_Acesso(ByVal varSet As Boolean)
        If Not varSet Then
            Me.txtCPF.Enabled = True
            'Now access button
            btnGravar.Enabled = cPermissoes.Incluir
        Else
            Me.chkAtivo.Enabled = cPermissoes.Ativo
            Me.txtCPF.Enabled = cPermissoes.DadosBasicos
            Me.txtNome.Enabled = cPermissoes.DadosBasicos
            Me.grdContatos.Enabled = cPermissoes.DadosBasicos
            'Now access button
            btnGravar.Enabled = True
        End If
    End Sub

    Private Sub cboUF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboUF.SelectedIndexChanged
        CarregaCboMunicipio()
    End Sub

    ''' <summary>
    ''' Rows are appended without clearing the grid, and cells are addressed by loop index i, which
    ''' matches the added rows only when the grid starts empty.
    ''' </summary>
    Private Sub CarregaGdContatos()
        Dim rsAux As DataTable
        rsAux = vlADOCom.FillTable("Select * from clientes_contatos Where CodigoCliente = '" & Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(Me.lblID.Text) & "' Order by Item")
        grdContatos.AutoGenerateColumns = False
        If IsNothing(rsAux) Then Exit Sub
        Dim i As Int32
        For i = 0 To rsAux.Rows.Count - 1
            grdContatos.Rows.Add()
            grdContatos.Rows(i).Cells("cNome").Value = rsAux.Rows(i)("Nome").ToString
            grdContatos.Rows(i).Cells("cRelacao").Value = rsAux.Rows(i)("Relacao").ToString
            grdContatos.Rows(i).Cells("cNascimento").Value = cFormat.Data(rsAux.Rows(i)("DataNascimento").ToString)
            grdContatos.Rows(i).Cells("cTelefone").Value = rsAux.Rows(i)("Telefone").ToString
            grdContatos.Rows(i).Cells("cEmail").Value = rsAux.Rows(i)("Email").ToString
        Next
    End Sub

    ''' <summary>
    ''' Returns the form to new-record mode, with Ativo checked, the company's own UF and
    ''' municipality, and the first CRT entry.
    ''' </summary>
    Private Sub Limpa_Tela()
        cForms.Clear(Me)
        chkAtivo.Checked = True

        Permissoes_Acesso(False)

        cCombobox.SetIndex(cboUF, vgEmpresaDados.UF, -1)
        cCombobox.SetIndex(cboMunicipio, vgEmpresaDados.Municipio, -1)
        cboCRT.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Keeps only the digits and pads them to six, so "12-3" becomes "123" and then "000123". The
    ''' code is saved and restored around Limpa_Tela, which would otherwise clear it.
    ''' </summary>
    Sub Procura_ClienteId()
        txtCodigoCliente.Text = cFormat.Somente_Numero(txtCodigoCliente.Text, "")
        If IsNumeric(txtCodigoCliente.Text) Then txtCodigoCliente.Text = Format(txtCodigoCliente.Text * 1, "000000")
        Dim vCodigo As String = txtCodigoCliente.Text
        Me.Limpa_Tela()
        txtCodigoCliente.Text = vCodigo

        Dim RsX As DataRow
        RsX = vlADOCom.FindRow("empresas", "Codigo = '" & Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtCodigoCliente.Text) & "'")
        ' vIDNew after FindRow means no row matched, so the screen stays cleared and keeps only
        ' the typed code.
        If vlADOCom.vIDNew Then Exit Sub

        Me.lblID.Text = RsX("Id")
        If RsX("Ativo").ToString = "0" Then Me.chkAtivo.Checked = False Else Me.chkAtivo.Checked = True
        Me.txtCodigoCliente.Text = RsX("Codigo")
        Me.txtCPF.Text = RsX("CPF").ToString
        Me.Pinta_txtCPF()
        Me.txtInscricaoEstadual.Text = RsX("InscricaoEstadual").ToString
        Me.txtNome.Text = RsX("Nome").ToString
        Me.txtNomeFantasia.Text = RsX("NomeFantasia").ToString
        Me.txtApelido.Text = RsX("ApelidoPasta").ToString
        Me.txtEmail.Text = RsX("E_mail").ToString
        Me.txtTelefone.Text = RsX("Telefone").ToString
        Me.txtCEP.Text = RsX("CEP").ToString
        cCombobox.SetIndex(cboCRT, RsX("CRT").ToString, 0)
        Me.txtSimplesNacional.Text = RsX("SNPercentual").ToString

        ' The state list is rebuilt and selected first, then the municipalities are loaded for
        ' that state, so the municipality can be matched.
        CarregaCboUF()
        cCombobox.SetIndex(cboUF, RsX("UF").ToString, -1)
        CarregaCboMunicipio()
        cCombobox.SetIndex(cboMunicipio, RsX("Municipio").ToString, -1)
        Me.txtBairro.Text = RsX("Bairro").ToString
        Me.txtEndereco.Text = RsX("Endereco").ToString
        Me.txtNumero.Text = RsX("Numero").ToString
        Me.txtComplemento.Text = RsX("Complemento").ToString
        Me.chkSubstituto.Checked = False
        ' A DBNull leaves the box unchecked; any other value goes through CBool on its string
        ' form.
        If Not IsDBNull(RsX("SubstitutoTributario")) Then Me.chkSubstituto.Checked = CBool(RsX("SubstitutoTributario").ToString)
        CarregaGdContatos()
        Me.txtObservacao.Text = RsX("Observacao").ToString
        ' Fills txtChaveMig from the "NFe-ChaveAcesso" setting read through Config_VeltaTia2.
        txtChaveMig.Text = CStr(Config_VeltaTia2("NFe-ChaveAcesso", "", False, False))
        Permissoes_Acesso(True)
        txtNome.SetFocus()
    End Sub
    ''' <summary>
    ''' Searches only for a document that passes Confere_CPF_CNPJ or Confere_CIUruguai, and only
    ''' while no record is loaded (lblID empty). A match is reloaded in full through
    ''' Procura_ClienteId by its code.
    ''' </summary>
    Sub Procura_ClienteCPF()
        If Not cFormat.Confere_CPF_CNPJ(txtCPF.Text) And Not cFormat.Confere_CIUruguai(txtCPF.Text) Then Exit Sub
        If Not Me.lblID.Text = "" Then Exit Sub

        Dim RsX As DataRow
        RsX = vlADOCom.FindRow("empresas", "CPF = '" & Global.MySql.Data.MySqlClient.MySqlHelper.EscapeString(txtCPF.Text) & "'")
        If IsNothing(RsX) Or vlADOCom.vIDNew Then Exit Sub
        If Me.lblID.Text = RsX("Id").ToString Then Exit Sub

        Me.lblID.Text = RsX("Id")
        Me.txtCodigoCliente.Text = RsX("Codigo")
        Procura_ClienteId()
    End Sub

    ''' <summary>
    ''' Stops at the first failed check and focuses that field. A firebrick txtCPF counts as an
    ''' invalid document, and a municipality is required.
    ''' </summary>
    Private Function Verifica_Dados() As Boolean
        If Me.txtCPF.ForeColor = Color.Firebrick Then
            MsgBox("Erro no CPF ou CNPJ do cliente.", MsgBoxStyle.Information, "Aviso")
            txtCPF.SetFocus()
            Return False
        End If
        If cCombobox.GetTexto(Me.cboMunicipio) = "" Then
            MsgBox("Selecione o município do cliente.", MsgBoxStyle.Information, "Aviso")
            cboMunicipio.Select()
            Return False
        End If

        Return True
    End Function
#End Region
End Class
