' Screen for looking up, editing and saving customer records through the shared vlADOCom
' connection, including address, credit, grouping fields and a grid of contacts. On first
' activation it picks the web or local connection, reads permissions and fills the UF and LGPD
' lists. A customer is loaded from its code (typed, searched with F1 or found from a matching
' CPF/CNPJ) by Procura_ClienteId, which fills the fields and the contacts grid. Saving goes
' through Verifica_Dados, Grava_Cliente and Grava_Contatos, after which the screen is cleared for
' the next entry.
Imports SolviVo.cClientes
Imports SolviVo.cFormasPagamento
Imports SolviVo.mSEFAZ
Imports System.IO.File
Imports BarcodeLib
Partial Public Class fClientesCad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing the side menu only hides pnlMenuL; the panel stays loaded for reuse.
    ''' </summary>
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    ''' <summary>
    ''' The connection is chosen again on every activation, so a change of varServidorWebBool takes
    ''' effect the next time the form gets focus; the one-time setup below runs only while vLoad is
    ''' False.
    ''' </summary>
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If mVariaveisG.varServidorWebBool Then
            vlADOCom = mVariaveisG.vgADOComWeb
        Else
            vlADOCom = mVariaveisG.vgADOComLoc
        End If
        vlADOCom.OpenBD("")

        If vLoad = False Then
            If mVariaveisG.vgSistemaSubVersao = "Prime" Then
                btnAReceber.Enabled = False
            End If

            vLoad = True
            ' The form sits below the main title bar, a third of the way into the free height of
            ' pnlBody; for example a 600-pixel body and a 300-pixel form put it 100 pixels below
            ' the title.
            Me.Top = My.Forms.fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
            Me.Left = My.Forms.fPrincipal.Left + My.Forms.fPrincipal.pnlMenuLFixo.Width + 20
            ' If the form would stick out past the right edge of the main window, it is pulled
            ' back so its right edge sits 4 pixels inside.
            If Me.Left + Me.Width > My.Forms.fPrincipal.Left + My.Forms.fPrincipal.Width Then
                Me.Left = My.Forms.fPrincipal.Left + My.Forms.fPrincipal.Width - Me.Width - 4
            End If
            mForms.cForms.DrawBoderAddPnl(pnlBody, Color.Silver)
            Application.DoEvents()

            ' Permissions must be read before Limpa_Tela, because Limpa_Tela calls
            ' Permissoes_Acesso(False), which uses cPermissoes.Incluir to enable or disable
            ' saving.
            Permissoes_Get()
            Permissoes_Acesso(True)

            btnACadastro.PN_Checked = True

            ' The UF list is filled before Limpa_Tela so that Limpa_Tela can preselect the
            ' company's UF and municipality in it.
            CarregaCboUF()
            CarregaCboLGPD()
            Limpa_Tela()
            pnlBody.Visible = True
            txtCPF.SetFocus()

            ' The access check runs after setup; a user without Clientes.Acessar gets a warning
            ' and the form closes.
            If cUsuario.Usuario_Acesso(mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Acessar", MUsuarios.vgUsuario, vlADOCom) = False Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Me.Close()
            End If
        Else
            Application.DoEvents()
        End If
    End Sub

    Private Sub fMe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves to the next control like Tab, except in the listed controls, which keep
        ' Enter for their own use (txtCPF has its own KeyPressEnter handler).
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Me.ActiveControl.Name = "txtCPF" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtLimiteCredito" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "grdProdutos" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtGrupo" Then
                Exit Sub
            End If
            Dim nextTB As Control = sender
            nextTB.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        If e.KeyChar = ChrW(Keys.Escape) Then
            btnDesfazer.PerformClick()
        End If
    End Sub

    Private Sub fMe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Up arrow moves back like Shift+Tab, except in the multiline text and grid controls,
        ' where Up must keep moving inside the control.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "grdContatos" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "grdOperacoes" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "grdProdutos" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtGrupo" Then
                Exit Sub
            End If
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        ' F1 in the name box opens the customer search.
        If e.KeyCode = Keys.F1 Then
            If Me.ActiveControl.Name = "txtNome" Then
                btnFindCliente.PerformClick()
            End If
        End If
    End Sub

    Private Sub btnAOutros_Click(sender As Object, e As EventArgs) Handles btnAOutros.Click
        tabAbas.SelectedTab = TabPage2
        btnACadastro.PN_Checked = False
    End Sub

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        tabAbas0.SelectedTab = TabPage5
        tabAbas.SelectedTab = TabPage1
        btnAOutros.PN_Checked = False
    End Sub

    ''' <summary>
    ''' The stored TermoLGPD values are "-", "A" and "N"; Grava_Cliente saves the selected value and
    ''' Procura_ClienteId selects the item by the stored value.
    ''' </summary>
    Private Sub CarregaCboLGPD()
        cboTermoLGPD.Items.Clear()
        Call mForms.cCombobox.AddItem(cboTermoLGPD, "(indefinido)", "-")
        Call mForms.cCombobox.AddItem(cboTermoLGPD, "Autorizado", "A")
        Call mForms.cCombobox.AddItem(cboTermoLGPD, "Não autorizado", "N")
    End Sub

    Private Sub CarregaCboUF()
        cboUF.Items.Clear()

        Dim vTabela As DataTable
        Dim vSQL As String

        ' Grouping by NomeUF yields one entry per state, sorted by the state's name rather than by
        ' its abbreviation.
        vSQL = "SELECT nfe_municipios.SiglaUF FROM nfe_municipios " & _
                "WHERE id <> '' AND SiglaUF <> '' group by NomeUF Order by NomeUF"

        vTabela = vlADOCom.FillTable(vSQL)
        For i As Integer = 0 To vTabela.Rows.Count - 1
            Call mForms.cCombobox.AddItem(cboUF, vTabela.Rows(i).Item(0), "")
        Next
        cboUF.SelectedIndex = -1
    End Sub

    Private Sub CarregaCboMunicipio()
        ' Nothing happens while no UF is selected, so the municipality list keeps its previous
        ' items.
        If IsNothing(cboUF.SelectedItem) Then Exit Sub
        cboMunicipio.Items.Clear()

        Dim vTabela As DataTable
        Dim vSQL As String

        vSQL = "SELECT Codigo, Nome FROM nfe_municipios " & _
                "WHERE SiglaUF = '" & cboUF.SelectedItem.Texto & "'"

        vTabela = vlADOCom.FillTable(vSQL)
        For i As Integer = 0 To vTabela.Rows.Count - 1
            ' The value kept for each municipality is DesCripto applied to the 7 characters of
            ' Codigo starting at index 4; Grava_Cliente later saves that value as CodigoMunicipio.
            Dim varCodigo As String = cFuncoes.DesCripto(vTabela.Rows(i).Item("Codigo").Substring(4, 7))
            Call mForms.cCombobox.AddItem(cboMunicipio, vTabela.Rows(i).Item("Nome").ToString, varCodigo)
        Next
        cboMunicipio.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Each flag comes from a separate Usuario_Acesso check for the company CNPJ, this screen's
    ''' title and the current user; Permissoes_Acesso reads them.
    ''' </summary>
    Private Sub Permissoes_Get()
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Incluir", MUsuarios.vgUsuario, vlADOCom) 'Incluir
        cPermissoes.Ativo = cUsuario.Usuario_Acesso(mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Ativo.Atualizar", MUsuarios.vgUsuario, vlADOCom) 'Ativo
        cPermissoes.DadosBasicos = cUsuario.Usuario_Acesso(mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.DadosBasicos.Atualizar", MUsuarios.vgUsuario, vlADOCom)
        cPermissoes.Credito = cUsuario.Usuario_Acesso(mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Credito.Atualizar", MUsuarios.vgUsuario, vlADOCom)
    End Sub

    ''' <summary>
    ''' False prepares a blank screen for a new customer: CPF is editable and saving depends on the
    ''' insert permission. True applies the per-field permissions to a loaded record and always
    ''' enables saving.
    ''' </summary>
    Private Sub Permissoes_Acesso(ByVal varSet As Boolean)
        If varSet = False Then
            txtCPF.Enabled = True
            btnGravar.Enabled = cPermissoes.Incluir
        Else
            chkAtivo.Enabled = cPermissoes.Ativo
            chkCredSusp.Enabled = cPermissoes.Credito
            txtLimiteCredito.Enabled = cPermissoes.Credito

            txtCPF.Enabled = cPermissoes.DadosBasicos
            txtNome.Enabled = cPermissoes.DadosBasicos
            grdContatos.Enabled = cPermissoes.DadosBasicos
            btnGravar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Choosing a UF reloads the municipality list for that state.
    ''' </summary>
    Private Sub cboUF_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboUF.SelectedIndexChanged
        CarregaCboMunicipio()
    End Sub
    Private Sub CarregaGdContatos()
        ' Contacts are read in Item order and row i of the grid receives table row i, so the grid
        ' is filled from its top row.
        Dim vTabela As DataTable = vlADOCom.FillTable("Select * from clientes_contatos Where CodigoCliente = '" & lblID.Text & "' Order by Item")

        grdContatos.AutoGenerateColumns = False
        ' When the query returns Nothing the grid is left untouched.
        If IsNothing(vTabela) Then Exit Sub
        For i As Integer = 0 To vTabela.Rows.Count - 1
            grdContatos.Rows.Add()
            grdContatos.Rows(i).Cells.Item("cNome").Value = vTabela.Rows(i)("Nome").ToString
            grdContatos.Rows(i).Cells.Item("cRelacao").Value = vTabela.Rows(i)("Relacao").ToString
            grdContatos.Rows(i).Cells.Item("cNascimento").Value = cFormat.Data(vTabela.Rows(i)("DataNascimento").ToString)
            grdContatos.Rows(i).Cells.Item("cTelefone").Value = vTabela.Rows(i)("Telefone").ToString
            grdContatos.Rows(i).Cells.Item("cEmail").Value = vTabela.Rows(i)("Email").ToString
        Next
    End Sub

    ''' <summary>
    ''' Resets every control through cForms.Clear, then restores the defaults for a new customer:
    ''' active, credit not suspended, not a tax substitute, and the company's UF and municipality
    ''' preselected.
    ''' </summary>
    Private Sub Limpa_Tela()
        Call mForms.cForms.Clear(Me)
        chkAtivo.Checked = True
        chkCredSusp.Checked = False
        chkSubstituto.Checked = False
        cboTermoLGPD.ForeColor = Color.DimGray

        Call Permissoes_Acesso(False)
        ' A cleared screen always allows typing a CPF, even after a record that locked it.
        txtCPF.ReadOnly2 = False

        Call mForms.cCombobox.SetIndex(cboUF, mVariaveisG.vgEmpresaDados.UF, -1)
        Call mForms.cCombobox.SetIndex(cboMunicipio, mVariaveisG.vgEmpresaDados.Municipio, -1)
        LblReceita.Visible = False
    End Sub

    Public Sub Procura_ClienteId()
        ' The code is reduced to its numeric form and padded to six digits; for example "42"
        ' becomes "000042", while a seven-digit code keeps all seven.
        txtCodigoCliente.Text = cFormat.Somente_Numero(txtCodigoCliente.Text, "")
        If IsNumeric(txtCodigoCliente.Text) Then txtCodigoCliente.Text = Format(CDbl(txtCodigoCliente.Text) * 1, "000000")
        Dim varCodigo As String = txtCodigoCliente.Text
        ' Limpa_Tela also clears the code box, so the normalized code is kept in varCodigo and put
        ' back afterwards.
        Call Limpa_Tela()
        txtCodigoCliente.Text = varCodigo

        Dim vRow As DataRow = vlADOCom.FindRow("clientes", "Codigo = '" & txtCodigoCliente.Text & "'")
        ' vIDNew after FindRow means no customer has this code; the screen stays cleared apart
        ' from the typed code.
        If vlADOCom.vIDNew = True Then
            Exit Sub
        End If
        lblID.Text = vRow("Id")
        If vRow("Ativo").ToString = "0" Then
            chkAtivo.Checked = False
        Else
            chkAtivo.Checked = True
        End If
        txtCodigoCliente.Text = vRow("Codigo")
        txtCPF.Text = vRow("CPF").ToString
        ' More than 11 digits (such as a 14-digit CNPJ) selects TabPage4; 11 digits or fewer (such
        ' as a CPF) selects TabPage3.
        If cFormat.Somente_Numero(txtCPF.Text, "").Length > 11 Then
            tabFJ.SelectedTab = TabPage4
        Else
            tabFJ.SelectedTab = TabPage3
        End If
        Pinta_txtCPF()
        txtInscricaoEstadual.Text = vRow("InscricaoEstadual").ToString
        txtNome.Text = vRow("Nome").ToString

        txtDataNascimento.Text = vRow("DataNascimento").ToString

        txtNomeFantasia.Text = vRow("NomeFantasia").ToString
        txtEmail.Text = vRow("E_mail").ToString
        txtTelefone.Text = vRow("Telefone").ToString
        txtCEP.Text = vRow("CEP").ToString
        ' The UF list is reloaded and selected before the municipality list is built, because
        ' CarregaCboMunicipio lists only the cities of the selected UF.
        Call CarregaCboUF()
        Call mForms.cCombobox.SetIndex(cboUF, vRow("UF").ToString, -1)
        Call CarregaCboMunicipio()
        Call mForms.cCombobox.SetIndex(cboMunicipio, vRow("Municipio").ToString, -1)
        Call mForms.cCombobox.SetIndex(cboTermoLGPD, vRow("TermoLGPD").ToString, -1)

        txtBairro.Text = vRow("Bairro").ToString
        txtEndereco.Text = vRow("Endereco").ToString
        txtNumero.Text = vRow("Numero").ToString
        txtComplemento.Text = vRow("Complemento").ToString

        txtLimiteCredito.Text = vRow("LimiteCredito").ToString
        If vRow("BloquearCredito").ToString = "1" Then
            chkCredSusp.Checked = True
        Else
            vRow("BloquearCredito") = "0"
            chkCredSusp.Checked = False
        End If

        chkSubstituto.Checked = False
        If Not IsDBNull(vRow("SubstitutoTributario")) Then chkSubstituto.Checked = vRow("SubstitutoTributario").ToString

        txtGrupo.Text = vRow("Grupo").ToString
        ' Each code field is followed by its lookup, which normalizes the code and shows its
        ' description in the matching label.
        Procura_Grupo()

        txtProfissao.Text = vRow("Profissao").ToString
        Procura_Profissao()

        txtEsporte.Text = vRow("CodigoEsporte").ToString
        Procura_Esporte()

        Call CarregaGdContatos()

        txtObservacao.Text = vRow("Observacao").ToString

        ' Loading a record switches the controls to the per-field permissions of an edit.
        Call Permissoes_Acesso(True)

        ' A stored CPF/CNPJ that passes validation locks the CPF box; an invalid or empty one
        ' stays editable so it can be corrected.
        If cFormat.Confere_CPF_CNPJ(txtCPF.Text) Then
            txtCPF.ReadOnly2 = True
        Else
            txtCPF.ReadOnly2 = False
        End If

        txtNome.SetFocus()
    End Sub

    ''' <summary>
    ''' Runs only for a CPF/CNPJ or Uruguayan CI that passes validation and only while no customer
    ''' is loaded, so typing in the CPF box never replaces the record on screen.
    ''' </summary>
    Public Sub Procura_ClienteCPF()
        If cFormat.Confere_CPF_CNPJ(txtCPF.Text) = False And cFormat.Confere_CIUruguai(txtCPF.Text) = False Then Exit Sub
        If lblID.Text <> "" Then Exit Sub
        Dim vRow As DataRow = vlADOCom.FindRow("clientes", "CPF = '" & txtCPF.Text.Replace("'", "''") & "'")
        ' Not found means a possible new customer; for a valid 14-digit CNPJ LblReceita is shown,
        ' while an 11-digit CPF or a CI shows nothing.
        If IsNothing(vRow) Or vlADOCom.vIDNew Then
            'Cliente não encontrato, pode ser inclusão
            If lblID.Text = "" And cFormat.Confere_CPF_CNPJ(txtCPF.Text) = True Then
                If cFormat.Somente_Numero(txtCPF.Text, "").Length = 14 Then
                    LblReceita.Visible = True
                End If
            End If
        Else
            'Cliente encontrado, pode ser alteração
            If lblID.Text = vRow("Id").ToString Then Exit Sub
            ' A match loads the whole record through Procura_ClienteId using the stored code.
            lblID.Text = vRow("Id")
            txtCodigoCliente.Text = vRow("Codigo")
            Procura_ClienteId()
        End If
    End Sub

    ''' <summary>
    ''' An empty code clears the description and skips the lookup; otherwise the code is normalized
    ''' by cFormat.SubGrupo, and the label shows the Descricao read from vlADOCom.vRow after
    ''' FindRow.
    ''' </summary>
    Public Sub Procura_Grupo()
        lblGrupo.Text = ""
        If txtGrupo.Text = "" Then
            Exit Sub
        End If
        txtGrupo.Text = cFormat.SubGrupo(txtGrupo.Text)
        Dim vRow As DataRow = vlADOCom.FindRow("clientes_grupos", "Codigo = '" & txtGrupo.Text.Replace("'", "''") & "'")
        lblGrupo.Text = vlADOCom.vRow("Descricao").ToString
    End Sub

    ''' <summary>
    ''' Same steps as Procura_Grupo, against the profissoes table.
    ''' </summary>
    Public Sub Procura_Profissao()
        lblProfissao.Text = ""
        If txtProfissao.Text = "" Then
            Exit Sub
        End If
        txtProfissao.Text = cFormat.SubGrupo(txtProfissao.Text)
        Dim vRow As DataRow = vlADOCom.FindRow("profissoes", "Codigo = '" & txtProfissao.Text.Replace("'", "''") & "'")
        lblProfissao.Text = vlADOCom.vRow("Descricao").ToString
    End Sub

    ''' <summary>
    ''' Same steps as Procura_Grupo, against the clientes_esportes table.
    ''' </summary>
    Public Sub Procura_Esporte()
        lblEsporte.Text = ""
        If txtEsporte.Text = "" Then
            Exit Sub
        End If
        txtEsporte.Text = cFormat.SubGrupo(txtEsporte.Text)
        Dim vRow As DataRow = vlADOCom.FindRow("clientes_esportes", "Codigo = '" & txtEsporte.Text.Replace("'", "''") & "'")
        lblEsporte.Text = vlADOCom.vRow("Descricao").ToString
    End Sub

    Public Sub Procura_Hobby()
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, showing a message and focusing the field:
    ''' a required CPF, then a CPF marked red by validation, then a selected municipality.
    ''' </summary>
    Private Function Verifica_Dados() As Boolean
        If varExigeCPF Then
            If txtCPF.Text = "" Then
                MsgBox("É necessário digitar um CPF ou CNPJ do cliente.", MsgBoxStyle.Information, "Aviso")
                txtCPF.SetFocus()
                Return False
            End If
        End If
        ' The red Firebrick color set by Pinta_txtCPF or txtCPF_LostFocus2 is what marks the
        ' document as invalid here, so these color rules and this check must change together.
        If txtCPF.Text <> "" AndAlso txtCPF.ForeColor = Color.Firebrick Then
            MsgBox("Erro no CPF ou CNPJ do cliente.", MsgBoxStyle.Information, "Aviso")
            txtCPF.SetFocus()
            Return False
        End If
        Dim vTexto As String = mForms.cCombobox.GetTexto(cboMunicipio)
        If vTexto = "" Then
            MsgBox("Selecione o município do cliente.", MsgBoxStyle.Information, "Aviso")
            cboMunicipio.Select()
            Return False
        End If
        Return True
    End Function

    Private Function Grava_Cliente() As Boolean
        Dim OK As Boolean = False
        If Not Verifica_Dados() Then

        Else
            ' The record is looked up by the hidden Id; the vRowNew and vIDNew flags set by this
            ' FindRow decide below whether it is an edit or a new customer.
            Dim vRow As DataRow = vlADOCom.FindRow("clientes", "Id = '" & lblID.Text & "'")
            ' Only for an existing record are changes logged, comparing the stored values with the
            ' screen before they are overwritten.
            If vlADOCom.vRowNew = vRowRet.Existe Then
                'Compara/grava Log Acesso
                If Not IsDBNull(vRow("Ativo")) Then
                    ' chkAtivo.Checked * -1 turns the Boolean into 1 for checked and 0 for
                    ' unchecked, because True converts to -1 in VB; the stored Ativo is compared
                    ' and written in that form.
                    If vRow("Ativo") <> chkAtivo.Checked * -1 Then
                        Call cUsuario.Grava_Log_Acessos(MUsuarios.vgUsuario, mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "ClientesAtivo.Atualizar",
                                                    txtCodigoCliente.Text, "Alterado para : " & chkAtivo.Checked * -1, mVariaveisG.vgADOComLoc2, "")
                    End If
                End If
                If vRow("Nome").ToString <> txtNome.Text Then
                    Call cUsuario.Grava_Log_Acessos(MUsuarios.vgUsuario, mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "ClientesNome.Alteracao",
                                                    txtCodigoCliente.Text, "Alterado nome : " & vRow("Nome").ToString & " -> " & txtNome.Text, mVariaveisG.vgADOComLoc2, "")
                End If
            End If
            vRow("Ativo") = chkAtivo.Checked * -1
            vRow("CPF") = txtCPF.Text
            vRow("Nome") = txtNome.Text
            If IsDate(txtDataNascimento.Text) Then
                vRow("DataNascimento") = CDate(txtDataNascimento.Text)
            Else
                vRow("DataNascimento") = DBNull.Value
            End If
            vRow("InscricaoEstadual") = txtInscricaoEstadual.Text
            vRow("NomeFantasia") = txtNomeFantasia.Text
            vRow("E_mail") = txtEmail.Text
            vRow("Telefone") = txtTelefone.Text
            vRow("CEP") = txtCEP.Text
            vRow("UF") = cboUF.SelectedItem.Texto
            vRow("CodigoMunicipio") = mForms.cCombobox.GetValue(cboMunicipio)
            vRow("Municipio") = mForms.cCombobox.GetTexto(cboMunicipio)
            ' A group is stored only when Procura_Grupo found a description for it; an unknown or
            ' empty code is saved as null, and profession and sport follow the same rule.
            If lblGrupo.Text <> "" Then
                vRow("Grupo") = txtGrupo.Text
            Else
                vRow("Grupo") = DBNull.Value
            End If
            vRow("TermoLGPD") = mForms.cCombobox.GetValue(cboTermoLGPD)
            vRow("Bairro") = txtBairro.Text
            vRow("Endereco") = txtEndereco.Text
            vRow("Numero") = txtNumero.Text
            vRow("Complemento") = txtComplemento.Text
            ' Text that is not numeric, including an empty box, saves the credit limit as null.
            If IsNumeric(txtLimiteCredito.Text) Then
                vRow("LimiteCredito") = txtLimiteCredito.Text
            Else
                vRow("LimiteCredito") = DBNull.Value
            End If
            vRow("BloquearCredito") = chkCredSusp.Checked * -1
            If lblProfissao.Text <> "" Then
                vRow("Profissao") = txtProfissao.Text
            Else
                vRow("Profissao") = DBNull.Value
            End If
            If lblEsporte.Text <> "" Then
                vRow("CodigoEsporte") = txtEsporte.Text
            Else
                vRow("CodigoEsporte") = DBNull.Value
            End If
            vRow("SubstitutoTributario") = CInt(chkSubstituto.Checked)
            vRow("Observacao") = txtObservacao.Text

            ' A new record is stamped with the current date unless it already carries one.
            If vlADOCom.vIDNew Then
                If vRow("DataCadastro").ToString = "" Then vRow("DataCadastro") = Date.Now
            End If
            vlADOCom.UpdateRow(Nothing)
            ' After UpdateRow the Id is read back, so that Grava_Contatos links the contacts to
            ' the saved customer, including a new one.
            lblID.Text = vlADOCom.GetRowID()
            If vlADOCom.vIDNew Then
                ' A new customer receives its code from SetCodigo with the six-digit mask,
                ' matching the padding used by Procura_ClienteId.
                txtCodigoCliente.Text = vlADOCom.SetCodigo("Codigo", "000000")
            End If

            Call Grava_Contatos()

            OK = True
        End If
        Return OK
    End Function

    ''' <summary>
    ''' Each grid row is saved as contact Item i of the customer, found or created by FindRow on
    ''' CodigoCliente and Item, so grid position decides which stored contact a row overwrites.
    ''' </summary>
    Private Sub Grava_Contatos()
        grdContatos.AutoGenerateColumns = False
        ' The loop stops one row short of the grid's end, leaving out the last row (the new-entry
        ' row when the grid allows adding rows); for example 3 grid rows save Items 0 and 1.
        For i As Integer = 0 To grdContatos.Rows.Count - 2
            Dim vRow As DataRow = vlADOCom.FindRow("clientes_contatos", "CodigoCliente = '" & lblID.Text & "' and Item = '" & i & "'")
            vRow("Item") = i
            vRow("CodigoCliente") = lblID.Text
            vRow("Nome") = grdContatos.Rows(i).Cells("cNome").FormattedValue
            vRow("Relacao") = grdContatos.Rows(i).Cells("cRelacao").FormattedValue
            If IsDate(grdContatos.Rows(i).Cells("cNascimento").FormattedValue) Then
                vRow("DataNascimento") = grdContatos.Rows(i).Cells("cNascimento").FormattedValue
            Else
                vRow("DataNascimento") = DBNull.Value
            End If
            vRow("Telefone") = grdContatos.Rows(i).Cells("cTelefone").FormattedValue
            vRow("Email") = grdContatos.Rows(i).Cells("cEmail").FormattedValue
            vlADOCom.UpdateRow(Nothing)
        Next
        ' Stored contacts whose Item is above the last saved index are deleted, so contacts
        ' removed from the grid are also removed from the table; with Items 0 and 1 saved, it
        ' deletes Item > '1'.
        vlADOCom.Comando_SQL("Delete from clientes_contatos where CodigoCliente = '" & lblID.Text & "' and Item > '" & grdContatos.Rows.Count - 2 & "'", False)
    End Sub

    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Call Limpa_Tela()
        txtCPF.SetFocus()
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        ' Saving is blocked when the "B1" pending check fails.
        If mSistema.cAuth_VerificaPendencias("B1") = False Then Exit Sub
        If Grava_Cliente() Then
            ' Only a successful save clears the screen; after a failed validation the entered data
            ' stays for correction.
            Call Limpa_Tela()
            txtCPF.SetFocus()
        End If
        ' The code-to-Id check runs after every save attempt and only warns; it does not undo the
        ' save.
        If Not mBDRaldevel.Confere_ClientesCodigoxIDs(True) Then mPNAlert.ShowAlert(5, "Tabela Clientes", "Solicite manutenção ao suporte em cadastro de clientes ID Codificação", mPNAlert.PNAlertType.Warning)
    End Sub

    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        ' The search form is opened modally and its lblCodigo is read after it closes; selecting
        ' the main window and then this form brings the focus back here before the record is
        ' loaded.
        mForms.cForms.OpenModal(My.Forms.fConsultaClientes)
        txtCodigoCliente.Text = My.Forms.fConsultaClientes.lblCodigo.Text
        My.Forms.fPrincipal.Select()
        Me.Select()

        Call Procura_ClienteId()
    End Sub

    ''' <summary>
    ''' An empty box is skipped. A valid CPF/CNPJ is green and reformatted by Format_CPFCNPJ, a
    ''' valid Uruguayan CI is green and reformatted by Formata_CIUruguai, and anything else turns
    ''' red, which blocks saving in Verifica_Dados.
    ''' </summary>
    Private Sub txtCPF_LostFocus2(sender As Object, e As EventArgs) Handles txtCPF.LostFocus2
        If txtCPF.Text.Length = 0 Then Exit Sub
        Dim vOK As Boolean
        vOK = cFormat.Confere_CPF_CNPJ(txtCPF.Text)
        If vOK = False Then
            vOK = cFormat.Confere_CIUruguai(txtCPF.Text)
            If vOK = False Then
                txtCPF.ForeColor = Color.Firebrick
            Else
                txtCPF.Text = cFormat.Formata_CIUruguai(txtCPF.Text)
                txtCPF.ForeColor = Color.DarkGreen
            End If
        Else
            txtCPF.ForeColor = Color.DarkGreen
            cFormat.Format_CPFCNPJ(sender, True)
        End If
        If cFormat.Somente_Numero(txtCPF.Text, "").Length > 11 Then
            tabFJ.SelectedTab = TabPage4
        Else
            tabFJ.SelectedTab = TabPage3
        End If
        ' The lookup runs after formatting, so the CPF query uses the formatted text.
        Call Procura_ClienteCPF()
    End Sub

    Private Sub txtCPF_KeyUp2(sender As Object, e As EventArgs) Handles txtCPF.KeyUp2
        Call Pinta_txtCPF()
    End Sub

    ''' <summary>
    ''' Same color rules as leaving the box but without reformatting; it runs on every key release
    ''' and after a record is loaded, so the color tracks the text as it is typed.
    ''' </summary>
    Private Sub Pinta_txtCPF()
        Dim vOK As Boolean
        vOK = cFormat.Confere_CPF_CNPJ(txtCPF.Text)
        If vOK = False Then
            vOK = cFormat.Confere_CIUruguai(txtCPF.Text)
            If vOK = False Then
                txtCPF.ForeColor = Color.Firebrick
            Else
                txtCPF.ForeColor = Color.DarkGreen
            End If
        Else
            txtCPF.ForeColor = Color.DarkGreen
        End If
    End Sub

    ''' <summary>
    ''' Enter in the CPF box switches the person/company tab by digit count and goes on to the name,
    ''' which is why the form-level Enter handler leaves txtCPF alone.
    ''' </summary>
    Private Sub txtCPF_KeyPressEnter(sender As Object, e As EventArgs) Handles txtCPF.KeyPressEnter
        If cFormat.Somente_Numero(txtCPF.Text, "").Length > 11 Then
            tabFJ.SelectedTab = TabPage4
        Else
            tabFJ.SelectedTab = TabPage3
        End If
        txtNome.SetFocus()
    End Sub

    Private Sub txtTelefone_LostFocus2(sender As Object, e As EventArgs) Handles txtTelefone.LostFocus2
        sender.text = cFormat.Format_Telefone(sender.text)
    End Sub

    Private Sub txtDataNascimento_LostFocus2(sender As Object, e As EventArgs) Handles txtDataNascimento.LostFocus2
        txtDataNascimento.Text = cFormat.Data(txtDataNascimento.Text)
    End Sub

    ''' <summary>
    ''' Leaving the code box always reloads, so a code that matches no customer clears the screen
    ''' apart from the code itself.
    ''' </summary>
    Private Sub txtCodigoCliente_LostFocus2(sender As Object, e As EventArgs) Handles txtCodigoCliente.LostFocus2
        Call Procura_ClienteId()
    End Sub

    Private Sub txtCPF_GotFocus(sender As Object, e As EventArgs) Handles txtCPF.GotFocus
    End Sub
End Class
