''' <summary>
''' Shows a product lookup window that queries the products table by description or reference, fills
''' grdProdutos and colours rows by stock and item type. The current row's code and description are
''' copied into lblCodigo and lblDescricao, and the form hides rather than closes, so those labels
''' and the grid keep their values after it is dismissed. Each activation reopens the database
''' connection chosen at load, but the screen is cleared only on the first activation, guarded by
''' vLoad. The public vWhere text is appended to every query's Where clause.
''' </summary>
Public Class fConsultaProdutos
    ''' <summary>
    ''' Set by Active_Load, so later activations keep the grid and the search text.
    ''' </summary>
    Dim vLoad As Boolean = False
    Dim vlADOCom As cBancoDados

    Private varValorAnteriorCell As String
    ''' <summary>
    ''' Both fonts are created once and shared by every styled row.
    ''' </summary>
    Private ReadOnly vFonteSemEstoque As New Font("Segoe UI", 10, FontStyle.Italic)
    Private ReadOnly vFonteServico As New Font("Segoe UI", 10)
    Dim br, bs, bt, bu As Single                                                   '=== Usadas para deslocar o form pela barra de título

    ''' <summary>
    ''' Appended right after "Where Id &lt;&gt; '' ", so it must start with a connector such as "
    ''' And ..." or be empty.
    ''' </summary>
    Public vWhere As String = ""

    '=== MOVE FORM ====================================================================================================================================
    '=== Deslocamento do form pela barra de título ====================================================================================================
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button pressed, the pointer offset is recorded; while dragging, the form moves
        ' by the change from it. For example, an offset of 10 and a drag to x=25 gives Left += 15.
        If e.Button = Windows.Forms.MouseButtons.None Then
            br = e.X
            bs = e.Y
        Else
            Left += e.X - br
            Top += e.Y - bs
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            bt = e.X
            bu = e.Y
        Else
            Left += e.X - bt
            Top += e.Y - bu
        End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        lblCodigo.Text = "" : lblDescricao.Text = ""
        Me.Hide()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form a third of the way down the free space of the main form's body, 40
        ' pixels right of its fixed menu.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 40

        If varServidorWebBool Then                  'Servidor WEB
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The connection is opened on every activation; if it fails, the form closes instead of
        ' hiding.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation + vbOKOnly, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If Not vLoad Then Active_Load()

        txtDescricao.SetFocusAll()
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Chr(13) Then              'ENTER
            ' These fields keep Enter for themselves; elsewhere Enter moves focus to the next
            ' control.
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            Dim ctrl As Control
            ctrl = CType(sender, Control)
            ctrl.SelectNextControl(Me.ActiveControl, True, True, True, True) 'Pula Enter Next
            e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then             'ESC
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
            ' Up acts as Shift+Tab except in the notes box and the grid, where it keeps its normal
            ' meaning.
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdProdutos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}") : e.Handled = True  'Shift+TAB + Up
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

    '=== Active ========================================================================================================================================
    Private Sub Active_Load()
        Limpa_Tela()

        vLoad = True
    End Sub
    Private Sub Limpa_Tela()
        cForms.Clear(Me)
    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Atualiza_grdProdutos()
    End Sub

    Private Function Config_Where() As String
        Dim xWhere As String
        ' Backslashes are doubled and single quotes doubled, so O'Neil becomes O''Neil inside the
        ' LIKE pattern.
        Dim xBusca As String = Replace(Replace(txtDescricao.Text, "\", "\\"), "'", "''")

        xWhere = "Where Id <> '' " & vWhere
        ' An empty search adds no text filter, so every row passing vWhere is listed.
        If txtDescricao.Text <> "" Then xWhere = xWhere + " And (Descricao like '%" + xBusca + "%' or UReferencia like '%" + xBusca + "%') "

        Return xWhere
    End Function
    Private Sub Atualiza_grdProdutos()
        Dim xWhere, Sql As String
        xWhere = Config_Where()

        Dim tb_Estoque As String = ""

        Sql = "Select produtos.* from produtos "
        ' With an empty search this yields "Select produtos.* from produtos Where Id <> '' Order
        ' by Descricao".
        Sql += tb_Estoque + xWhere + " Order by Descricao "

        Dim dt As DataTable = vlADOCom.FillTable(Sql)
        cGridview.Fill(grdProdutos, dt, Nothing)
        ' Styling runs after the fill because it needs the grid's rows and formatted cell values.
        Pinta_grdProdutos()
    End Sub
    Private Sub Pinta_grdProdutos()
        Dim i As Integer
        Dim estLj, estDep As Double

        For i = 0 To grdProdutos.Rows.Count - 1
            estLj = 0 : estDep = 0
            ' Blank stock cells count as zero; the total cell is then written from the two parts.
            If grdProdutos.Rows(i).Cells("cEstLoja").FormattedValue <> "" Then estLj = grdProdutos.Rows(i).Cells("cEstLoja").FormattedValue
            If grdProdutos.Rows(i).Cells("cEstDeposito").FormattedValue <> "" Then estDep = grdProdutos.Rows(i).Cells("cEstDeposito").FormattedValue
            grdProdutos.Rows(i).Cells("cEstTotal").Value = estLj + estDep

            ' A total of zero or less, such as 3 in store and -3 in the warehouse, greys the row
            ' in italics.
            If estLj + estDep <= 0 Then
                grdProdutos.Rows(i).DefaultCellStyle.ForeColor = Color.Silver
                grdProdutos.Rows(i).DefaultCellStyle.Font = vFonteSemEstoque
            End If

            ' Checked after the stock test, so a service item (type "09") shows in blue regular
            ' font even with no stock.
            If grdProdutos.Rows(i).Cells("colTipoItem").FormattedValue = "09" Then                                                          'Serviço
                grdProdutos.Rows(i).DefaultCellStyle.ForeColor = Color.FromArgb(21, 113, 190)
                grdProdutos.Rows(i).DefaultCellStyle.Font = vFonteServico
            End If
        Next
    End Sub
    Private Sub grdProdutos_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProdutos.CellContentDoubleClick
        If grdProdutos.CurrentRow Is Nothing Then Exit Sub
        Dim nRow As Integer = grdProdutos.CurrentRow.Index
        ' Uses the current row rather than the clicked cell's row.
        lblCodigo.Text = grdProdutos.Rows(nRow).Cells("cCodigo").FormattedValue
        lblDescricao.Text = grdProdutos.Rows(nRow).Cells("cDescricao").FormattedValue
        Me.Hide()
    End Sub
    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        If tabAbas.SelectedIndex = 0 Then
            tabAbas.SelectedIndex = 1
        Else
            tabAbas.SelectedIndex = 0
        End If
    End Sub
    Private Sub txtDescricao_KeyPressEnter(sender As Object, e As EventArgs) Handles txtDescricao.KeyPressEnter
        Atualiza_grdProdutos() : grdProdutos.Select()
    End Sub
    Private Sub grdProdutos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdProdutos.KeyDown
        ' Hides with the labels already set by SelectionChanged; suppressing the key keeps the
        ' grid from moving down a row.
        If e.KeyCode = Keys.Return Then
            Me.Hide()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub grdProdutos_SelectionChanged(sender As Object, e As EventArgs) Handles grdProdutos.SelectionChanged
        ' Errors, such as having no current row, are skipped instead of raised.
        On Error Resume Next
        Dim nRow As Integer = grdProdutos.CurrentRow.Index
        lblCodigo.Text = grdProdutos.Rows(nRow).Cells("cCodigo").FormattedValue
        lblDescricao.Text = grdProdutos.Rows(nRow).Cells("cDescricao").FormattedValue
    End Sub

    Private Sub btnSelecionar_Click(sender As Object, e As EventArgs) Handles btnSelecionar.Click
        Try
            Dim nRow As Integer = grdProdutos.CurrentRow.Index
            lblCodigo.Text = grdProdutos.Rows(nRow).Cells("cCodigo").FormattedValue
            lblDescricao.Text = grdProdutos.Rows(nRow).Cells("cDescricao").FormattedValue
        Catch ex As Exception
            ' Without a current row the labels are cleared, so an empty code means nothing was
            ' chosen.
            lblCodigo.Text = "" : lblDescricao.Text = ""
        End Try
        Me.Hide()
    End Sub

    Private Sub btnFaltas_Click(sender As Object, e As EventArgs) Handles btnFaltas.Click
        Dim frm As New fProdutosFaltas
        cForms.OpenModal(frm)
    End Sub
    Public Sub OpenModal()
        ' Lets other code show this form modally through the shared helper.
        mForms.cForms.OpenModal(Me)
    End Sub

End Class
