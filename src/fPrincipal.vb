' Main borderless window that fills the primary screen's working area and hosts two panels: a side
' menu (pnlMenuL) and a body (pnlBody). Each top-bar button places a side-menu form and a body
' form through openChildForm, and some then call Atualiza_Geral on that body. Dragging the title
' panel moves the window by hand. Minimizing hides the other open forms, and any other resize
' shows them again.
Imports SolviVo.mForms
Public Class fPrincipal
    Private currentMenu As Form = Nothing

    ''' <summary>
    ''' The look-up dialog, as the default instance: after a caller disposes it, the next use
    ''' opens a fresh one.
    ''' </summary>
    Public ReadOnly Property pGeral As pGeral
        Get
            ' My.Forms returns the shared default instance and creates a new one when the previous
            ' one was disposed.
            Return My.Forms.pGeral
        End Get
    End Property

    ''' <summary>
    ''' Startup places ml_Inicio and fBodySetores, then PerformClick runs the financial button's
    ''' handler, so the window opens showing the financial pair.
    ''' </summary>
    Private Sub fPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Top, Left
        Me.Top = 0
        Me.Left = 0
        'Tamanho do monitor
        Me.Height = Screen.PrimaryScreen.WorkingArea.Height
        Me.Width = Screen.PrimaryScreen.WorkingArea.Width

        'Label
        lblVersao.Text = "Ver. " & vgVersaoBuild

        'MENU LATERAL
        openMenu(ml_Inicio)

        'TELA PADRÃO LOAD
        openChildForm(fBodySetores, pnlBody)

        'LOAD TELA PRINCIPAL
        btnMFinanceiro.PerformClick()
    End Sub
    Private Sub fPrincipal_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' This runs on every activation, so a user change made in the logon dialog shows once
        ' focus returns here.
        btnUser.Text = vgUsuario.Nome
    End Sub
#Region "  ?MENU SUPERIOR & MEXE TELA  "
    Dim vMouseX As Single
    Dim vMouseY As Single
    ''' <summary>
    ''' While no button is held, the cursor offset inside the panel is stored. While dragging, the
    ''' form moves by the change from that offset. For example, grabbed at X=100 and now at e.X=130,
    ''' Left grows by 30. The panel moves with the form, so the stored point stays under the cursor.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            vMouseX = e.X
            vMouseY = e.Y
        Else
            Me.Left = Me.Left + (e.X - vMouseX)
            Me.Top = Me.Top + (e.Y - vMouseY)
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuLFixo.Visible = True
        btnMenuH.Visible = False
    End Sub
    Private Sub pnlMenuSup_DoubleClick(sender As Object, e As EventArgs) Handles pnlMenuSup.DoubleClick, pnlTitulo.DoubleClick
        Me.Top = 0
        Me.Left = 0
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnMin_Click(sender As Object, e As EventArgs) Handles btnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        'FECHA O PROGRAMA
        Application.Exit()
    End Sub
#End Region
#Region "  -MENU LATERAL-  "
    'MENU LATERAL
    Private Sub openMenu(ByVal childForm As Form)
        If currentMenu IsNot Nothing Then
            ' The previous menu closes only when its Text differs, so calling again with the same
            ' form keeps it open rather than closing it.
            If currentMenu.Text <> childForm.Text Then currentMenu.Close()
        End If
        currentMenu = childForm

        'Remover borda
        childForm.TopLevel = False
        ' TopLevel must be False before the form is added to a panel's Controls, because Windows
        ' Forms rejects adding a top-level form as a child control.
        childForm.FormBorderStyle = FormBorderStyle.None
        childForm.Dock = DockStyle.Fill
        pnlMenuL.Controls.Add(childForm)
        pnlMenuL.Tag = childForm

        'COLOCA FRENTE
        childForm.BringToFront()
        childForm.Show()
        pnlMenuLFixo.Visible = True
        btnMenuH.Visible = False
    End Sub


#End Region

#Region "  -BOTÕES MENU SUPERIOR-  "
    Private Sub btnMHome_Click(sender As Object, e As EventArgs) Handles btnMAdm.Click
        'Menu lat
        openChildForm(ml_Inicio, pnlMenuL)
        'Tela body
        openChildForm(fBodyAdministrativo, pnlBody)
    End Sub

    Private Sub btnMVendas_Click(sender As Object, e As EventArgs) Handles btnMVendas.Click
        'Menu lat
        openChildForm(ml_Vendas, pnlMenuL)
        'Tela body
        openChildForm(fBodyVendas, pnlBody)
        ' This is called after openChildForm, so the body form is already in pnlBody when it
        ' refreshes.
        fBodyVendas.Atualiza_Geral()
    End Sub

    Private Sub btnMFinanceiro_Click(sender As Object, e As EventArgs) Handles btnMFinanceiro.Click
        'Menu lat
        openChildForm(ml_Financeiro, pnlMenuL)
        'Tela body
        openChildForm(fBodyFinanceiro, pnlBody)
        fBodyFinanceiro.Atualiza_Geral()
    End Sub

    Private Sub btnMServicos_Click(sender As Object, e As EventArgs) Handles btnMServicos.Click
        'Menu lat
        openChildForm(ml_OS, pnlMenuL)
        'Tela body
        openChildForm(fBodyOS, pnlBody)
        fBodyOS.Atualiza_Geral()
    End Sub

    Private Sub btnMCaixa_Click(sender As Object, e As EventArgs) Handles btnMCaixa.Click
        'Menu lat
        openChildForm(ml_Caixa, pnlMenuL)
        'Tela body
        openChildForm(fBodyCaixa, pnlBody)
    End Sub

    Private Sub btnMRecargas_Click(sender As Object, e As EventArgs) Handles btnMRecargas.Click
        'Menu lat
        openChildForm(ml_Recargas, pnlMenuL)
        'Tela body
        openChildForm(fBodyOS, pnlBody)
    End Sub

    Private Sub btnMEstoque_Click(sender As Object, e As EventArgs) Handles btnMEstoque.Click
        'Menu lat
        openChildForm(ml_Estoque, pnlMenuL)
        'Tela body
        openChildForm(fBodyEstoque, pnlBody)
    End Sub
    Private Sub btnUser_Click(sender As Object, e As EventArgs) Handles btnUser.Click
        OpenModal(fUsuarioLogon)
        ' Focus returns to the main window after the modal dialog closes.
        MyBase.Select()
    End Sub
#End Region

    Private Sub picLogo_Click(sender As Object, e As EventArgs) Handles picLogo.Click
        Process.Start("www.vendor.example")
    End Sub

    Private Sub fPrincipal_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        For Each fAberto As Form In Application.OpenForms
            ' Forms named with the "ml_" prefix and the splash form are left alone. Every other
            ' open form except this one is hidden while this window is minimized and set visible
            ' on any other resize.
            If Mid(fAberto.Name, 1, 3) = "ml_" Then
            ElseIf fAberto.Name = "fSplash" Then
                Continue For
            Else
                If fAberto.Name <> Me.Name Then
                    If Me.WindowState = FormWindowState.Minimized Then
                        fAberto.Visible = False
                    Else
                        fAberto.Visible = True
                    End If
                End If
            End If
        Next
    End Sub

End Class
