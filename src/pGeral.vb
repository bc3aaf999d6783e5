Imports MySql.Data.MySqlClient

''' <summary>
''' Look-up dialog shared by the screens. The caller adds the grid columns (grdAddColumn), sets
''' lblTitulo, vTabela, vCampoLike (the column searched with like) and, optionally, vWhere (SQL
''' text starting with "and"), opens it modal and reads lblCodigo/lblDescricao, which are empty
''' when the user closes it without choosing.
''' </summary>
Public Class pGeral

    ''' <summary>
    ''' Chosen on the first Abre_Conexao and kept for the life of the form.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' vTabela and vCampoLike are both required: Processa_Pesquisa does nothing while either is
    ''' empty. vWhere is appended after the like clause as written.
    ''' </summary>
    Public vTabela As String = ""
    Public vCampoLike As String = ""
    Public vWhere As String = ""

    ''' <summary>
    ''' With no button pressed, this remembers the cursor's position over the label. While a button
    ''' is held, the form moves by the cursor's offset from that point. Example: grabbed at X=50 and
    ''' dragged to X=58, Left grows by 8. The Static values belong to this handler alone.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static x As Single
        Static y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            x = e.X
            y = e.Y
        Else
            Me.Left += (e.X - x)
            Me.Top += (e.Y - y)
        End If
    End Sub

    ''' <summary>
    ''' The same drag logic for the panel, with its own remembered point.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static x As Single
        Static y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            x = e.X
            y = e.Y
        Else
            Me.Left += (e.X - x)
            Me.Top += (e.Y - y)
        End If
    End Sub

    ''' <summary>
    ''' Empty labels tell the caller the user cancelled. Hide keeps the form and its columns for the
    ''' next opening.
    ''' </summary>
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.lblCodigo.Text = ""
        Me.lblDescricao.Text = ""
        Me.Hide()
    End Sub

    ' The first load runs on Load, raised by the first Show; Activated needs a window manager under X.
    Private Sub pGeral_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection must be open before PLoad, because PLoad runs the first search.
        Abre_Conexao()
        PLoad()
        ' Places the dialog below the main title bar, a quarter of the leftover body height down
        ' (body 600, dialog 400 gives 50), and right-aligned 20 pixels inside the main form.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 4)
        Me.Left = fPrincipal.Left + (fPrincipal.Width - Me.Width) - 20
        cForms.DrawBoderAddPnl(Me.pnlBody, Color.Silver)
        Me.ActiveControl = Me.txtPesquisa
    End Sub

    ''' <summary>
    ''' Runs each time the dialog comes to the front. DoEvents lets pending messages be handled
    ''' before focus returns to the search box.
    ''' </summary>
    Private Sub pGeral_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Abre_Conexao()
        Application.DoEvents()
        Me.txtPesquisa.SetFocus()
    End Sub

    ''' <summary>
    ''' The web or local connection is picked from varServidorWebBool only on the first call; later
    ''' changes to the flag are not seen. OpenBD runs on every call.
    ''' </summary>
    Private Sub Abre_Conexao()
        If IsNothing(vlADOCom) Then
            If varServidorWebBool = True Then
                vlADOCom = vgADOComWeb
            Else
                vlADOCom = vgADOComLoc
            End If
        End If
        vlADOCom.OpenBD("")
    End Sub

    Private Sub PLoad()
        ' The columns come from the caller; the grid and the form take their total width.
        If Me.grdPesquisa.Columns.Count > 0 Then
            Me.grdPesquisa.Width = 18
            For i As Integer = 0 To Me.grdPesquisa.Columns.Count - 1 Step 1
                If Me.grdPesquisa.Columns(i).Visible Then Me.grdPesquisa.Width += Me.grdPesquisa.Columns(i).Width
            Next
        End If

        If Me.grdPesquisa.Width < 440 Then
            Me.grdPesquisa.Width = 440
        End If

        ' 28 pixels of margin on each side: a 440 grid gives a 496 form, and a 100-wide button is
        ' centred at Left 198.
        Me.Width = Me.grdPesquisa.Width + 28 + 28

        Me.btnSelecionar.Left = (Me.Width - Me.btnSelecionar.Width) / 2

        Processa_Pesquisa()

    End Sub

    Private Sub pGeral_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Escape acts like the close button, so it also clears the returned labels.
        If e.KeyChar = Chr(27) Then
            Me.btnFechar.PerformClick()
        End If
    End Sub

    Public Sub OpenModal()
        cForms.OpenModal(Me)
    End Sub

    ''' <summary>
    ''' vCampoBD is both the column's name and its bound field. The first column added becomes the
    ''' returned code and the default sort. Columns must be added before the first Show, because
    ''' Load sizes the form from them. Alignments other than Left, Center and Right keep the
    ''' default.
    ''' </summary>
    Sub grdAddColumn(vCampoBD As String, ByVal vTitulo As String, ByVal vComprimento As Integer, Optional ByVal varAligment As System.Windows.Forms.HorizontalAlignment = HorizontalAlignment.Left, Optional ByVal vFormat As String = "", Optional vVisible As Boolean = True)
        Dim DataGridViewTextBoxColumn As New System.Windows.Forms.DataGridViewTextBoxColumn
        DataGridViewTextBoxColumn.Name = vCampoBD
        DataGridViewTextBoxColumn.HeaderText = vTitulo
        DataGridViewTextBoxColumn.DataPropertyName = vCampoBD
        DataGridViewTextBoxColumn.Width = vComprimento
        DataGridViewTextBoxColumn.DefaultCellStyle.Format = vFormat
        DataGridViewTextBoxColumn.ReadOnly = True
        DataGridViewTextBoxColumn.Visible = vVisible
        If varAligment = HorizontalAlignment.Left Then
            DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        End If
        If varAligment = HorizontalAlignment.Center Then
            DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        End If
        If varAligment = HorizontalAlignment.Right Then
            DataGridViewTextBoxColumn.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        End If
        DataGridViewTextBoxColumn.HeaderCell.Style.Alignment = DataGridViewTextBoxColumn.DefaultCellStyle.Alignment

        Me.grdPesquisa.Columns.Add(DataGridViewTextBoxColumn)
    End Sub

    ''' <summary>
    ''' After the search, focus moves to the grid, so a second Enter confirms the current row.
    ''' </summary>
    Private Sub txtPesquisa_KeyPressEnter(sender As Object, e As EventArgs) Handles txtPesquisa.KeyPressEnter
        Processa_Pesquisa()
        grdPesquisa.Select()
    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        Processa_Pesquisa()
    End Sub

    Sub Processa_Pesquisa()
        Abre_Conexao()
        ' Without a table and a column nothing is queried, and the grid and labels keep their
        ' previous state.
        If vTabela = "" Or vCampoLike = "" Then Exit Sub

        ' The list is ordered by the first column, the code (caixas has CodigoCaixa, not Codigo).
        ' A caller's vWhere may bring its own "Order by".
        Dim vOrdem As String = ""
        ' InStr with CompareMethod.Text ignores case, so "ORDER BY" in vWhere also suppresses the
        ' default order.
        If Me.grdPesquisa.Columns.Count > 0 And InStr(vWhere, "order by", CompareMethod.Text) = 0 Then
            vOrdem = " Order by " & Me.grdPesquisa.Columns(0).DataPropertyName
        End If

        ' Example: clientes, Nome, "and Ativo = 1" and first column Codigo give "Select * from
        ' clientes where Nome like @Pesquisa and Ativo = 1 Order by Codigo". Only the search text
        ' is a parameter.
        Dim vSQL As String = "Select * from " & vTabela & " where " & vCampoLike & " like @Pesquisa " & vWhere & vOrdem

        Dim Tabela As New DataTable
        Try
            Using vComando As New MySqlCommand(vSQL, vlADOCom.vADOComLoc)
                ' % on both sides makes a contains-search. Empty text gives "%%", which matches
                ' every non-null value.
                vComando.Parameters.AddWithValue("@Pesquisa", "%" & Me.txtPesquisa.Text & "%")
                Using vAdapter As New MySqlDataAdapter(vComando)
                    vAdapter.Fill(Tabela)
                End Using
            End Using
        Catch ex As Exception
            ' On failure Tabela stays empty, so the grid shows no rows and the message is left in
            ' vMessage.
            vlADOCom.vMessage = ex.Message
        End Try

        ' Cleared before binding, so a search with no rows returns empty labels. Seleciona_Linha
        ' refills them from the current row.
        Me.lblCodigo.Text = ""
        Me.lblDescricao.Text = ""

        ' Only the caller's columns are shown, even though Select * returns every field.
        grdPesquisa.AutoGenerateColumns = False
        grdPesquisa.DataSource = Tabela

        Seleciona_Linha()

    End Sub

    Private Sub Seleciona_Linha()
        If IsNothing(Me.grdPesquisa.CurrentRow) Then Exit Sub
        If Me.grdPesquisa.Columns.Count = 0 Then Exit Sub

        Dim vLinha As DataGridViewRow = Me.grdPesquisa.CurrentRow
        ' FormattedValue applies the column's format. The description comes from the column bound
        ' to vCampoLike (case-insensitive) and stays empty when no such column exists.
        Me.lblCodigo.Text = vLinha.Cells(0).FormattedValue.ToString
        Me.lblDescricao.Text = ""
        For Each vColuna As DataGridViewColumn In Me.grdPesquisa.Columns
            If String.Equals(vColuna.DataPropertyName, vCampoLike, StringComparison.OrdinalIgnoreCase) Then
                Me.lblDescricao.Text = vLinha.Cells(vColuna.Index).FormattedValue.ToString
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps the labels matching the current row, so whichever row is current when the dialog hides
    ''' is the choice returned.
    ''' </summary>
    Private Sub grdPesquisa_SelectionChanged(sender As Object, e As EventArgs) Handles grdPesquisa.SelectionChanged
        Seleciona_Linha()
    End Sub

    Private Sub grdPesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles grdPesquisa.KeyDown
        ' SuppressKeyPress stops the grid's own Enter handling from moving to the next row and
        ' changing the returned choice.
        If e.KeyCode = Keys.Enter Then
            Me.Hide()
            e.SuppressKeyPress = True
        End If

    End Sub

    ''' <summary>
    ''' Double-click, the Enter key and the select button all hide the dialog without clearing the
    ''' labels, which is how a choice is confirmed.
    ''' </summary>
    Private Sub grdPesquisa_DoubleClick(sender As Object, e As EventArgs) Handles grdPesquisa.DoubleClick
        Me.Hide()
    End Sub

    Private Sub btnSelecionar_Click(sender As Object, e As EventArgs) Handles btnSelecionar.Click
        Me.Hide()
    End Sub
End Class
