''' <summary>
''' A lookup window that searches the chart-of-accounts table by description and lists matches in a
''' read-only grid, coloured by entry/exit type and indented by code length. On first activation it
''' picks the web or local connection, builds the columns, sizes itself around the grid and runs an
''' initial search; later activations only refocus the search box. Enter in the search box or the
''' find button reruns the query, rebinding the grid and repainting every row. The chosen code and
''' description stay in lblCodigo and lblDescricao after hiding, while btnFechar clears them first.
''' </summary>
Public Class fPlanoContasCons

  ''' <summary>
  ''' Set True after the first PLoad so later activations skip it; otherwise the columns would be
  ''' added again on every activation.
  ''' </summary>
  Private vLoad As Boolean = False
  Dim vlADOCom As cBancoDados

  ''' <summary>
  ''' These three are spliced straight into the SQL text; vWhere follows the LIKE clause, so it must
  ''' be empty or begin with a connector such as "and".
  ''' </summary>
  Public vTabela As String
  Public vCampoLike As String
  Public vWhere As String

  ''' <summary>
  ''' Reused by Pinta_grdPContas: Nivel1 for 3-character codes, Nivel2 for 6-character codes,
  ''' Nivel2Pai for 6-character codes followed by a longer one.
  ''' </summary>
  Private vFonteNormal As New Font("Segoe UI", 10)
  Private vFonteNivel1 As New Font("Segoe UI", 12, FontStyle.Bold)
  Private vFonteNivel2 As New Font("Segoe UI", 11)
  Private vFonteNivel2Pai As New Font("Segoe UI", 10, FontStyle.Bold)

  ''' <summary>
  ''' While no button is down the statics record the grip point; while dragging, the form moves by
  ''' the offset from it, and since the label moves with the form the grip point stays valid.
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

  Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
    Me.lblCodigo.Text = ""
    Me.lblDescricao.Text = ""
    Me.Hide()
  End Sub

  Private Sub pGeral_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
    If varServidorWebBool = True Then
      vlADOCom = vgADOComWeb
    Else
      vlADOCom = vgADOComLoc
    End If
    ' OpenBD is called on every activation, not just the first.
    vlADOCom.OpenBD("")

    If vLoad = False Then
      Me.Left = fPrincipal.Left + (fPrincipal.Width - Me.Width) - 20
      PLoad()
      vLoad = True
      ' Places the form below the main title panel, a quarter of the spare body height down: a
      ' body of 800 and a form of 400 give 100 pixels.
      Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 4)
      ' Repeated because PLoad changed Width; keeps the right edge 20 pixels inside the main
      ' window.
      Me.Left = fPrincipal.Left + (fPrincipal.Width - Me.Width) - 20
      Application.DoEvents()
      cForms.DrawBoderAddPnl(Me.pnlBody, Color.Silver)

    Else
      Application.DoEvents()
    End If

    Me.txtPesquisa.SetFocus()

  End Sub

  Private Sub PLoad()

    ' Codigo and TipoES are hidden but still read by the painting and formatting code, and their
    ' widths still count in the sizing loop.
    grdAddColumn("Codigo", "Código", 120, HorizontalAlignment.Center, "", False)
    grdAddColumn("Descricao", "Descrição", 380, HorizontalAlignment.Left)
    grdAddColumn("TipoES", "E/S", 25, HorizontalAlignment.Center, "", False)

    vTabela = "caixa_planocontas"
    vCampoLike = "Descricao"

    ' Example: 120 + 18 + 380 + 25 = 543, above the 440 minimum, so the form becomes 543 + 56 =
    ' 599 wide.
    Me.grdPesquisa.Width = Me.grdPesquisa.Columns(0).Width + 18
    For i As Integer = 1 To Me.grdPesquisa.Columns.Count - 1 Step 1
      Me.grdPesquisa.Width += Me.grdPesquisa.Columns(i).Width
    Next

    If Me.grdPesquisa.Width < 440 Then
      Me.grdPesquisa.Width = 440
    End If

    Me.Width = Me.grdPesquisa.Width + 28 + 28

    Me.btnSelecionar.Left = (Me.Width - Me.btnSelecionar.Width) / 2

    Processa_Pesquisa()

  End Sub

  Private Sub pGeral_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
    vlADOCom.Dispose()
  End Sub

  Private Sub pGeral_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
    If e.KeyChar = Chr(27) Then
      Me.btnFechar.PerformClick()
    End If
  End Sub

  Private Sub Limpa_Tela()
    cForms.Clear(Me)
  End Sub

  Sub grdAddColumn(vCampoBD As String, ByVal vTitulo As String, ByVal vComprimento As Integer, ByVal varAligment As System.Windows.Forms.HorizontalAlignment, Optional ByVal vFormat As String = "", Optional vVisible As Boolean = True)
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
  ''' Moving focus to the grid lets a second Enter accept the selection.
  ''' </summary>
  Private Sub txtPesquisa_KeyPressEnter(sender As Object, e As EventArgs) Handles txtPesquisa.KeyPressEnter
    Processa_Pesquisa()
    grdPesquisa.Select()
  End Sub

  Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
    Processa_Pesquisa()
  End Sub

  Sub Processa_Pesquisa()
    If IsNothing(vlADOCom) Then
      If varServidorWebBool = True Then
        vlADOCom = vgADOComWeb
      Else
        vlADOCom = vgADOComLoc
      End If
      vlADOCom.OpenBD("")
    End If

    ' Quotes and backslashes are doubled before the text goes between % wildcards; ordering by
    ' Codigo puts children right after their parent, which the bold-parent check relies on.
    Dim Tabela = vlADOCom.FillTable("Select * from " & vTabela & " where " &
                                  vCampoLike & " like '%" & Me.txtPesquisa.Text.Replace("\", "\\").Replace("'", "''") & "%' " &
                                  vWhere & " Order by Codigo")

    ' Only the three predefined columns bind, matched by DataPropertyName.
    grdPesquisa.AutoGenerateColumns = False
    grdPesquisa.DataSource = Tabela

    Pinta_grdPContas()

  End Sub


  ''' <summary>
  ''' E rows turn dark green, S firebrick, A cadet blue, anything else black; the font depends on
  ''' code length.
  ''' </summary>
  Private Sub Pinta_grdPContas()
    'Pinta_grdPContas
    For i As Integer = 0 To Me.grdPesquisa.Rows.Count - 1 Step 1

      Dim vCor As Color = Color.Black
      Dim vFonte As Font = vFonteNormal

      If Me.grdPesquisa.Rows(i).Cells("TipoES").FormattedValue = "E" Then
        vCor = Color.DarkGreen
      End If
      If Me.grdPesquisa.Rows(i).Cells("TipoES").FormattedValue = "S" Then
        vCor = Color.Firebrick
      End If
      If Me.grdPesquisa.Rows(i).Cells("TipoES").FormattedValue = "A" Then
        vCor = Color.CadetBlue
      End If

      If Me.grdPesquisa.Rows(i).Cells("Codigo").FormattedValue.ToString.Length = 3 Then
        vFonte = vFonteNivel1
      End If
      If Me.grdPesquisa.Rows(i).Cells("Codigo").FormattedValue.ToString.Length = 6 Then
        vFonte = vFonteNivel2
        ' The last row has no next row, so the index error is swallowed and the plain level-2 font
        ' stays.
        Try
          If Me.grdPesquisa.Rows(i + 1).Cells("Codigo").FormattedValue.ToString.Length > 6 Then
            vFonte = vFonteNivel2Pai
          End If
        Catch ex As Exception
        End Try
      End If


      For j As Integer = 0 To Me.grdPesquisa.Columns.Count - 1 Step 1
        Me.grdPesquisa.Rows(i).Cells(j).Style.ForeColor = vCor
        Me.grdPesquisa.Rows(i).Cells(j).Style.Font = vFonte
      Next
    Next

  End Sub

  Private Sub grdPesquisa_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles grdPesquisa.CellFormatting
    If e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Exit Sub
    If Me.grdPesquisa.Columns(e.ColumnIndex).Name <> "Descricao" Then Exit Sub
    ' Levels are length/3 − 1: code "001" gives no arrow, "001002" one, a 9-character code "-> ->
    ' ".
    Dim vNivelQtd As Integer = (Me.grdPesquisa.Rows(e.RowIndex).Cells("Codigo").FormattedValue.ToString.Length / 3) - 1
    ' An empty code gives −1, clamped to no prefix.
    If vNivelQtd < 0 Then vNivelQtd = 0
    Dim result As String = String.Join("", Enumerable.Repeat("-> ", vNivelQtd))
    ' Only the displayed text changes; the cell Value keeps the bare description.
    e.Value = result & If(IsNothing(e.Value), "", e.Value.ToString)
    e.FormattingApplied = True
  End Sub


  Private Sub grdPesquisa_SelectionChanged(sender As Object, e As EventArgs) Handles grdPesquisa.SelectionChanged
    ' Errors are skipped, e.g. when CurrentRow is Nothing after a search with no results.
    On Error Resume Next
    Me.lblCodigo.Text = Me.grdPesquisa.Rows(Me.grdPesquisa.CurrentRow.Index).Cells(0).FormattedValue.ToString
    ' Value rather than FormattedValue, so the label gets the description without arrows.
    Me.lblDescricao.Text = Me.grdPesquisa.Rows(Me.grdPesquisa.CurrentRow.Index).Cells(vCampoLike).Value.ToString

  End Sub

  Private Sub grdPesquisa_KeyDown(sender As Object, e As KeyEventArgs) Handles grdPesquisa.KeyDown
    If e.KeyCode = Keys.Enter Then
      Me.Hide()
      ' Stops the grid's own Enter handling from moving the selection to the next row.
      e.SuppressKeyPress = True
    End If

  End Sub

  Private Sub grdPesquisa_DoubleClick(sender As Object, e As EventArgs) Handles grdPesquisa.DoubleClick
    Me.Hide()
  End Sub

  Private Sub btnSelecionar_Click(sender As Object, e As EventArgs) Handles btnSelecionar.Click
    Me.Hide()
  End Sub
End Class
