Imports Newtonsoft.Json

Public Class fRecargas
    Dim vLoad As Boolean = False
    Dim vlADOCom As cBancoDados

#Region "Variáveis"
    'Captura Posição inicial do Forma com Click do mouse
    Private lbTitulo_PosX As Single
    Private lbTitulo_PosY As Single
    Private lbPanel_PosX As Single
    Private lbPanel_PosY As Single
    'Controle pnlTitulo valor ao iniciar o click na Grid
    Private varValorAnteriorCell As String 'Valor da Cell a Ação Click
#End Region 'OK

    'Controle Form 
    'Evento Form No Limite Direito
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        ' Verifica se o botão esquerdo do mouse está pressionado 
        If e.Button = Windows.Forms.MouseButtons.None Then
            ' Armazena a posição atual do mouse 
            lbTitulo_PosX = e.X
            lbTitulo_PosY = e.Y
        Else
            ' Atualiza a posição da Form com base no movimento do mouse 
            Me.Left = Me.Left + (e.X - lbTitulo_PosX)
            ' The form has no border, so dragging the title moves it by the mouse's shift from the
            ' point stored while no button was held.
            Me.Top = Me.Top + (e.Y - lbTitulo_PosY)
        End If
    End Sub
    'Evento ao Clicar no Panel do Form para Movimentar
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        ' Verifica se o botão esquerdo do mouse está pressionado 
        If e.Button = Windows.Forms.MouseButtons.None Then
            ' Armazena a posição atual do mouse 
            lbPanel_PosX = e.X
            lbPanel_PosY = e.Y
        Else
            ' Atualiza a posição da Form com base no movimento do mouse 
            Me.Left = Me.Left + (e.X - lbPanel_PosX)
            Me.Top = Me.Top + (e.Y - lbPanel_PosY)
        End If
    End Sub
    'Botão de Ocultar Barra de Menu no Topo da Form
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        If pnlMenuL.Visible = True Then
            pnlMenuL.Visible = False
        Else
            pnlMenuL.Visible = True
        End If
    End Sub
    'Fecha a Form Principal
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub
    'Fechar Barra de Menu na Form
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub
    'Evento de Carga da Form
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form below the main title bar, a third of the way into the spare body height,
        ' e.g. body 600 and form 464 give (600 - 464) / 3 ≈ 45; a body shorter than the form gives
        ' a negative offset.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        'Definir qual conexão de Dados
        If varServidorWebBool = True Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

    End Sub
    'Solicitação de Acesso vlADOCom
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'Banco de Dados
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Me.Close()
            Exit Sub
        End If

        'Carga da Tela
        If vLoad = False Then
            Active_Load()
        End If
    End Sub

#Region "Eventos de Teclado"
    'Evento Enter para Proximo Campo
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Enter in these fields is left to the field itself; elsewhere it moves to the next
            ' control, wrapping, and is marked handled.
            If Me.ActiveControl.Name = "txtCPF" Then
                ' Não acionado pelo Enter
            ElseIf Me.ActiveControl.Name = "txtObservacao" Then
                ' Não acionado pelo Enter
            ElseIf Me.ActiveControl.Name = "txtLimiteCredito" Then
                ' Não acionado pelo Enter
            Else
                Dim ctrl As Control = DirectCast(sender, Control)
                ctrl.SelectNextControl(Me.ActiveControl, True, True, True, True)
                e.Handled = True
            End If
        End If
        If e.KeyChar = Chr(27) Then

        End If
    End Sub
    'Evento Diminuir Item Select Grid 
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then
                ' não acionado pelo Up
            ElseIf Me.ActiveControl.Name = "grdContatos" Then
                ' o Grid já trata o Up
            Else
                ' Up acts as Shift+Tab, going to the previous control.
                My.Computer.Keyboard.SendKeys("+{TAB}")
                e.Handled = True
            End If
        End If
        If e.KeyCode = Keys.F1 Then

        End If
    End Sub
#End Region

    'Carga da Tela
    Private Sub Active_Load()
        'definir quem está selecionado
        btnAEntrada.PN_Checked = True

        'Limpar a Tela
        Limpa_Tela()

        ' Controle para não executar o form activated novamente
        vLoad = True

    End Sub
    Private Sub Limpa_Tela()
        ' Clears only while vLoad is False; Active_Load sets it after calling here, so later calls
        ' do nothing.
        If vLoad = False Then
            'Limpar a Tela
            cForms.Clear(Me)
        End If
    End Sub
End Class
