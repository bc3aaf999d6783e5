' Lays out and drives a purchase-entry form. On Load it places itself beside the main window and
' picks the web or local connection into vlADOCom, which every query here then uses. Each
' Activated event reopens that connection. Only on the first activation does it run the setup and
' the access check. The side buttons switch tabs and refresh the tax and sale-price grids while
' the entry is still being edited. Choosing an XML file imports it, and a successful save clears
' the screen.
Imports SolviVo.mForms
Partial Public Class fComprasAdd
    Inherits System.Windows.Forms.Form

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        ' Static values survive between events. With no button held, they record where the cursor
        ' sits on the label. While dragging, the form moves by the change: pressed at X=40 and
        ' moved to X=55, Left grows by 15. The label then moves with the form, so e.X falls back
        ' near 40 and the offsets do not add up.
        Static vI As Integer, vY As Integer
        If e.Button = Windows.Forms.MouseButtons.None Then
            vI = e.X
            vY = e.Y
        Else
            Me.Left = Me.Left + (e.X - vI)
            Me.Top = Me.Top + (e.Y - vY)
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic as the title label. It has its own Static pair, so a drag started on the
    ''' label does not share offsets with the panel.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static vI As Integer, vY As Integer
        If e.Button = Windows.Forms.MouseButtons.None Then
            vI = e.X
            vY = e.Y
        Else
            Me.Left = Me.Left + (e.X - vI)
            Me.Top = Me.Top + (e.Y - vY)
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
        ' Puts the form a third of the way down the free body height. Example: parent Top 100,
        ' title 40, body 600, form 300 gives 100+40+(300/3)=240.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        ' The connection is chosen once here. Later calls such as OpenBD and FillTable all go
        ' through vlADOCom.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires every time the form regains focus, so the connection is checked on each
        ' return. If it fails, the form closes before any setup.
        If vlADOCom.OpenBD() = False Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If


        ' vLoad is only set True at the end of Active_Load, so setup and the permission check run
        ' on the first activation alone.
        If vLoad = False Then
            Active_Load()
            'permissões
            If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Compras.Fornec.Incluir", MUsuarios.vgUsuario, vlADOCom) Then
                mPNAlert.ShowAlert("Usuário sem acesso.", PNAlertType.Warning)
                Me.Close()
            End If
        End If

    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        ' Enter acts like Tab. It is left to the control in these three fields, where Enter keeps
        ' its own use.
        If e.KeyChar = Chr(13) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            Dim vContainerControl As Control = sender
            vContainerControl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        If e.KeyChar = Chr(27) Then
        End If
    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow moves focus backwards with Shift+Tab, except in the observation field and the
        ' contacts grid, where Up keeps its normal behaviour.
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

        ' Checks the Início button to match the first tab, which is shown on opening.
        btnAInicio.PN_Checked = True

        'carrega cbo's
        CarregaCboTipoEntr()
        ' The combos are filled before Limpa_Tela, which then resets the entry combo's selection.
        Carrega_cboFormaPgto()

        cBDEstoque.Calcula_EstoqueTotal(vlADOCom)

        Limpa_Tela()
        lblLoja.Text = "Loja - " & vLoja


        ' With group margins on, the per-item margin option is unchecked and locked, and the grid
        ' column is relabelled to show the group margin.
        If varMargemGrupo = True Then
            chkMargem.Checked = False
            chkMargem.Enabled = False
            grdPrecoVenda.Columns.Item("colfMargem").HeaderText = "Margem Gp"
        End If

        vLoad = True
    End Sub

    Public Sub Carrega_cboFormaPgto()
        ' Lists only active collection types whose tipoRP contains P.
        Dim vSQL As String = "Select * from TipoCobranca where ativo = '1' and tipoRP like '%P%' Order by Descricao"
        Dim vdtTabela As DataTable = vlADOCom.FillTable(vSQL)
        ' The placeholder goes in first, with value "-", so it heads the list ahead of the
        ' database rows.
        cCombobox.AddItem(Me.cboFormaPgto, "(Indefinida)", "-")
        cCombobox.Fill(Me.cboFormaPgto, vdtTabela, "Codigo", "Descricao")
    End Sub

    Private Sub Limpa_Tela()
        ' Used both on first load and after a successful save, so it must leave the form ready for
        ' a new entry.
        cForms.Clear(Me)
        LblNovo.Text = ""
        pnlST.Visible = False

        lblXml.Text = "Selecione o arquivo .XML ->"
        btnProximoInicio.Enabled = True

        btnDesfazer.Enabled = False
        btnProdutoAdd.Enabled = False

        cboEntrada.SelectedIndex = -1
        dtpEmissao.Value = Date.Now
        dtpRecebimento.Value = Date.Now

        LblConcluidoB.Text = "Editando"
        LblConcluidoT.Text = "Editando"

        btnGravar.Enabled = False

        'custo
        cboCusto.SelectedIndex = 1
    End Sub


    Private Sub CarregaCboTipoEntr()
        cboEntrada.Items.Clear()

        cCombobox.AddItem(Me.cboEntrada, "Compra para revenda", "Compra")
        cCombobox.AddItem(Me.cboEntrada, "Brinde / bonificação", "Brinde")
        cCombobox.AddItem(Me.cboEntrada, "Despesa", "Despesa")
        cCombobox.AddItem(Me.cboEntrada, "Devolução", "Devolucao")
        cCombobox.AddItem(Me.cboEntrada, "Produção própria", "Producao")
    End Sub

    Private Sub Permissoes_Get()
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "ComprasAdd.Incluir", MUsuarios.vgUsuario, vlADOCom)
    End Sub

    Private Sub Permissoes_Acesso(varSet As Boolean)
        If varSet = False Then Exit Sub

    End Sub

    Private Sub btnAInicio_Click(sender As Object, e As EventArgs) Handles btnAInicio.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnAProdutos_Click(sender As Object, e As EventArgs) Handles btnAProdutos.Click
        tabAbas.SelectedTab = TabPage2
    End Sub

    Private Sub btnAPrecoVenda_Click(sender As Object, e As EventArgs) Handles btnAPrecoVenda.Click
        tabAbas.SelectedTab = TabPage3

        ' While still editing, the price grid is rebuilt. If that throws, the tax grid is rebuilt
        ' and the price grid is tried once more, outside any handler.
        If LblConcluidoT.Text = "Editando" Then
            Try
                Call Atualiza_GrdPrecoVenda()
            Catch ex As Exception
                Call Atualiza_GrdTributacao()
                Call Atualiza_GrdPrecoVenda()
            End Try

            pnlConcluidoF.Visible = False
        Else
            pnlConcluidoF.Visible = True
        End If
    End Sub

    Private Sub btnAResumo_Click(sender As Object, e As EventArgs) Handles btnAResumo.Click
        tabAbas.SelectedTab = TabPage4
    End Sub

    Private Sub btnPBasico_Click(sender As Object, e As EventArgs) Handles btnPBasico.Click
        tabProd.SelectedTab = TabPage5
    End Sub

    Private Sub btnPTributo_Click(sender As Object, e As EventArgs) Handles btnPTributo.Click
        tabProd.SelectedTab = TabPage6
        ' The tax grid is only recomputed while the entry is still being edited. Otherwise the
        ' completed panel covers it.
        If LblConcluidoB.Text = "Editando" Then
            Call Atualiza_GrdTributacao()
            pnlConcluidoT.Visible = False
        Else
            pnlConcluidoT.Visible = True
        End If
    End Sub

    Private Sub btnProdutos_Click(sender As Object, e As EventArgs) Handles btnProdutos.Click
        cForms.openChildForm(fProdutosCad)
    End Sub

    Private Sub btnFindXml_Click(sender As Object, e As EventArgs) Handles btnFindXml.Click

        Dim vOpenF As OpenFileDialog = New OpenFileDialog
        vOpenF.Title = "Selecione o xml da nota."
        vOpenF.Filter = "Arquivos suportados|*.xml"
        If vOpenF.ShowDialog = Windows.Forms.DialogResult.OK Then


            ' Next is disabled while the file is imported and checked against notes already
            ' recorded.
            btnProximoInicio.Enabled = False
            Call Processa_Xml(vOpenF.FileName)
            Call Procura_NF_Ja_Gravada() 'procura nf já gravada
            btnProximoInicio.Enabled = True
        End If
    End Sub
    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        ' The screen is cleared and sent back to the first tab only when Grava_Registro returns
        ' True. Otherwise the entered data stays for correction.
        If Grava_Registro() Then
            Limpa_Tela()
            mPNAlert.ShowAlert("Gravado com Sucesso!", PNAlertType.Success)
            tabAbas.SelectedTab = TabPage1
        End If
    End Sub

End Class
