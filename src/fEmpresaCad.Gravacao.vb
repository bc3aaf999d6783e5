' Saves the company record edited on this form and handles its field-level behaviour.
' Grava_Empresa runs Verifica_Dados, finds the "empresas" row whose Id is in lblID, logs any
' change to the active flag, copies the form fields into the row and commits it through vlADOCom.
' btnGravar_Click calls it, then reloads the company globals with Empresa_Dados2 and clears the
' screen. The document field is checked with Confere_CPF_CNPJ and then Confere_CIUruguai, coloured
' green or red, and used for a client lookup. Other handlers fill the address from a CEP web
' service and read and send a .pfx certificate.
Imports SolviVo.mPNAlert

Partial Public Class fEmpresaCad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The flags are Shared, so each value belongs to the class rather than to a form instance, and
    ''' each one starts as False.
    ''' </summary>
    Private Class cPermissoes
        Public Shared Incluir As Boolean = False
        Public Shared Ativo As Boolean = False
        Public Shared DadosBasicos As Boolean = False
        Public Shared Credito As Boolean = False
    End Class

    ''' <summary>
    ''' Returns True only after the row has been committed. When Verifica_Dados fails, Exit Function
    ''' returns the default False, so btnGravar_Click neither reloads nor clears the screen.
    ''' </summary>
    Private Function Grava_Empresa() As Boolean
        Dim lRetono As Boolean = False

        If Verifica_Dados() = False Then
            Exit Function
        End If

        Dim vDc As DataRow

        ' The row is found by the Id held in lblID, which is refreshed from GetRowID after each
        ' update.
        vDc = vlADOCom.FindRow("empresas", "Id = '" & lblID.Text & "'")

        ' A log entry is written only when the stored flag is not null and differs from the
        ' checkbox. A null stored value is overwritten without a log entry.
        If IsDBNull(vDc("Ativo")) = False Then
            ' VB's True is -1, so Checked * -1 gives 1 for checked and 0 for unchecked. For
            ' example, a stored 1 with the box cleared compares 1 to 0 and logs "Alterado para :
            ' 0".
            If vDc("Ativo") <> (chkAtivo.Checked) * -1 Then
                cUsuario.Grava_Log_Acessos(MUsuarios.vgUsuario, mVariaveisG.vgEmpresaDados.CNPJ, lblTitulo.Text, "ClientesAtivo.Atualizar", txtCodigoCliente.Text, "Alterado para : " & (chkAtivo.Checked) * -1, mVariaveisG.vgADOComLoc2, "")
            End If
        End If

        vDc("Ativo") = (chkAtivo.Checked) * -1

        vDc("CPF") = txtCPF.Text
        vDc("Nome") = txtNome.Text
        vDc("InscricaoEstadual") = txtInscricaoEstadual.Text
        vDc("NomeFantasia") = txtNomeFantasia.Text
        vDc("ApelidoPasta") = txtApelido.Text
        vDc("E_mail") = txtEmail.Text
        vDc("Telefone") = txtTelefone.Text
        vDc("CEP") = txtCEP.Text
        vDc("UF") = cboUF.SelectedItem.Texto
        vDc("CRT") = mForms.cCombobox.GetValue(cboCRT)
        ' Any text that is not numeric, such as an empty box, is stored as "0".
        If IsNumeric(txtSimplesNacional.Text) Then
            vDc("SNPercentual") = txtSimplesNacional.Text
        Else
            vDc("SNPercentual") = "0"
        End If
        ' A CRT value of "0" sets the regime to "MEI". Every other CRT value clears
        ' RegimeApuracao.
        If vDc("CRT") = "0" Then
            vDc("RegimeApuracao") = "MEI"
        Else
            vDc("RegimeApuracao") = ""
        End If

        vDc("Municipio") = mForms.cCombobox.GetTexto(cboMunicipio)
        vDc("Bairro") = txtBairro.Text
        vDc("Endereco") = txtEndereco.Text
        vDc("Numero") = txtNumero.Text
        vDc("Complemento") = txtComplemento.Text
        vDc("SubstitutoTributario") = (chkSubstituto.Checked) * -1
        vDc("Observacao") = txtObservacao.Text
        ' The id is read back only after UpdateRow, so lblID gets the id of a row that was just
        ' inserted.
        vlADOCom.UpdateRow(Nothing)
        lblID.Text = vlADOCom.GetRowID

        ' Only an inserted row gets a Codigo, produced by SetCodigo with the "000000" pattern.
        ' Existing rows keep their code.
        If vlADOCom.vIDNew = True Then
            txtCodigoCliente.Text = vlADOCom.SetCodigo("Codigo", "000000")
        End If

        ' The value of txtChaveMig is written to the "NFe-ChaveAcesso" setting on every successful
        ' save, for new and existing rows alike.
        mBDRaldevel.Config_VeltaTia2("NFe-ChaveAcesso", txtChaveMig.Text, False, True)

        lRetono = True
        Return lRetono
    End Function

    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
        Me.txtCPF.SetFocus()
    End Sub


    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        If Grava_Empresa() = True Then
            ' The company globals are reloaded before the screen is cleared, so other checks, such
            ' as btnAtivar_Click, see the saved values.
            mBDRaldevel.Empresa_Dados2(mVariaveisG.vgEmpresaCodigo)

            Limpa_Tela()
            Me.txtCPF.SetFocus()
        End If
    End Sub

    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        ' The search form is modal, so its lblCodigo is read only after the user closes it. The
        ' code then drives the lookup by Id.
        mForms.cForms.OpenModal(fConsultaClientes)
        Me.txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text

        ' Selecting the main form and then this one brings focus back to this form after the modal
        ' closes.
        fPrincipal.Select()
        Me.Select()
        Procura_ClienteId()
    End Sub

    Private Sub txtCPF_LostFocus2(sender As Object, e As EventArgs) Handles txtCPF.LostFocus2
        ' An empty field skips both the validation and the client lookup.
        If Me.txtCPF.Text.Length = 0 Then Exit Sub

        ' CPF/CNPJ is tried first and the CI check only as a fallback. A valid CI is reformatted
        ' with Formata_CIUruguai, and a valid CPF/CNPJ is formatted in place through sender.
        Dim lcValida As Boolean = cFormat.Confere_CPF_CNPJ(Me.txtCPF.Text)
        If lcValida = False Then
            lcValida = cFormat.Confere_CIUruguai(Me.txtCPF.Text)
            If lcValida = False Then
                Me.txtCPF.ForeColor = System.Drawing.Color.Firebrick
            Else
                Me.txtCPF.Text = cFormat.Formata_CIUruguai(Me.txtCPF.Text)
                Me.txtCPF.ForeColor = System.Drawing.Color.DarkGreen
            End If
        Else
            Me.txtCPF.ForeColor = System.Drawing.Color.DarkGreen
            cFormat.Format_CPFCNPJ(sender, True)
        End If

        ' The client lookup runs even when the document was marked invalid in red.
        Procura_ClienteCPF()

    End Sub
    Private Sub txtCPF_KeyUp2(sender As Object, e As EventArgs) Handles txtCPF.KeyUp2
        Pinta_txtCPF()
    End Sub

    ''' <summary>
    ''' Applies the same colouring as the LostFocus handler but never changes the text, so it can
    ''' run on every key release without moving what the user is typing.
    ''' </summary>
    Private Sub Pinta_txtCPF()
        Dim lcValida As Boolean = cFormat.Confere_CPF_CNPJ(Me.txtCPF.Text)
        If lcValida = False Then
            lcValida = cFormat.Confere_CIUruguai(Me.txtCPF.Text)
            If lcValida = False Then
                Me.txtCPF.ForeColor = System.Drawing.Color.Firebrick
            Else
                Me.txtCPF.ForeColor = System.Drawing.Color.DarkGreen
            End If
        Else
            Me.txtCPF.ForeColor = System.Drawing.Color.DarkGreen
        End If
    End Sub

    Private Sub txtCPF_KeyPressEnter(sender As Object, e As EventArgs) Handles txtCPF.KeyPressEnter
        Me.txtNome.SetFocus()
    End Sub


    Private Sub txtTelefone_LostFocus2(sender As Object, e As EventArgs) Handles txtTelefone.LostFocus2
        sender.text = cFormat.Format_Telefone(sender.text)

    End Sub

    Private Sub txtCodigoCliente_LostFocus2(sender As Object, e As EventArgs) Handles txtCodigoCliente.LostFocus2
        Procura_ClienteId()
    End Sub


    Private Sub txtCPF_GotFocus(sender As Object, e As EventArgs) Handles txtCPF.GotFocus

    End Sub

    Private Sub btnFindProf_Click(sender As Object, e As EventArgs)
        ' This handler has no Handles clause. It sets up the shared pGeral search form for the
        ' "profissoes" table, searched with LIKE on descricao, shows it modally and disposes it
        ' when it closes.
        fPrincipal.pGeral.grdAddColumn("Codigo", "Código", 120, HorizontalAlignment.Center, "", True)
        fPrincipal.pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        fPrincipal.pGeral.lblTitulo.Text = "Pesquisa de Profissões"
        fPrincipal.pGeral.vTabela = "profissoes"
        fPrincipal.pGeral.vCampoLike = "descricao"
        mForms.cForms.OpenModal(fPrincipal.pGeral)
        fPrincipal.pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

    End Sub

    Private Sub btnFindHobby_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub grdContatos_KeyDown(sender As Object, e As KeyEventArgs) Handles grdContatos.KeyDown
        ' Delete removes a contact only when the current cell is in the cNome column. The
        ' new-entry row is skipped because a DataGridView cannot remove its uncommitted new row.
        Select Case sender.Columns(sender.CurrentCell.ColumnIndex).Name
            Case "cNome"
                If e.KeyCode = Keys.Delete Then
                    If Not sender.CurrentRow.IsNewRow Then
                        sender.Rows.Remove(sender.CurrentRow)
                    End If
                End If
        End Select
    End Sub


    Private Sub grdContatos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdContatos.CellEndEdit
        Dim lColAtual As Integer = CInt(e.ColumnIndex.ToString)

        Select Case sender.Columns(lColAtual).Name
            Case "cNascimento"
                ' The displayed text (FormattedValue) is normalised through cFormat.Data and
                ' written back as the cell value.
                sender.Rows(sender.CurrentRow.Index).Cells("cNascimento").Value = cFormat.Data(sender.Rows(sender.CurrentRow.Index).Cells("cNascimento").FormattedValue)
            Case "cTelefone"
                sender.Rows(sender.CurrentRow.Index).Cells("cTelefone").Value = cFormat.Format_Telefone(sender.Rows(sender.CurrentRow.Index).Cells("cTelefone").FormattedValue)
        End Select

    End Sub

    Private Sub txtLimiteCredito_KeyPressEnter(sender As Object, e As EventArgs)
        Me.txtCEP.SetFocus()
    End Sub

    Private Sub chkAtivo_CheckedChanged(sender As Object, e As EventArgs) Handles chkAtivo.CheckedChanged
        ' An active company shows the title panel's background colour and an inactive one shows
        ' red. chkCredSusp below uses the reverse logic, turning red when checked.
        If sender.Checked = True Then
            sender.ForeColor = pnlTitulo.BackColor()
        Else
            sender.ForeColor = Drawing.Color.Firebrick
        End If
    End Sub

    Private Sub btnAtivar_Click(sender As Object, e As EventArgs) Handles btnAtivar.Click
        ' Confere_CPF_CNPJ returns a Boolean, and False compares equal to 0. The check reads the
        ' saved company globals, which is why the message asks the user to save first.
        If cFormat.Confere_CPF_CNPJ(mVariaveisG.vgEmpresaDados.CNPJ) = 0 Then
            ShowAlert("Cadastrar CNPJ da empresa", PNAlertType.Warning, "Você deve salvar os dados primeiramente")
        Else
            If mVariaveisG.vgEmpresaDados.NomeFantasia = "" Then
                ShowAlert("Cadastrar nome fantasia da empresa", PNAlertType.Warning, "Você deve salvar os dados primeiramente")
            Else
                ' Opens the activation page in the default browser. The digits-only CNPJ is passed
                ' through Cripto, and only the spaces in the trade name are escaped as %20.
                Process.Start("http://ws3.ativacao.example/ativar?Sistema=PI2&Cliente=" & cFuncoes.Cripto(cFormat.Somente_Numero(mVariaveisG.vgEmpresaDados.CNPJ, "")) _
                              & "&NF=" & mVariaveisG.vgEmpresaDados.NomeFantasia.Replace(" ", "%20"))

            End If

        End If

    End Sub

    Private Sub btnACertificado_Click(sender As Object, e As EventArgs) Handles btnACertificado.Click
        tabAbas0.SelectedTab = TabPage6
        ' DoEvents lets the tab switch paint at once.
        Application.DoEvents()
    End Sub

    Private Sub chkCredSusp_CheckedChanged(sender As Object, e As EventArgs)
        If sender.Checked = False Then
            sender.ForeColor = pnlTitulo.BackColor()
        Else
            sender.ForeColor = Drawing.Color.Firebrick
        End If

    End Sub

    Private Sub txtCEP_LostFocus2(sender As Object, e As EventArgs) Handles txtCEP.LostFocus2
        ' The CEP is formatted first. If no digits remain, no web service call is made.
        txtCEP.Text = cFormat.Format_CEP(txtCEP.Text)
        If cFormat.Somente_Numero(txtCEP.Text, "") = "" Then
            Exit Sub
        End If

        Dim lcWSAPI As cConsomeWSAPI = New cConsomeWSAPI
        lcWSAPI.URLWSDL = cWSPN.GetWS("CEP")
        ' The SOAP body carries only the digits of the CEP.
        lcWSAPI.ConteudoBody = "<ConsultaCEPxml xmlns='http://tempuri.org/'><varCEP>" & cFormat.Somente_Numero(txtCEP.Text, "") & "</varCEP></ConsultaCEPxml>"
        ' ExecutaWSe is given 10000. On failure the address fields stay as they are and
        ' GetSetProximoWS is called for the "CEP" service.
        If lcWSAPI.ExecutaWSe(10000) = True Then
            ' Each field takes the first node with the matching name. UF and Municipio are set
            ' through each combo box's Text.
            txtEndereco.Text = cXML.XML_SelectNode(lcWSAPI.SoapRetXML, "Logradouro", 1).InnerText
            txtBairro.Text = cXML.XML_SelectNode(lcWSAPI.SoapRetXML, "Bairro", 1).InnerText
            Me.cboUF.Text = cXML.XML_SelectNode(lcWSAPI.SoapRetXML, "UF", 1).InnerText
            Me.cboMunicipio.Text = cXML.XML_SelectNode(lcWSAPI.SoapRetXML, "Municipio", 1).InnerText
        Else
            cWSPN.GetSetProximoWS("CEP")
        End If
    End Sub

    Private Sub cboCRT_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCRT.SelectedIndexChanged
        ' The Simples Nacional percentage can be edited only when CRT is "1". A disabled box keeps
        ' its text, which Grava_Empresa still saves if it is numeric.
        txtSimplesNacional.Enabled = False
        If mForms.cCombobox.GetValue(cboCRT) = "1" Then
            txtSimplesNacional.Enabled = True
        End If
    End Sub

    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        ' The file name and Base64 content are read before the certificate and its password are
        ' checked.
        Dim pathCertificado As String = cFile.FileInfo(lblCertificado.Text).Name
        Dim base64Certificado As String = cFile.ReadtoBase64(lblCertificado.Text)
        Dim Senha As String = txtSenhaCert.Text
        Dim TokenID As String = txtTokenID.Text
        Dim TokenCSC As String = txtTokenCSC.Text

        Dim lcerticado As cCertificado = New cCertificado
        If lcerticado.SetCertificado(lblCertificado.Text, Senha) Then
            ' An expired certificate stops here, before anything is sent.
            If lcerticado.cVencimento < Date.Now Then
                ShowAlert("Certificado vencido", PNAlertType.Error, "")
                Exit Sub
            End If

            If lcerticado.Enviar_MeuXMLcom(pathCertificado, base64Certificado, Senha, TokenID, TokenCSC) Then
                ShowAlert("Certificado enviado", PNAlertType.Success, "")
            Else
                ShowAlert("Erro ao enviar certificado", PNAlertType.Error, "")
            End If

            ' Leaving here keeps the read-error alert below from also showing after a send
            ' attempt.
            Exit Sub
        End If
        ShowAlert("Erro ao ler certificado", PNAlertType.Error, lcerticado.cMensagem)

    End Sub

    Private Sub btnArquivo_Click(sender As Object, e As EventArgs) Handles btnArquivo.Click
        OpenFileDialog1.Title = "Selecione o certificado"
        OpenFileDialog1.Filter = "Certificado|*.pfx"
        ' Clearing FileName keeps the dialog from preselecting the previous path.
        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            lblCertificado.Text = OpenFileDialog1.FileName
        End If

    End Sub

    Private Sub btnTitMenuH_Click(sender As Object, e As EventArgs) Handles btnTitMenuH.Click

    End Sub
End Class
