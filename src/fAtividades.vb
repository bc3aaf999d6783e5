' A Windows Forms screen that lists task cards from the tarefa_cartao table, filtered by phase,
' description and a reminder-date range, and lets the user move the selected task to another
' phase. Load positions the form over the main form and picks the web or local connection;
' Activated reopens that connection every time and, on first activation only, fills the phase
' list, clears the screen and runs the query. The grid is then colour-coded and its due-day column
' rewritten by Pinta_grdTarefas, which is rerun after each phase change. A separate holiday grid
' normalises edited dates and repaints itself.
Imports SolviVo.mVariaveisG
Public Class fAtividades
    ''' <summary>
    ''' Activated fires on every focus return, so this flag keeps Active_Load to the first
    ''' activation.
    ''' </summary>
    Dim vLoad As Boolean = False   'Fomulário carregado...

    ''' <summary>
    ''' Set once in Load and shared by the query, the access check and the phase update.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' Created once here and reused for every deleted row on each repaint, instead of a new Font
    ''' per cell.
    ''' </summary>
    Dim vlFonteExcluida As New Font("Segoe UI", 10, FontStyle.Italic Or FontStyle.Strikeout)

    ''' <summary>
    ''' While no button is down the grab point inside the label is stored; while dragging, the form
    ''' shifts by the cursor's distance from it. For example, grabbed at X=40 and now at X=55, the
    ''' form moves 15 px right, which brings the cursor back to X=40.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        Static varXOffset As Single
        Static varYOffset As Single

        If e.Button = Windows.Forms.MouseButtons.None Then
            varXOffset = e.X
            varYOffset = e.Y
        Else
            Me.Left = Me.Left + (e.X - varXOffset)
            Me.Top = Me.Top + (e.Y - varYOffset)
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic as the title label, with its own static offsets so the two grab points don't
    ''' mix.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        Static varXOffset As Single
        Static varYOffset As Single

        If e.Button = Windows.Forms.MouseButtons.None Then
            varXOffset = e.X
            varYOffset = e.Y
        Else
            Me.Left = Me.Left + (e.X - varXOffset)
            Me.Top = Me.Top + (e.Y - varYOffset)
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
        ' Places the form below the main title bar, a third of the way into the leftover body
        ' height; with a 600 px body and a 300 px form it sits 100 px below the title.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Me.Height) / 3
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        ' The global flag decides which shared connection all of this form's queries use.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' On failure the form closes and Exit Sub skips Active_Load, so no query runs without a
        ' connection.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If Not vLoad Then
            Active_Load()
        End If
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Enter acts like Tab and moves to the next tab stop, wrapping at the end, except in the
        ' three named fields where Enter is left alone; Handled stops the Enter character from
        ' reaching the control.
        If e.KeyChar = Chr(13) Then
            If Me.ActiveControl.Name = "txtCPF" Then
                Exit Sub
            End If
            If Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            End If
            If Me.ActiveControl.Name = "txtLimiteCredito" Then
                Exit Sub
            End If

            Dim c As Control = sender
            c.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If


        If e.KeyChar = Chr(27) Then   'Esc
        End If

    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Up Then
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

    Private Sub Active_Load()
        ' The combo must be filled before Limpa_Tela, which selects "AN" in it and then runs the
        ' first query.
        btnACadastro.PN_Checked = True

        Carrega_cboSituacao()
        Limpa_Tela()

        vLoad = True
    End Sub

    Private Sub Carrega_cboSituacao()
        ' "T" and "AN" are values only Config_Where understands (no filter, and Aberta or
        ' Negociação); the other values equal the Fase text stored in the table and compared in
        ' Pinta_grdTarefas.
        cboSituacao.Items.Clear()
        cCombobox.AddItem(cboSituacao, "(Todos)", "T")
        cCombobox.AddItem(cboSituacao, "Aberta/Negociação", "AN")
        cCombobox.AddItem(cboSituacao, "Aberta", "Aberta")
        cCombobox.AddItem(cboSituacao, "Negociação", "Negociação")
        cCombobox.AddItem(cboSituacao, "Negada", "Negada")
        cCombobox.AddItem(cboSituacao, "Executada", "Executada")
        cCombobox.AddItem(cboSituacao, "Excluída", "Excluída")
    End Sub

    Private Sub Limpa_Tela()
        ' After the controls are reset, the phase filter returns to Aberta/Negociação before the
        ' grid reloads.
        cForms.Clear(Me)
        cCombobox.SetIndex(cboSituacao, "AN", -1)

        Atualiza_grdTarefas()
    End Sub

    Private Sub grdTarefas_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdTarefas.CellEndEdit
        Dim varI As Integer = e.RowIndex
        Dim varJ As Integer = e.ColumnIndex
        Dim vlNomeColuna As String = grdTarefas.Columns(varJ).Name


    End Sub

    Private Function Grava_Registro() As Boolean
        'Valida campos obrigatórios
        Grava_Registro = False
        If grdTarefas.Rows.Count <= 0 Then
            Exit Function
        End If

        Grava_Registro = True
    End Function

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Call Atualiza_grdTarefas()
    End Sub

    Private Function Config_Where() As String
        Dim vlWhere As String
        ' The first condition holds for any non-empty Id, so each optional filter below can simply
        ' begin with "And".
        vlWhere = "Where tarefa_cartao.Id <> '' "

        If cCombobox.GetValue(cboSituacao) <> "T" Then
            If cCombobox.GetValue(cboSituacao) <> "AN" Then
                vlWhere = vlWhere & "And tarefa_cartao.Fase = '" & cCombobox.GetValue(cboSituacao) & "' "
            Else
                vlWhere = vlWhere & "And (tarefa_cartao.Fase = 'Aberta' or tarefa_cartao.Fase = 'Negociação') "
            End If
        End If

        If txtDescricao.Text <> "" Then
            ' Backslashes are doubled before quotes so the added escapes aren't doubled again;
            ' O'Brien becomes O''Brien inside the LIKE pattern.
            vlWhere = vlWhere & "And tarefa_cartao.Descricao like '%" & Replace(Replace(txtDescricao.Text, "\", "\\"), "'", "''") & "%' "
        End If

        If dtPeDataInicio.Checked Then
            ' The two bounds cover whole days: with both pickers on the same day, the range runs
            ' from 00:00:00 to 23:59:59 of that day.
            vlWhere = vlWhere & "And tarefa_cartao.LembrarEm >= '" & cFormat.DataMySQL(dtPeDataInicio.Value) & " 00:00:00' "
        End If
        If dtPeDataFinal.Checked Then
            vlWhere = vlWhere & "And tarefa_cartao.LembrarEm <= '" & cFormat.DataMySQL(dtPeDataFinal.Value) & " 23:59:59' "
        End If

        Return vlWhere
    End Function

    Public Sub Atualiza_grdTarefas()
        ' Rows are cleared first so the grid holds only the new result set; the result is ordered
        ' by reminder time.
        grdTarefas.Rows.Clear()

        Dim vlWhere As String = Config_Where()

        vlWhere = vlWhere & "  Order by LembrarEm "

        Dim vlSQL As String = ""
        vlSQL = vlSQL & " "
        vlSQL = vlSQL & " "

        Dim vlstr As String
        vlstr = "Select tarefa_cartao.* "
        vlstr = vlstr & "From tarefa_cartao "
        vlstr = vlstr & vlSQL & vlWhere

        Dim vlDataT As DataTable = vlADOCom.FillTable(vlstr)

        ' Painting must follow the fill, because it reads the phase and date cells that the fill
        ' puts in.
        cGridview.Fill(grdTarefas, vlDataT, Nothing)
        Pinta_grdTarefas()

        lblTotal.Text = grdTarefas.Rows.Count & " atividade(s)."

    End Sub

    Private Sub Pinta_grdTarefas()
        ' Each row is coloured by phase (a deleted one fully red and struck out), then
        ' colcDataPraz is rewritten from the whole days between today and colcDataPrev.
        For varI As Integer = 0 To grdTarefas.Rows.Count - 1
            With grdTarefas.Rows(varI)
                Select Case .Cells("colcSituacao").FormattedValue
                    Case "Aberta"
                        .Cells("colcSituacao").Style.ForeColor = Color.SteelBlue
                    Case "Negociação"
                        .Cells("colcSituacao").Style.ForeColor = Color.DarkOrange
                    Case "Executada"
                        .Cells("colcSituacao").Style.ForeColor = Color.DarkGreen
                    Case "Excluída"
                        For varJ As Integer = 0 To grdTarefas.Columns.Count - 1
                            grdTarefas.Rows(varI).Cells(varJ).Style.ForeColor = Color.Firebrick
                            grdTarefas.Rows(varI).Cells(varJ).Style.Font = vlFonteExcluida
                        Next
                End Select

                .Cells("colcDataInc").Style.ForeColor = Color.DimGray

                .Cells("colcDataPrev").Style.ForeColor = Color.DimGray
                Dim vlDataPrev As Date = CDate(.Cells("colcDataPrev").FormattedValue)

                ' Today is cut to midnight first, so a task due later today counts as 0 days and
                ' not as a fraction.
                .Cells("colcDataPraz").Value = DateDiff(DateInterval.Day, CDate(Format(Date.Now, "dd/MM/yyyy")), vlDataPrev)
                ' A past date shows "Atrasado" while the task is still open (Aberta or
                ' Negociação). Otherwise the cell is left blank.
                If (.Cells("colcDataPraz").FormattedValue * 1 < 0) Then
                    If .Cells("colcSituacao").Value = "Aberta" Or .Cells("colcSituacao").Value = "Negociação" Then
                        .Cells("colcDataPraz").Value = "Atrasado"
                        .Cells("colcDataPraz").Style.ForeColor = Color.Firebrick
                    Else
                        .Cells("colcDataPraz").Value = ""
                    End If
                End If
                ' One day ahead becomes "Amanhã"; zero becomes "Hoje" below.
                If .Cells("colcDataPraz").FormattedValue = "1" Then
                    .Cells("colcDataPraz").Value = "Amanhã"
                    .Cells("colcDataPraz").Style.ForeColor = Color.SteelBlue
                Else
                    If .Cells("colcDataPraz").Value = "0" Then
                        .Cells("colcDataPraz").Value = "Hoje"
                        .Cells("colcDataPraz").Style.ForeColor = Color.Green
                    End If
                End If

                ' Only values of 2 or more are still numeric here, since negatives, 1 and 0 were
                ' replaced above; 5 becomes "5 dias".
                If IsNumeric(.Cells("colcDataPraz").FormattedValue) Then
                    .Cells("colcDataPraz").Value = .Cells("colcDataPraz").FormattedValue & " dias"
                End If
            End With
        Next

    End Sub

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        ' Both this button and btnVoltarG bring the user back to the first tab.
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnVoltarG_Click(sender As Object, e As EventArgs) Handles btnVoltarG.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    ''' <summary>
    ''' The text put back into colFData when an edited value doesn't turn into a valid date.
    ''' </summary>
    Private varValorAnteriorCell As String
    Private Sub grdFeriados_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdFeriados.CellEndEdit
        Dim vlColuna As Integer = e.ColumnIndex.ToString * 1
        Dim vlColunaNome As String = sender.Columns(vlColuna).Name
        'Grade verificação de feriados
        Dim vlLinha As Integer = sender.CurrentRow.Index    'Linha que esta sendo editada na grade...

        ' Only the date column is normalised through cFormat.Data; the grid is repainted after any
        ' edit so the weekday and colours follow the new date.
        If vlColunaNome = "colFData" Then
            sender.Rows(vlLinha).Cells("colFData").Value = cFormat.Data(sender.Rows(vlLinha).Cells("colFData").FormattedValue)
            If Not IsDate(sender.Rows(vlLinha).Cells("colFData").FormattedValue) Then
                sender.Rows(vlLinha).Cells("colFData").Value = cFormat.Data(varValorAnteriorCell)
            End If
        End If

        Pinta_grdFeriados()

    End Sub

    Private Sub grdFeriados_KeyDown(sender As Object, e As KeyEventArgs) Handles grdFeriados.KeyDown
        ' Delete removes the current row; any exception from Remove, such as when there is no
        ' current row, is caught and the grid is left unchanged.
        If e.KeyCode = Keys.Delete Then
            Try
                grdFeriados.Rows.Remove(grdFeriados.CurrentRow)
            Catch ex As Exception

            End Try

        End If

    End Sub

    Private Sub Pinta_grdFeriados()
        Dim vlStyle As New Font("Segoe UI", 12, FontStyle.Bold)
        For varI As Integer = 0 To grdFeriados.Rows.Count - 1
            ' Column 1 is always greyed; the date-based colours apply from column 2 onward and
            ' only to rows whose date parses.
            grdFeriados.Rows(varI).Cells(1).Style.BackColor = Color.WhiteSmoke
            grdFeriados.Rows(varI).Cells(1).Style.ForeColor = Color.Gray
            With grdFeriados.Rows(varI)
                If IsDate(.Cells("colFData").FormattedValue) Then
                    Dim vlData As Date = CDate(.Cells("colFData").FormattedValue)
                    .Cells("colfDS").Value = cFuncoes.Dia_SemanaStr(vlData)

                    ' A date earlier than now, including today at midnight, gets a light grey
                    ' background.
                    If vlData < Date.Now Then
                        For varJ As Integer = 2 To grdFeriados.Columns.Count - 1
                            grdFeriados.Rows(varI).Cells(varJ).Style.BackColor = Color.LightGray
                        Next
                    End If
                    ' The fixed-width year-month strings compare as text in calendar order, so a
                    ' later month turns red and the current or an earlier month turns black.
                    If Format(vlData, "yyyyMM") > Format(Date.Now, "yyyyMM") Then
                        For varJ As Integer = 2 To grdFeriados.Columns.Count - 1
                            grdFeriados.Rows(varI).Cells(varJ).Style.ForeColor = Color.Firebrick
                        Next
                    End If
                    If Format(vlData, "yyyyMM") <= Format(Date.Now, "yyyyMM") Then
                        For varJ As Integer = 2 To grdFeriados.Columns.Count - 1
                            grdFeriados.Rows(varI).Cells(varJ).Style.ForeColor = Color.Black
                        Next
                    End If

                End If
            End With
        Next

    End Sub

    Private Sub Atualiza_Tarefa(varSituacao As String)
        ' With no selected row nothing is updated or repainted.
        If IsNothing(grdTarefas.CurrentRow) Then
            Exit Sub
        End If

        Dim vlId As String = grdTarefas.CurrentRow.Cells("coltId").FormattedValue
        ' Permission is checked per action named "Tarefas." plus the phase, so each phase button
        ' can be allowed or denied separately.
        If cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Tarefas." & varSituacao, vgUsuario, vlADOCom) Then
            vlADOCom.Comando_SQL("Update tarefa_cartao Set Fase = '" & varSituacao & "' Where Id = '" & Replace(Replace(vlId, "\", "\\"), "'", "''") & "'", False)
            ' The grid cell is changed in place rather than re-queried, so the row stays visible
            ' even if it no longer matches the filter.
            grdTarefas.CurrentRow.Cells("colcSituacao").Value = varSituacao
            For Each vlCelula As DataGridViewCell In grdTarefas.CurrentRow.Cells
                ' Styles are cleared so red and strikeout from a previous "Excluída" don't stay
                ' after the row moves to another phase; the repaint then recolours every row and
                ' recomputes the due-day column.
                vlCelula.Style = Nothing
            Next

            Pinta_grdTarefas()
            ShowAlert("Atualizado com sucesso.", PNAlertType.Success, "")
        Else
            ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "Tarefas -> " & varSituacao)
        End If
    End Sub

    Private Sub btnAberta_Click(sender As Object, e As EventArgs) Handles btnAberta.Click
        ' Each button passes the exact Fase text that the filter and the painting compare against;
        ' "Excluída" only marks the task, and the row stays in the table.
        Atualiza_Tarefa("Aberta")
    End Sub
    Private Sub btnExecutada_Click(sender As Object, e As EventArgs) Handles btnExecutada.Click
        Atualiza_Tarefa("Executada")
    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        Atualiza_Tarefa("Excluída")
    End Sub

    Private Sub btnNegociacao_Click(sender As Object, e As EventArgs) Handles btnNegociacao.Click
        Atualiza_Tarefa("Negociação")
    End Sub
    Private Sub btnNegado_Click(sender As Object, e As EventArgs) Handles btnNegado.Click
        Atualiza_Tarefa("Negada")
    End Sub

End Class
