' Drives the settings window: title-area drag moves the form, the side menu toggles, and the form
' is placed relative to the main form. Load picks the web or local connection into vlADOCom before
' Activated opens it. The first successful activation runs Active_Load, and the vLoad flag keeps
' it from running again. Clicking the sales tab re-reads stored settings into the tab's checkboxes
' and combos, and the cash-register list is queried from the caixas table.
Partial Public Class fConfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' xa and ya are Static, so they persist between MouseMove calls. While no button is held they
    ''' record the cursor position inside the label. While dragging, the form moves by the
    ''' difference. Example: grabbed at X=40, cursor now at X=45, so Left grows by 5. The form
    ''' follows the cursor, so the offset stays near the grab point.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static xa As Single
        Static ya As Single
        If e.Button = System.Windows.Forms.MouseButtons.None Then
            xa = e.X
            ya = e.Y
        Else
            Me.Left += e.X - xa
            Me.Top += e.Y - ya
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic as the title label, with its own Static pair, so a grab on the panel never
    ''' uses an offset recorded over the label.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static xa As Single
        Static ya As Single
        If e.Button = System.Windows.Forms.MouseButtons.None Then
            xa = e.X
            ya = e.Y
        Else
            Me.Left += e.X - xa
            Me.Top += e.Y - ya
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
        ' Vertical placement is the main form's Top plus its title height plus a third of the
        ' spare body height. Example: Top 100, title 40, body 600, this form 300 gives 100 + 40 +
        ' 100 = 240.
        Me.Top = My.Forms.fPrincipal.Top + My.Forms.fPrincipal.pnlTitulo.Height + ((My.Forms.fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = My.Forms.fPrincipal.Left + My.Forms.fPrincipal.pnlMenuLFixo.Width + 20
        ' vlADOCom must be chosen here, because the Activated handler and every reader below use
        ' it.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, so OpenBD is called on every
        ' activation. If it fails, the form closes before any loading.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Close()
            Exit Sub
        End If

        ' vLoad becomes True only at the end of Active_Load, so the load runs once per form
        ' instance.
        If Not vLoad Then Active_Load()

    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter acts like Tab except in the three named fields, which keep Enter for their own
        ' input. Setting e.Handled stops the key from reaching the control as well.
        If e.KeyChar = Chr(13) Then
            If Me.ActiveControl.Name = "txtCPF" Then Return
            If Me.ActiveControl.Name = "txtObservacao" Then Return
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Return
            Dim c As Control
            c = CType(sender, Control)
            c.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then
        End If

    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow sends Shift+Tab to step backwards. The observation box and the contacts grid
        ' are excluded because Up moves within them.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Return
            If Me.ActiveControl.Name = "grdContatos" Then Return
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

    Private Sub Active_Load()
        ' Access is checked with the company CNPJ, the window title and the "Config.Acessar" key.
        ' On refusal the form closes, and vLoad stays False.
        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Config.Acessar", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
            Exit Sub
        End If
        btnACadastro.PN_Checked = True

        Call Limpa_Tela()

        Call Carrega_CboImpressoras()

        Call Carrega_cboTelaProd()

        ' The stored "Pagamentos.TEF" value, defaulting to "0", becomes the button's enabled
        ' state.
        btnTEF.Enabled = Config_VeltaTia2("Pagamentos.TEF", "0", False, False)

        vLoad = True
    End Sub

    Private Sub Limpa_Tela()
        ' Fields are cleared only before the first load, so later calls keep what was entered.
        If Not vLoad Then cForms.Clear(Me)
    End Sub

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnLAVendas_Click(sender As Object, e As EventArgs) Handles btnLAVendas.Click
        ' Each click re-reads every setting on this tab, replacing any unsaved edits with the
        ' stored values.
        tabAbas.SelectedTab = TabPage5

        ' Values come from two readers: Config_VeltaTia2, given a key, a default and two flags,
        ' and vlADOCom.Config_Get, given a key, a default and "*". String results such as "0" and
        ' "1" are converted into Checked.
        txtDesconto.Text = Config_VeltaTia2("DescontoMaximo", "10", False, False)
        txtObservacaoOrc.Text = Config_VeltaTia2("Orcamento.Observacao", "Validade: 15 dias", False, False)
        txtObservacaoVnd.Text = Config_VeltaTia2("Venda.Observacao", "", False, False)

        ' DoEvents lets the window repaint between batches of reads.
        Application.DoEvents()

        chkVendedorObrigatorio.Checked = vlADOCom.Config_Get("Venda.ExigeVendedor", "0", "*")
        chkConsultaColunaID.Checked = vlADOCom.Config_Get("Operacao.ConsultaColunaID", "0", "*")

        txtNFe.Text = Config_VeltaTia2("NFe.Serie", "001", False, False)

        txtNFCe.Text = Config_VeltaTia2("NFCe.Serie", "001", True, False)
        chkOpOrcamento.Checked = Config_VeltaTia2("Operacao.Orcamento", "0", True, False)
        chkOrcBtnSalvar.Checked = vlADOCom.Config_Get("Orcamento.BotaoGravar", "0", "*")
        chkOrcamentoPgto.Checked = Config_VeltaTia2("Operacao.OrcamentoPgto", "1", False, False)
        chkOpPreVenda.Checked = Config_VeltaTia2("Operacao.PreVenda", "0", True, False)
        chkOpPedido.Checked = Config_VeltaTia2("Operacao.Pedido", "0", True, False)
        chkImpPreVenda.Checked = Config_VeltaTia2("PreVenda.Impressao", CStr(False), False, False)
        chkOpCondicional.Checked = Config_VeltaTia2("Operacao.Condicional", "0", True, False)
        chkOpVenda.Checked = Config_VeltaTia2("Operacao.Venda", "1", True, False)
        chkRetirada.Checked = Config_VeltaTia2("Venda-ComprovanteRetirada", "0", True, False)
        chkNFCeNPresencial.Checked = vlADOCom.Config_Get("Venda-NFCe-NaoPresencial", "0", "*")
        chkAtacado.Checked = Config_VeltaTia2("Venda-PrecoAtacado", "0", False, False)
        Application.DoEvents()

        chkPgtoCartao.Checked = Config_VeltaTia2("Pagamentos.Cartao", "1", False, False)
        chkPgtoPrazo.Checked = Config_VeltaTia2("Pagamentos.Prazo", "0", False, False)
        chkPgtoPIX.Checked = Config_VeltaTia2("Pagamentos.PIX", "0", False, False)
        chkDepBco.Checked = Config_VeltaTia2("Pagamentos.Dep.Bco", "0", False, False)
        chkVale.Checked = Config_VeltaTia2("Pagamentos.Vale", "0", False, False)
        chkTEF.Checked = Config_VeltaTia2("Pagamentos.TEF", "0", False, False)

        chkMultiTela.Checked = Config_VeltaTia2("Operacao.Multitela", "0", False, False)
        chkMostraEstoque.Checked = Config_VeltaTia2("Operacao.MostraEstoque", "0", False, False)
        chkEditarDescricao.Checked = Config_VeltaTia2("Operacao.EditaDescricao", "0", False, False)
        chkCaixaDiario.Checked = Config_VeltaTia2("Caixa.AberturaDiaria", "0", False, False)

        Application.DoEvents()

        ' Items are added as display text plus a code, and SetIndex selects by the stored code.
        ' The -1 is passed when selecting.
        cboTela.Items.Clear()
        cCombobox.AddItem(cboTela, "Operação Interna", "OI")
        cCombobox.AddItem(cboTela, "Emissão NF-e", "NFe")
        cCombobox.AddItem(cboTela, "Check-Out", "C-Out")
        cCombobox.SetIndex(cboTela, Config_VeltaTia2("TelaVendas-Padrao", "OI", True, False), -1)
        ' When "Venda-CheckOut" is "1", it overrides the stored default screen and selects
        ' "C-Out".
        If Config_VeltaTia2("Venda-CheckOut", "0", True, False) = "1" Then cCombobox.SetIndex(cboTela, "C-Out", -1)

        cboNFCePrint.Items.Clear()
        cCombobox.AddItem(Me.cboNFCePrint, "Impressão direta", "ID")
        cCombobox.AddItem(Me.cboNFCePrint, "Perguntar impressão", "PI")
        cCombobox.AddItem(Me.cboNFCePrint, "Não imprimir", "NI")
        cCombobox.SetIndex(cboNFCePrint, Config_VeltaTia2("NFCe-Print", "ID", False, False), -1)

        cboNFCePDF.Items.Clear()
        cCombobox.AddItem(Me.cboNFCePDF, "Não visualizar", "NV")
        cCombobox.AddItem(Me.cboNFCePDF, "Visualizar", "VP")
        cCombobox.SetIndex(cboNFCePDF, Config_VeltaTia2("NFCe-PDF", "NV", False, False), -1)

        chkVendaBtnSalvar.Checked = vlADOCom.Config_Get("Operacao.BotaoSalvar", "1", "*")
        chkNFCe.Checked = Config_VeltaTia2("Operacao.NFCe", "1", False, False)

        cCombobox.SetIndex(cboImpFormOrcamento, Config_VeltaTia2("ImpressaoFormato.Orcamento", "A4", True, False), -1)

        lblWS.Text = Config_VeltaTia2("ConectorWS", "ACBr2", False, False)

        Call Carrega_cboCaixas()

    End Sub

    Sub Carrega_cboCaixas()
        ' Selects registers shared by all stores (CodigoLoja '*') plus those of the current store.
        ' The store code has backslashes doubled and quotes doubled before being placed in the SQL
        ' text.
        Dim aSQL As String = "Select * from caixas Where CodigoLoja = '*' or CodigoLoja = '" & Replace(Replace(vgEmpresaCodigo, "\", "\\"), "'", "''") & "'"
        Dim dt As DataTable = vlADOCom.FillTable(aSQL)
        cboCaixa.Items.Clear()
        ' An empty result leaves the combo with no items, and the SetIndex call then runs on an
        ' empty list.
        For i = 0 To dt.Rows.Count - 1
            cboCaixa.Items.Add(dt.Rows(i).Item("CodigoCaixa"))
        Next i
        ' The default register comes from "CaixaPDV.CxPadrao", falling back to "001".
        cCombobox.SetIndex(cboCaixa, Config_VeltaTia2("CaixaPDV.CxPadrao", "001", True, False), -1)
    End Sub

    Sub Carrega_cboTelaProd()
        cboTelaProd.Items.Clear()
        cCombobox.AddItem(cboTelaProd, "Padrão", "0")
        cCombobox.AddItem(cboTelaProd, "Confecção", "1")
        ' Any error from setting the index is swallowed, leaving whatever selection the combo had.
        Try
            cboTelaProd.SelectedIndex = 0
        Catch ex As Exception
        End Try

        cboMargem.Items.Clear()
        cCombobox.AddItem(cboMargem, "por Produto", "0")
        cCombobox.AddItem(cboMargem, "por Grupo", "1")
        Try
            cboMargem.SelectedIndex = 0
        Catch ex As Exception
        End Try

        cboEstoqueCons.Items.Clear()
        cCombobox.AddItem(cboEstoqueCons, "Local", "L")
        cCombobox.AddItem(cboEstoqueCons, "Total", "T")
        cCombobox.AddItem(cboEstoqueCons, "Ambos", "A")
        Try
            ' The stock view defaults to index 1, which is the "Total" entry added above.
            cboEstoqueCons.SelectedIndex = 1
        Catch ex As Exception
        End Try

    End Sub


End Class
