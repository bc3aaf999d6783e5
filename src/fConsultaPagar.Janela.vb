' Handles the window behaviour of an accounts-payable query form: dragging it by its title label
' or panel, toggling the side menu, keyboard navigation and one-time setup. Load places the form
' relative to fPrincipal and puts either the web or the local connection into vlADOCom. Activated
' reopens that connection on every activation, and runs Active_Load only while vLoad is still
' false. Active_Load checks permissions, sets default filters, fills the card and billing-method
' combos and finally sets vLoad. The client search button shows the shared pGeral lookup modally,
' copies the chosen code back and calls Procura_ClienteId.
Partial Public Class fConsultaPagar
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Pointer offsets captured while no button is down, one pair per drag surface; e.X is relative
    ''' to the control, which moves with the form, so grabbing at X=10 and dragging to X=15 shifts
    ''' Left by 5.
    ''' </summary>
    Private dg, dh, di, dj As Integer

    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            dg = e.X
            dh = e.Y
        Else
            Me.Left = Me.Left + (e.X - dg)
            Me.Top = Me.Top + (e.Y - dh)
        End If
    End Sub
    ''' <summary>
    ''' Uses its own pair (di, dj) because the panel's coordinates differ from the label's.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            di = e.X
            dj = e.Y
        Else
            Me.Left = Me.Left + (e.X - di)
            Me.Top = Me.Top + (e.Y - dj)
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
        ' The print button is shown only while the side menu is hidden.
        btnImprimir.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Puts the form below the main title bar plus a third of the spare body height, e.g. a
        ' 600-high body and a 300-high form give an offset of 100.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The connection is opened on every activation, and a failure closes the form before any
        ' setup runs.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If Not vLoad Then
            Active_Load()
        End If
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(13) Then
            Dim ctrl As Control = CType(sender, Control)
            ' Enter moves focus to the next tab stop, wrapping around and including nested
            ' controls.
            ctrl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If

        If e.KeyChar = Chr(Keys.Escape) Then
        End If
    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
            ' Up arrow behaves like Shift+Tab and moves focus to the previous control.
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

    Private Sub Active_Load()
        ' Access is checked against the company CNPJ, the window title and the permission key, and
        ' a denial closes the form with vLoad still false.
        If Not Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Acessar", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
            Exit Sub
        End If

        chkCAbertas.Checked = True
        chkCPagas.Checked = False

        dtVDataInicio.Checked = True
        dtVDataFinal.Checked = True

        ' The default due range runs from six months before now to one month after.
        dtVDataInicio.Value = Date.Now.AddMonths(-6)
        dtVDataFinal.Value = Date.Now.AddMonths(+1)

        Carrega_CboCartoes()

        Carrega_cboFormaCobranca()

        ' Settling entries needs a separate permission, so that button follows its own check.
        btnALiquidar.Enabled = Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "CtasPag.Liquidar", vgUsuario, vlADOCom)

        Call Limpa_Tela()

        vLoad = True
    End Sub

    Private Sub Limpa_Tela()
        ' The general clear runs only while vLoad is false, that is, during the first setup.
        If Not vLoad Then cForms.Clear(Me)

        cCombobox.SetIndex(cboCartoes, "(Todos)", -1)
        cCombobox.SetIndex(cboFormato, "Geral - Simplificada", -1)
        cCombobox.SetIndex(cboFormaCobranca, "(Todas)", -1)

    End Sub

    Private Sub Carrega_CboCartoes()
        Dim vFiltro As String = "Where Descricao <> '' "
        vFiltro &= "Order by CodigoBandeira ASC "

        Dim vSQL As String = "Select CodigoBandeira, Descricao "
        vSQL &= "From cartoes "
        vSQL &= vFiltro

        Dim vTable As DataTable = vlADOCom.FillTable(vSQL)

        cboCartoes.Items.Clear()
        cboCartoes.Items.Add("(Todos)")
        For i = 0 To vTable.Rows.Count - 1
            Dim vDescricao As String = vTable.Rows(i).Item("Descricao").ToString
            Dim vValor As String = vTable.Rows(i).Item("CodigoBandeira").ToString

            cCombobox.AddItem(cboCartoes, vDescricao, vValor)
        Next
    End Sub

    Public Sub Carrega_cboFormaCobranca()
        ' Only active billing types with P in tipoRP and C in TipoCP are loaded.
        Dim vSQL As String = "Select * from TipoCobranca where ativo = '1' and tipoRP like '%P%' and TipoCP like '%C%' Order by Descricao"
        Dim vDt As DataTable = vlADOCom.FillTable(vSQL)

        ' The sentinel values "*" and "-" are added ahead of the table rows, and the combo is not
        ' cleared first.
        cCombobox.AddItem(cboFormaCobranca, "(Todas)", "*")
        cCombobox.AddItem(cboFormaCobranca, "(Indefinida)", "-")
        cCombobox.Fill(cboFormaCobranca, vDt, "Codigo", "Descricao")
    End Sub


    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome / Razão Social", 400, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("NomeFantasia", "Nome Fantasia", 150, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("CPF", "CPF/CNPJ", 150, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Telefone", "Telefone", 120, HorizontalAlignment.Left, "", True)
        pGeral.grdAddColumn("Endereco", "Endereço", 150, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Clientes"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"

        ' OpenModal returns only after the lookup closes, so lblCodigo already holds the chosen
        ' code when it is read.
        cForms.OpenModal(pGeral)

        txtCodigoCliente.Text = pGeral.lblCodigo.Text
        pGeral.Dispose()
        ' Selecting the main form and then this one brings focus back here after the modal lookup.
        fPrincipal.Select()
        Me.Select()

        Call Procura_ClienteId()
    End Sub
End Class
