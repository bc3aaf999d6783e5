' Drives the window and header of the NF-e issuing form: dragging by the title, the side menu,
' placement next to the main form, and one-time setup on first activation. Load picks the web or
' local connection into vlADOCom, and every later lookup uses it, so Load must run before
' Activated. Active_Load fills the combos and then calls Limpa_Tela, which reloads fiscal
' operation 001 through Procura_OperacaoFiscal. That lookup fills vcOperacao, and Atualiza_CFOPs
' then sets each grid row's CFOP from vcOperacao and from the state in varDestinatario.
' Procura_DestinatarioCod rebuilds varDestinatario and reapplies the CFOPs, because the
' destination state can change which codes apply.
Partial Public Class fEmissaoNFe
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each pair holds the cursor position last seen inside one drag handle: fh/fi for the label
    ''' and fj/fk for the panel. The pairs are separate because mouse coordinates are relative to
    ''' each control.
    ''' </summary>
    Private fh, fi, fj, fk As Integer

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button held, the grab point is only recorded; with a button held, the form moves
        ' by the offset from it. For example, grabbed at X=10 and now at X=25 moves Left by +15.
        If e.Button = MouseButtons.None Then
            fh = e.X
            fi = e.Y
        Else
            Me.Left = Me.Left + (e.X - fh)
            Me.Top = Me.Top + (e.Y - fi)
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            fj = e.X
            fk = e.Y
        Else
            Me.Left = Me.Left + (e.X - fj)
            Me.Top = Me.Top + (e.Y - fk)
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
        ' Sits below the main form's title panel, one third of the way down the body's spare
        ' height. For example, a body of 600 and a form of 300 give 100 px below the title.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' Every query on this form goes through vlADOCom, so the choice made here decides which
        ' server all lookups hit.
        If varServidorWebBool Then vlADOCom = vgADOComWeb Else vlADOCom = vgADOComLoc
    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the window regains focus, so the connection is checked on
        ' every activation. A failure closes the form before Active_Load can run.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If
        ' vLoad is set at the end of Active_Load, so the one-time setup runs only after the first
        ' successful activation.
        If Not vLoad Then Call Active_Load()
    End Sub
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter acts like Tab, moving focus to the next control. In the three named fields it is
        ' left to the control. The sender is the form itself, so SelectNextControl walks the
        ' form's own tab order.
        If e.KeyChar = Chr(13) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            Dim c As Control = sender
            c.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow moves focus back by sending Shift+Tab, except in the observation box and the
        ' contacts grid, where Up keeps its normal use.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub
    Private Sub Active_Load()
        btnACadastro.PN_Checked = True
        btnOpVenda.PN_Checked = True
        pnlGrupoCFOP.Height = 90
        ' Saves each product column's ReadOnly flag by column position, so varColunasRead must
        ' have room for at least Columns.Count entries.
        For i As Integer = 0 To grdProdutos.Columns.Count - 1
            varColunasRead(i) = grdProdutos.Columns(i).ReadOnly
        Next
        Call Carrega_cboHora()
        Call Carrega_cboTipoPagamento()
        Call Carrega_cboFrete()
        ' The combos must be filled first, because Limpa_Tela selects items by index; for example,
        ' index 3 of cboFrete exists only after Carrega_cboFrete has added its four items.
        Call Limpa_Tela()
        vLoad = True
        lblSerie.Text = "S." & varSerieDFe
        Application.DoEvents()
        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "EmissaoNFe.Acessar", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
        End If
        ' Multiplying by 1 forces a numeric comparison, so a series such as "2" raises the
        ' warning, while "1" does not.
        If varSerieDFe * 1 <> 1 Then mPNAlert.ShowAlert("Série NF-e : " & varSerieDFe, mPNAlert.PNAlertType.Warning, "")
    End Sub

    Public Sub Limpa_Tela()
        cForms.Clear(Me)
        cboReferenciamento.SelectedIndex = 0
        cboTipoPagamento.SelectedIndex = 0
        ' Index 3 is "Sem frete" (code 9) given the order in Carrega_cboFrete. The transporter
        ' setting read below can then replace this choice.
        cboFrete.SelectedIndex = 3
        cboHora.SelectedIndex = 0
        grdVolumes.Rows.Clear()
        ' Starts the volumes grid with four blank rows.
        grdVolumes.Rows.Add(4)
        grdProdutos.ReadOnly = False
        btnFindProdutos.Enabled = True
        btnExcluirProduto.Enabled = False
        grdProdutos.Select()

        ' operação fiscal
        txtOpFiscal.Text = "001"
        ' Resetting the screen always returns to operation 001 and reruns its lookup. That rerun
        ' reapplies the CFOPs and may fill the default observation.
        Call Procura_OperacaoFiscal()
        btnFindOpF.Enabled = True
        txtOpFiscal.Enabled = True

        LblGravado.Visible = False

        ' transportador
        cCombobox.SetIndex(cboFrete, vgADOComLoc.Config_Get("Transportador.porConta", "", "*"), -1)
        txtTransNome.Text = vgADOComLoc.Config_Get("Transportador.Nome", "", "*")
        txtTransCNPJ.Text = vgADOComLoc.Config_Get("Transportador.CNJ", "", "*")
        txtTransInscEst.Text = vgADOComLoc.Config_Get("Transportador.IE", "", "*")
        txtPlaca.Text = vgADOComLoc.Config_Get("Transportador.Placa", "", "*")

    End Sub
    Private Sub Carrega_cboHora()
        cboHora.Items.Clear()
        cCombobox.AddItem(cboHora, "-", "")
        ' Produces "-" plus 24 × 4 = 96 quarter-hour entries, from 00:00 to 23:45, giving 97 items
        ' in all.
        For i As Integer = 0 To 23
            For ii As Integer = 0 To 45 Step 15
                Dim varHora As String = Format(i, "00") & ":" & Format(ii, "00")
                cCombobox.AddItem(cboHora, varHora, "")
            Next
        Next

    End Sub
    Private Sub Carrega_cboFrete()
        cboFrete.Items.Clear()
        cCombobox.AddItem(cboFrete, "Por conta do emitente", "0")
        cCombobox.AddItem(cboFrete, "Por conta do destinatário/remetente", "1")
        cCombobox.AddItem(cboFrete, "Por conta de terceiros", "2")
        cCombobox.AddItem(cboFrete, "Sem frete", "9")
    End Sub
    Private Sub Carrega_cboTipoPagamento()
        cboTipoPagamento.Items.Clear()
        ' The item at index 0 is "Sem pagamento" (code 9), which Limpa_Tela selects by default.
        cCombobox.AddItem(cboTipoPagamento, "Sem pagamento", "9")
        cCombobox.AddItem(cboTipoPagamento, "a Vista", "0")
        cCombobox.AddItem(cboTipoPagamento, "a Prazo", "1")
    End Sub

    ' --------------------------------------------------------
    ' Operação Fiscal
    ' --------------------------------------------------------
    Private Sub txtOpFiscal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtOpFiscal.TextChangeComplete
        Call Procura_OperacaoFiscal()
    End Sub


    Private Sub PreencheCFOP()
        For i = 0 To grdProdutos.Rows.Count - 1
            ' Fills the CFOP only for rows that have a numeric subtotal and no CFOP yet. Calling
            ' Atualiza_CFOPs without an index would instead overwrite the CFOP on every row.
            If grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue <> "" And IsNumeric(grdProdutos.Rows(i).Cells("colbSubTotal").FormattedValue) Then
                If grdProdutos.Rows(i).Cells("colbCFOP").FormattedValue = "" Then
                    Call Atualiza_CFOPs(i)
                End If
            End If
        Next
    End Sub
    Private Sub Procura_OperacaoFiscal()
        ' The code is normalised before the lookup and before the comparisons with "002", "020"
        ' and "001" further down.
        txtOpFiscal.Text = cFormat.Digito3(txtOpFiscal.Text)
        txtOperacao.Text = ""
        txtOperacao.Enabled = False
        Dim varRow As DataRow
        ' Backslashes and apostrophes are doubled so that the code stays inside the quoted
        ' literal. After the call, vIDNew = False means a row was found.
        varRow = vlADOCom.FindRow("operacoes", "Codigo = '" & Replace(Replace(txtOpFiscal.Text, "\", "\\"), "'", "''") & "'")
        If vlADOCom.vIDNew = False Then
            txtOperacao.Text = varRow("Descricao").ToString
            lblOperacao.Text = txtOperacao.Text
            ' The stock label changes only while the note is not yet saved, that is, while
            ' LblGravado is hidden.
            If LblGravado.Visible = False Then
                If varRow("MovEstoque").ToString = "0" Then lblEstoque.Text = "NÃO" Else lblEstoque.Text = "SIM"
            End If
            lblTipoNF.Text = varRow("TipoNF").ToString
            lblTipoES.Text = varRow("TipoES").ToString
            lblTipoPreco.Text = varRow("TipoPreco").ToString
            If lblTipoES.Text = "E" Then
                lblTipoES.Text = "Entrada"
                lblTipoES.ForeColor = Color.Firebrick
            Else
                lblTipoES.Text = "Saída"
                lblTipoES.ForeColor = Color.Green
            End If

            vcOperacao = New vOperacao
            vcOperacao.Finalidade = varRow("TipoNF").ToString
            vcOperacao.CFOP_TN = varRow("CodigoCFOP").ToString
            vcOperacao.CFOP_ST = varRow("CodigoCFOPST").ToString
            vcOperacao.CFOPI_TN = varRow("CodigoICFOP").ToString
            vcOperacao.CFOPI_ST = varRow("CodigoICFOPST").ToString
            vcOperacao.CFOP_PP_TN = varRow("CodigoCFOPPP").ToString
            vcOperacao.CFOP_PP_ST = varRow("CodigoCFOPSTPP").ToString
            ' Finalidade 4 forces payment to "Sem pagamento" (code 9), locks the payment combo and
            ' shows the referencing panel.
            If vcOperacao.Finalidade = 4 Then
                cCombobox.SetIndex(cboTipoPagamento, "9", -1)
                cboTipoPagamento.Enabled = False
                pnlReferenciamento.Visible = True
            Else
                cboTipoPagamento.Enabled = True
                pnlReferenciamento.Visible = False
            End If
            txtOperacao.Enabled = True
            Call Atualiza_CFOPs()
        End If
        ' The special cases below run even when the operation code was not found.
        cboReferenciamento.Enabled = True
        If txtOpFiscal.Text = "002" Then
            cCombobox.SetIndex(cboReferenciamento, "NFC-e", -1)
            cboReferenciamento.Enabled = False
            pnlReferenciamento.Visible = True
        End If
        If txtOpFiscal.Text = "020" Then
            cCombobox.SetIndex(cboReferenciamento, "Produtor", -1)
            ' If "Produtor" is not in the list, it is added and then selected, so the selection
            ' cannot be left at -1.
            If cboReferenciamento.SelectedIndex = -1 Then cboReferenciamento.Items.Add("Produtor") : cCombobox.SetIndex(cboReferenciamento, "Produtor", -1)
            cboReferenciamento.Enabled = False
            pnlReferenciamento.Visible = True
        End If
        ' The default observation is applied only when the box is empty, so text the user typed is
        ' never replaced.
        If txtOpFiscal.Text = "001" And txtObservacao.Text = "" Then
            txtObservacao.Text = Config_VeltaTia2("Venda.Observacao", "", False, False)
        End If
    End Sub
    ''' <summary>
    ''' An index of -1 means every row; any other value limits the loop to that single row.
    ''' </summary>
    Private Sub Atualiza_CFOPs(Optional varIndex As Integer = -1)
        Dim varDe As Integer = 0
        Dim varAte As Integer = grdProdutos.Rows.Count - 1
        If varIndex = -1 Then
        Else
            varDe = varIndex
            varAte = varIndex
        End If

        For i As Integer = varDe To varAte
            If grdProdutos.Rows(i).Cells("colbDescricao").FormattedValue.ToString = "" Then Continue For
            ' Searching for "C" + CST + "," gives an exact-match test. For example, CST "020"
            ' builds "C020,", which is not in the list even though "C0201," contains "C020".
            Dim varCFOPsT As String = "C010,C060,C0500,C0201,C0202,"
            Dim varUF As String = vgEmpresaDados.UF
            ' The destination state is used only when it has exactly two characters; otherwise the
            ' company's state applies, and the row is treated as a same-state sale.
            If Not IsNothing(varDestinatario) Then If varDestinatario.UF.Length = 2 Then varUF = varDestinatario.UF
            ' Same state uses the internal CFOPs, a different state uses the CFOPI_ codes, and
            ' each side splits by whether the CST is in the list.
            If varUF = vgEmpresaDados.UF Then
                If InStr(varCFOPsT, "C" & grdProdutos.Rows(i).Cells("colbCST").FormattedValue & ",") Then
                    grdProdutos.Rows(i).Cells("colbCFOP").Value = vcOperacao.CFOP_ST
                    ' Item type "04" replaces the CFOP just set with the PP variant.
                    If grdProdutos.Rows(i).Cells("colbTipoItem").FormattedValue = "04" Then grdProdutos.Rows(i).Cells("colbCFOP").Value = vcOperacao.CFOP_PP_ST
                Else
                    grdProdutos.Rows(i).Cells("colbCFOP").Value = vcOperacao.CFOP_TN
                    If grdProdutos.Rows(i).Cells("colbTipoItem").FormattedValue = "04" Then grdProdutos.Rows(i).Cells("colbCFOP").Value = vcOperacao.CFOP_PP_TN
                    ' CST 0101 is changed to 0102 for item type 00, and also for a destinatário
                    ' that is not an ICMS contributor.
                    If grdProdutos.Rows(i).Cells("colbTipoItem").FormattedValue = "00" Then If grdProdutos.Rows(i).Cells("colbCST").FormattedValue = "0101" Then grdProdutos.Rows(i).Cells("colbCST").Value = "0102"
                    If Not IsNothing(varDestinatario) Then
                        If Not varDestinatario.ContribuinteICMS Then If grdProdutos.Rows(i).Cells("colbCST").FormattedValue = "0101" Then grdProdutos.Rows(i).Cells("colbCST").Value = "0102"
                    End If
                End If
            Else
                If InStr(varCFOPsT, "C" & grdProdutos.Rows(i).Cells("colbCST").FormattedValue & ",") Then
                    grdProdutos.Rows(i).Cells("colbCFOP").Value = vcOperacao.CFOPI_ST
                Else
                    grdProdutos.Rows(i).Cells("colbCFOP").Value = vcOperacao.CFOPI_TN
                End If
            End If
            ' For operations 015, 048, 049 and 050 the CST becomes "0900", or "090" when CRT is
            ' "3". This runs after the CFOP is chosen, so the new CST does not affect that row's
            ' CFOP in this pass.
            If txtOpFiscal.Text = "015" Or txtOpFiscal.Text = "048" Or txtOpFiscal.Text = "049" Or txtOpFiscal.Text = "050" Then
                grdProdutos.Rows(i).Cells("colbCST").Value = "0900"
                If vgEmpresaDados.CRT = "3" Then grdProdutos.Rows(i).Cells("colbCST").Value = "090"
            End If
        Next

    End Sub
    Private Sub btnFindOpF_Click(sender As Object, e As EventArgs) Handles btnFindOpF.Click
        ' Sets up the shared search form, shows it modally and then reads the chosen code from its
        ' lblCodigo. pGeral is disposed only after that read.
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Operações"
        pGeral.vTabela = "operacoes"
        pGeral.vCampoLike = "Descricao"
        pGeral.Processa_Pesquisa()
        Call cForms.OpenModal(pGeral)
        txtOpFiscal.Text = pGeral.lblCodigo.Text
        Procura_OperacaoFiscal()
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ' --------------------------------------------------------
    ' Destinatario
    ' --------------------------------------------------------
    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Call Procura_DestinatarioCod()
    End Sub
    Private Sub Procura_DestinatarioCod()
        txtCodigoCliente.Text = cFormat.Digito6(txtCodigoCliente.Text)
        ' The reload is skipped when the formatted code is non-empty and equals TextAnterior.
        If txtCodigoCliente.Text = txtCodigoCliente.TextAnterior And txtCodigoCliente.Text <> "" Then Exit Sub
        txtCPF.Text = ""
        lblCliente.Text = ""
        ' A fresh, empty destinatário is created before the lookup, so an unknown code leaves it
        ' blank. Atualiza_CFOPs then falls back to the company's state.
        varDestinatario = New NFeDestinatario
        Dim varRow As DataRow
        varRow = vlADOCom.FindRow("clientes", "Codigo = '" & Replace(Replace(txtCodigoCliente.Text, "\", "\\"), "'", "''") & "'")
        If vlADOCom.vIDNew = False Then
            txtCPF.Text = varRow("CPF").ToString
            lblCliente.Text = varRow("Nome").ToString
            varDestinatario.CPF = varRow("CPF").ToString
            varDestinatario.Nome = varRow("Nome").ToString
            varDestinatario.Logradouro = varRow("Endereco").ToString
            varDestinatario.LogradouroComplemento = varRow("Complemento").ToString
            varDestinatario.Numero = varRow("Numero").ToString
            varDestinatario.CEP = varRow("CEP").ToString
            varDestinatario.Bairro = varRow("Bairro").ToString
            varDestinatario.CodigoMunicipio = varRow("CodigoMunicipio").ToString
            varDestinatario.Municipio = varRow("Municipio").ToString
            varDestinatario.UF = varRow("UF").ToString
            varDestinatario.ContribuinteICMS = False
            varDestinatario.InscricaoEstadual = varRow("InscricaoEstadual").ToString
            ' A numeric-only inscrição estadual marks the client as a contributor. A non-empty
            ' ContribuinteICMS column, read on the next line, overrides that guess.
            If IsNumeric(cFormat.Somente_Numero(varDestinatario.InscricaoEstadual, "")) Then varDestinatario.ContribuinteICMS = True
            If varRow("ContribuinteICMS").ToString <> "" Then varDestinatario.ContribuinteICMS = CBool(varRow("ContribuinteICMS").ToString)
            varDestinatario.Telefone = varRow("Telefone").ToString
            varDestinatario.E_mail = varRow("E_mail").ToString
        End If
        ' All rows are recomputed because the new destinatário may change the state comparison and
        ' the contributor rule.
        Call Atualiza_CFOPs()
    End Sub
    Private Sub txtCPF_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Call Procura_DestinatarioCPF()
    End Sub


End Class
