Partial Public Class fManutencao
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' gf and gg hold the point where the pointer was last seen over lblTitulo with no button held;
    ''' gh and gi do the same for pnlTitulo.
    ''' </summary>
    Private gf, gg, gh, gi As Integer

    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button held, the pointer position is recorded. While a button is held, the form
        ' moves by the pointer's offset from that point, so dragging the title drags the window.
        If e.Button = Windows.Forms.MouseButtons.None Then
            gf = e.X
            gg = e.Y
        Else
            Me.Left += (e.X - gf)
            Me.Top += (e.Y - gg)
        End If
    End Sub

    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            gh = e.X
            gi = e.Y
        Else
            Me.Left += (e.X - gh)
            Me.Top += (e.Y - gi)
        End If

    End Sub

    Private Sub btnMenuH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenuH.Click
        Me.pnlMenuL.Visible = Not (Me.pnlMenuL.Visible)
    End Sub

    Private Sub btnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMFechar.Click
        Me.pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The connection object is picked by varServidorWebBool and opened on every activation. If
        ' it fails to open, the form closes before any loading.
        If mVariaveisG.varServidorWebBool Then
            vlADOCom = mVariaveisG.vgADOComWeb
        Else
            vlADOCom = mVariaveisG.vgADOComLoc
        End If
        If Not (vlADOCom.OpenBD()) Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If
        ' The vLoad flag limits placement, border drawing, tab selection and clearing to the first
        ' activation. Later activations only process pending messages.
        If Not (vLoad) Then
            vLoad = True
            ' The form is placed a third of the way down fPrincipal's free body height, just right
            ' of its fixed menu.
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
            Call mForms.cForms.DrawBoderAddPnl(Me.pnlBody, System.Drawing.Color.Silver)
            System.Windows.Forms.Application.DoEvents()
            btnAReparacao.PN_Checked = True
            Call Carrega_cboTributacoes()
            Call Limpa_Tela()
        Else
            System.Windows.Forms.Application.DoEvents()
        End If
    End Sub

    Private Sub fMe_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' An Enter in txtObservacao is left to reach that control.
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            Dim GetcontrolName As System.Windows.Forms.Control = sender
            ' Focus moves to the next tab-stop control, wrapping at the end. Handled stops the
            ' Enter from reaching the focused control.
            GetcontrolName.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Escape) Then
        End If
    End Sub

    Private Sub fMe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Up acts as Shift+Tab, except in txtObservacao.
        If e.KeyCode = Windows.Forms.Keys.Up And Me.ActiveControl.Name <> "txtObservacao" Then
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Windows.Forms.Keys.F1 Then
        End If
    End Sub

    Public Sub Carrega_cboTributacoes()
    End Sub

    Private Sub Limpa_Tela()
        Call mForms.cForms.ClearTab(Me)
        Dim vAno As Integer = DateTime.Now.Year
        Dim vMes As Integer = DateTime.Now.Month
        Dim vDia As Integer = DateTime.Now.Day
        Dim vSomaData As Integer
        ' The value depends only on today's year, month and day, so it changes daily. Both
        ' migration buttons require txtSenha to match this label.
        vSomaData = ((vAno * 3) + (vMes * 75) + (((vDia + 14) * 34))) - (1975 + ((vDia + vMes)) - (vDia * 99))
        LblSenha.Text = vSomaData.ToString
    End Sub

    Private Sub btnAReparacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAReparacao.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnAMigracao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAMigracao.Click
        ' The warning is shown three times. Any No exits, so TabPage2 opens only after three Yes
        ' answers, and No is the default button.
        For i = 1 To 3
            If MsgBox("ALERTA !!" & vbNewLine & vbNewLine &
                         "Esta função deve ser usada somente por TÉCNICO AUTORIZADO," & vbNewLine &
                         "pode causar PERDAS de DADOS." & vbNewLine & vbNewLine &
                         "Deseja continuar ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Aviso") = MsgBoxResult.No Then Exit Sub
        Next
        tabAbas.SelectedTab = TabPage2
    End Sub

    Private Sub btnMigReceber_Click(sender As Object, e As EventArgs) Handles btnMigReceber.Click
        ' Both the technician check and the password typed against LblSenha are required.
        If Not chkTecnico.Checked Then Exit Sub
        If txtSenha.Text <> LblSenha.Text Then Exit Sub
        ' The button is disabled so the import cannot be started twice, and it is not re-enabled
        ' here.
        sender.enabled = False
        ' Only unpaid rows are read, highest Id first.
        Dim vSQL As String = "Select * from _ctareceber Where Pago = 'N' Order by Id desc"
        Dim vdt As DataTable = vlADOCom.FillTable(vSQL)
        For i = 0 To vdt.Rows.Count - 1
            ' The label counts down the rows left, and DoEvents lets it repaint inside the loop.
            lblStatus.Text = "Importanto contas receber ... " & vdt.Rows.Count - i
            System.Windows.Forms.Application.DoEvents()
            Dim vdr As DataRow = vlADOCom.FindRow("contas_rp", "ID = 'Novo';")
            ' The source Id is kept as the reference, for example Id 57 becomes "IMP-57".
            vdr("Id_Referencia") = "IMP-" & vdt.Rows(i)("Id").ToString

            vdr("Empresa") = "000001"
            vdr("TipoOC") = "C"
            vdr("TipoRP") = "R"
            vdr("CodigoParticipante") = vdt.Rows(i)("CodigoCliente").ToString
            vdr("DataFaturamento") = cFormat.Data(vdt.Rows(i)("DataFatura").ToString)
            vdr("NumeroDocumento") = vdt.Rows(i)("DocumentoOrigem").ToString
            vdr("Vencimento") = vdt.Rows(i)("Vencimento")
            ' A due date whose digits differ from VencimentoIND only raises a message. The row is
            ' still imported.
            If cFormat.Somente_Numero(vdt.Rows(i)("Vencimento").ToString) <> vdt.Rows(i)("VencimentoIND") Then
                MsgBox("Verificar venc IND em CR : " & vdt.Rows(i)("CodigoCliente").ToString)
            End If
            vdr("Situacao") = "00"
            vdr("ValorParcela") = CDbl(vdt.Rows(i)("Valor").ToString)
            vdr("CPlanoContas") = vdt.Rows(i)("CodigoHistorico")
            vdr("CCentroCusto") = vdt.Rows(i)("CentroCusto")
            vdr("Observacao") = vdt.Rows(i)("Observacao")

            vlADOCom.UpdateRow()
        Next
        lblStatus.Text = "OK, contas receber em aberto importadas."
    End Sub

    Private Sub PN_BtnFA1_Click(sender As Object, e As EventArgs) Handles PN_BtnFA1.Click
        If Not chkTecnico.Checked Then Exit Sub
        If txtSenha.Text <> LblSenha.Text Then Exit Sub
        ' The button is hidden after one use, so the recoding runs at most once per form instance.
        sender.Visible = False
        ' On rows whose plan code starts with G, the first character of both codes is dropped, for
        ' example G1234 becomes 1234. The centre code is cut on those rows whatever its first
        ' character.
        Dim vSQL As String = "Update contas_rp set cplanocontas = mid(cplanocontas,2,99), ccentrocusto = mid(ccentrocusto,2,99) where cplanocontas like 'G%'"
        vlADOCom.Comando_SQL(vSQL, False)
        lblStatus.Text = "OK, codificação feita."

    End Sub
End Class
