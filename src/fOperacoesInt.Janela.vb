' A child window over fPrincipal that edits internal sales operations in two modes, "Pedido" and
' "Venda Reserva", and looks up sellers and customers in the database. Load places the form and
' picks the web or local connection into vlADOCom. Each Activated then opens that connection, and
' the first activation runs Active_Load once, guarded by vLoad. Active_Load caches permissions
' into cPermissoes, which the mode buttons read later. The customer lookup fills the shared
' varDestinatario and recalculates totals.
Partial Public Class fOperacoesInt
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' fl/fm hold the pointer position over lblTitulo and fn/fo the position over pnlTitulo, kept
    ''' apart because each control reports coordinates relative to itself.
    ''' </summary>
    Private fl, fm, fn, fo As Integer

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button pressed the grab point is recorded; while dragging the form shifts by the
        ' distance from it. Example: grabbed at X=50, event at X=58 gives Left += 8, after which
        ' the label has moved with the form and X reads about 50 again.
        If e.Button = MouseButtons.None Then
            fl = e.X : fm = e.Y
        Else
            Me.Left += e.X - fl : Me.Top += e.Y - fm
        End If
    End Sub

    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            fn = e.X : fo = e.Y
        Else
            Me.Left += e.X - fn : Me.Top += e.Y - fo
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
        ' Vertically the form sits below the main title bar, one third into the free body space:
        ' body 600 and form 300 gives (600-300)/3 = 100 below the title.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' If the right edge would pass the main form's right edge, the form is pulled back to end
        ' 4 pixels inside it.
        If Me.Left + Me.Width > fPrincipal.Left + fPrincipal.Width Then Me.Left = fPrincipal.Left + fPrincipal.Width - Me.Width - 4

        ' The connection is chosen once here; every later query in the form goes through vlADOCom.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' This runs on every activation, not only the first; if the connection fails the form
        ' closes before any initialization.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If Not vLoad Then
            Active_Load()
        End If
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter acts like Tab, moving focus forward through the form, except in three fields where
        ' Enter is left to the control.
        If e.KeyChar = Chr(13) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            Dim ctl As Control = CType(sender, Control)
            ctl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        ' Typing a period character calls the item removal whatever control has focus.
        If e.KeyChar = Chr(46) Then
            Excluir_ItemGrdProdutos()
        End If
    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow moves focus backwards by sending Shift+Tab, except in the observation box and
        ' grdContatos, which keep their own arrow handling.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            End If
            If Me.ActiveControl.Name = "grdContatos" Then
                Exit Sub
            End If
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.Delete Then
            If Me.ActiveControl.Name = "grdContatos" Then
                Excluir_ItemGrdProdutos()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs once per form instance: permissions, column snapshot, screen reset, then the access
    ''' check for "OpInternas.Incluir".
    ''' </summary>
    Private Sub Active_Load()
        btnACadastro.PN_Checked = True

        Permissoes_Get()

        'Guarda configuração de visualização
        Dim varContColuna As Integer
        ' Stores each column's ReadOnly flag at the same index, so varColunasRead must have at
        ' least Columns.Count slots.
        For varContColuna = 0 To (grdProdutos.Columns.Count - 1)
            varColunasRead(varContColuna) = grdProdutos.Columns(varContColuna).ReadOnly
        Next

        btnImprimir.Enabled = False
        Limpa_Tela()

        ' Set before the access check, so a denied user's form closes without this setup running
        ' again.
        vLoad = True

        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "OpInternas.Incluir", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
        End If
    End Sub

    Private Sub Limpa_Tela()
        mForms.cForms.Clear(Me)

        cboTele.SelectedIndex = -1
        LblGravado.Visible = False
        LblCreditoSuspenso.Visible = False
        LblSubstituto.Visible = False
        chkDesconto.Visible = False
        chkDesconto.ForeColor = Color.Firebrick
        chkDesconto.Text = "Liberar desconto"
        varImprimindoNFCe = False
        pnlMenuL.Enabled = True

        ' Habilita_Controles runs before the Gravar rule below, so that rule decides the button's
        ' final state.
        Habilita_Controles()

        ' btnGravar is re-enabled for every operation label except "Vender".
        If LblOperacao.Text <> "Vender" Then btnGravar.Enabled = True

        grdProdutos.Select()
        pnlPagamento.Visible = False
    End Sub

    Private Sub Permissoes_Get()
        ' Both flags are cached once per form; ImpressaoNFCe later decides how Vender_Click labels
        ' the print button.
        cPermissoes.DescontoSuperior = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "DescontoSuperior", vgUsuario, vlADOCom)
        cPermissoes.ImpressaoNFCe = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "NFCe-Impressao", vgUsuario, vlADOCom)
    End Sub

    Private Sub btnAReserva_Click(sender As Object, e As EventArgs) Handles btnAReserva.Click
        ' Switching into reservation mode after a saved operation clears the screen; clicking the
        ' same mode again keeps the current data.
        If LblGravado.Visible And LblOperacao.Text <> "Venda Reserva" Then Limpa_Tela()
        LblOperacao.Text = "Venda Reserva"
        LblOperacao.ForeColor = Color.DarkGoldenrod
        btnGravar.Text = "Reserva"
        btnImprimir.Enabled = True
        btnImprimir.Text = "Imprimir"
        txtObservacao.Text = ""
    End Sub

    Private Sub btnAVender_Click(sender As Object, e As EventArgs) Handles btnAVender.Click
        Vender_Click(Nothing)
    End Sub
    ''' <summary>
    ''' Public so other code can switch this form into "Pedido" mode; the sender argument is not
    ''' used.
    ''' </summary>
    Public Sub Vender_Click(Optional sender As Object = Nothing)
        If LblGravado.Visible And LblOperacao.Text <> "Pedido" Then Limpa_Tela()
        LblOperacao.Text = "Pedido"
        LblOperacao.ForeColor = Color.IndianRed
        btnGravar.Text = "Pedido"
        ' A saved operation (LblGravado visible) cannot be saved again from this mode.
        btnGravar.Enabled = Not LblGravado.Visible
        btnImprimir.Enabled = True
        ' With NFC-e permission the print button becomes "NFC-e" with an F6 tooltip; otherwise
        ' plain printing with no tooltip.
        If cPermissoes.ImpressaoNFCe Then
            btnImprimir.Text = "NFC-e"
            tTip.SetToolTip(btnImprimir, "{F6}")
        Else
            btnImprimir.Text = "Imprimir"
            tTip.SetToolTip(btnImprimir, "")
        End If
        txtObservacao.Text = CStr(Config_VeltaTia2("Venda.Observacao", "", False, False))
    End Sub

    Private Sub btnFindVd_Click(sender As Object, e As EventArgs) Handles btnFindVd.Click
        ' Sets up the shared search form to list only active sellers, shows it modally, then reads
        ' the chosen code and disposes it.
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Vendedores"

        pGeral.vTabela = "usuarios"
        pGeral.vCampoLike = "Nome"
        pGeral.vWhere = "and Ativo = '1' and Vendedor = '1' "
        pGeral.Processa_Pesquisa()

        cForms.OpenModal(pGeral)

        txtVendedor.Text = pGeral.lblCodigo.Text
        Procura_Vendedor()

        pGeral.Dispose()

        ' Selecting the main form and then this one gives focus back to this window after the
        ' modal search.
        fPrincipal.Select()
        Me.Select()
    End Sub
    Private Sub Procura_Vendedor()
        txtVendedor.Text = cFormat.Digito3(txtVendedor.Text)
        ' Skips the query when the normalized code equals the previous value and is not empty.
        If txtVendedor.Text = txtVendedor.TextAnterior And txtVendedor.Text <> "" Then Exit Sub

        lblVendedor.Text = ""
        ' Single quotes in the code are doubled before being put into the SQL text.
        Dim varWhere = "Where Codigo = '" & txtVendedor.Text.Replace("'", "''") & "' and Ativo = '1' and Vendedor = '1' "
        Dim varJoin = ""
        Dim varSQLTxt = "Select * from usuarios "
        varSQLTxt += varJoin + varWhere

        Dim vRow = vlADOCom.FindRow(varSQLTxt)
        ' vIDNew false means a row was found; otherwise the seller name stays blank.
        If (Not vlADOCom.vIDNew) Then
            txtVendedor.Text = vRow("Codigo").ToString
            lblVendedor.Text = vRow("Nome").ToString
        End If
        ' The grid is refreshed with the seller whether or not the lookup found one.
        PreencheVendedor_grdProdutos()
    End Sub

    Private Sub txtVendedor_TextChangeComplete(sender As Object, e As EventArgs) Handles txtVendedor.TextChangeComplete
        Procura_Vendedor()
    End Sub


    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        cForms.OpenModal(fConsultaClientes)
        txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        Procura_Cliente(txtCodigoCliente.Text, False)

        fPrincipal.Select()
        Me.Select()
    End Sub
    Private Sub Procura_Cliente(varCodigo As String, varIsCPF As Boolean)
        Dim varWhere = "", varJoin As String = ""

        ' A CPF search formats and matches the CPF column; otherwise the code is normalized by
        ' Digito6 and matched against Codigo.
        If varIsCPF Then
            varCodigo = cFormat.Format_CPFCNPJ(varCodigo, False)
            varWhere = "Where CPF = '" & varCodigo.Replace("'", "''") & "' "
            txtCPF.Text = varCodigo
        Else
            varCodigo = cFormat.Digito6(varCodigo)
            varWhere = "Where Codigo = '" & varCodigo.Replace("'", "''") & "' "
            txtCodigoCliente.Text = varCodigo
        End If
        ' Customer fields and varDestinatario are reset and totals recalculated first, so a
        ' missing or inactive customer leaves no data from the previous one.
        varDestinatario = New NFeDestinatario
        lblCliente.Text = ""
        txtCodigoCliente.Text = ""
        txtCPF.Text = ""
        LblSubstituto.Visible = False
        Calcula_TotalRet()

        Dim varSQLTxt = "Select * from clientes "
        varSQLTxt += varJoin + varWhere
        Dim varRow = vlADOCom.FindRow(varSQLTxt)

        ' No row returned: the screen stays with the cleared customer.
        If IsNothing(varRow) Then Exit Sub

        If Not vlADOCom.vIDNew Then
            ' Inactive customers ("0") only raise a warning and are not loaded.
            If varRow("Ativo").ToString = "0" Then
                mPNAlert.ShowAlert("Cliente inativo.", mPNAlert.PNAlertType.Warning, "")
            Else
                LblCreditoSuspenso.Visible = False
                LblSubstituto.Visible = False
                txtCodigoCliente.Text = varRow("Codigo").ToString
                txtCPF.Text = varRow("CPF").ToString
                lblCliente.Text = varRow("Nome").ToString
                If varRow("BloquearCredito").ToString = "1" Then LblCreditoSuspenso.Visible = True
                ' DBNull is checked first because CBool cannot convert it; a present value such as
                ' "True" or "1" sets the substitute label.
                If Not IsDBNull(varRow("SubstitutoTributario")) Then LblSubstituto.Visible = CBool(varRow("SubstitutoTributario").ToString)
                varDestinatario._Codigo = txtCodigoCliente.Text
                varDestinatario.CPF = varRow("CPF").ToString
                varDestinatario.Nome = varRow("Nome").ToString
                varDestinatario.Logradouro = varRow("Endereco").ToString
                varDestinatario.Numero = varRow("Numero").ToString
                varDestinatario.CEP = varRow("CEP").ToString
                varDestinatario.Bairro = varRow("Bairro").ToString
                varDestinatario.CodigoMunicipio = varRow("CodigoMunicipio").ToString
                varDestinatario.Municipio = varRow("Municipio").ToString
                varDestinatario.UF = varRow("UF").ToString
                varDestinatario.ContribuinteICMS = False
                ' An empty ContribuinteICMS leaves the default False set just above.
                If varRow("ContribuinteICMS").ToString <> "" Then varDestinatario.ContribuinteICMS = CBool(varRow("ContribuinteICMS").ToString)
                varDestinatario.InscricaoEstadual = varRow("InscricaoEstadual").ToString
                ' Totals are recalculated a second time now that the destination data is loaded.
                Calcula_TotalRet()
            End If
        End If
    End Sub
    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Procura_Cliente(txtCodigoCliente.Text, False)
    End Sub

    ''' <summary>
    ''' Both the code and CPF boxes lead to the same lookup; the flag picks which column is
    ''' searched.
    ''' </summary>
    Private Sub txtCPF_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPF.TextChangeComplete
        Procura_Cliente(txtCPF.Text, True)
    End Sub

End Class
