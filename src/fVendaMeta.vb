''' <summary>
''' A form that sets a monthly sales value, splits it among the active sellers, and saves that split
''' for the month chosen in dtDataMes. A second tab keeps the holiday list, which lowers the count
''' of working days. On the first activation it clears the screen, counts the month's working days
''' into lblDiaUteis and reloads any split already saved for that month. Distributing gives every
''' seller the same percentage, and editing a percentage recomputes that seller's monthly and daily
''' target from txtValor and lblDiaUteis. Every query runs through vlADOCom, which is chosen in Load
''' and reopened on each activation.
''' </summary>
Public Class fVendaMeta
    ''' <summary>
    ''' Set to True by Active_Load so the first-time setup runs on the first activation only, not
    ''' every time the form gets focus again.
    ''' </summary>
    Private vLoad As Boolean = False
    ''' <summary>
    ''' Set in Load to the web or the local database object, depending on varServidorWebBool.
    ''' </summary>
    Private vlADOCom As cBancoDados
    ''' <summary>
    ''' Written back into colFData by grdFeriados_CellEndEdit when the edited text is not a date.
    ''' </summary>
    Private varValorAnteriorCell As String

#Region "Movimentação da tela"

    ''' <summary>
    ''' Drags the form by its title label. While no button is held, the cursor position inside the
    ''' label is stored; while a button is held, the form moves by the offset from that stored
    ''' point. Static keeps the point between events.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        Static cur_X As Single
        Static cur_Y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            cur_X = e.X
            cur_Y = e.Y
        Else
            Me.Left = Me.Left + (e.X - cur_X)
            Me.Top = Me.Top + (e.Y - cur_Y)
        End If
    End Sub

    ''' <summary>
    ''' Same drag logic for the title panel, with its own Static pair, so dragging one control does
    ''' not disturb the other's stored point.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        Static cur_X As Single
        Static cur_Y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            cur_X = e.X
            cur_Y = e.Y
        Else
            Me.Left = Me.Left + (e.X - cur_X)
            Me.Top = Me.Top + (e.Y - cur_Y)
        End If
    End Sub
#End Region

#Region "Botões da Tela"
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

#End Region

#Region "Carrega - Mostra"
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form below fPrincipal's title panel, a third of the way down the free space
        ' of its body, and 20 pixels right of its fixed menu.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form gets focus, so the connection is opened again each
        ' time; on failure the form closes before Active_Load can run.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Aviso")
            Me.Close()
            Exit Sub
        End If
        If vLoad = False Then Active_Load()
    End Sub

#End Region

#Region "Entrada de dados na tela"

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        'Personalizar o enter para pular de campo
        If e.KeyChar = Chr(13) Then
            ' Enter acts like Tab except in these named fields, where the key is left to the
            ' control itself.
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            ' The handler is on the form, so sender is the form; SelectNextControl moves forward
            ' through tab stops, includes nested controls and wraps around, and Handled stops the
            ' default Enter handling.
            Dim c As Control = CType(sender, Control)
            c.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(Keys.Escape) Then
        End If
    End Sub


    Private Sub fMe_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub

#End Region

#Region "Sub e Funções"
    Private Sub Active_Load()
        'Executa antes de ativação do Form, depois que ele é carregado 1x
        btnACadastro.PN_Checked = True
        ' Clearing also counts the working days and reloads the saved split for the month.
        Limpa_Tela()
        vLoad = True
    End Sub

    Private Sub Limpa_Tela()
        ' Working days are computed before the grid reloads, so lblDiaUteis holds a number when
        ' distributing or editing divides by it.
        Call cForms.Clear(Me)

        Carrega_lblDiasUteis()
        Atualiza_grdVendaMeta()
    End Sub

#End Region


    Private Sub btnDistribuir_Click(sender As Object, e As EventArgs) Handles btnDistribuir.Click
        Preenche_grdVendaMeta()
    End Sub

    Private Sub Preenche_grdVendaMeta()
        grdVendaMeta.Rows.Clear()
        ' A non-numeric value falls back to "1,00"; CDbl then reads it with the current culture,
        ' so the comma is the decimal separator.
        If Not IsNumeric(txtValor.Text) Then txtValor.Text = "1,00"
        Dim varFiltro, varOrder As String
        varFiltro = "Where Vendedor = '1' and Ativo = '1' "
        varOrder = ""
        Dim varSQL As String = "Select * from usuarios "
        ' varOrder is empty, so the query ends up as "Select * from usuarios Where Vendedor = '1'
        ' and Ativo = '1' ".
        varSQL = varSQL & varOrder & varFiltro
        Dim varDt As DataTable = vlADOCom.FillTable(varSQL)

        Dim i As Integer
        Dim varParticipacao, varMetaMensal, varMetaDiaria As Double
        For i = 0 To varDt.Rows.Count - 1

            ' Every seller gets the same share. Example: 4 sellers, value 10000 and 25 working
            ' days give 25 percent, a monthly target of 25 * 100 = 2500 and a daily target of 2500
            ' / 25 = 100.
            varParticipacao = cFormat.Moeda(100 / varDt.Rows.Count, "", -1)
            varMetaMensal = cFormat.Moeda((varParticipacao * (CDbl(txtValor.Text) / 100)), "", -1)
            varMetaDiaria = cFormat.Moeda(varMetaMensal / lblDiaUteis.Text, "", -1)

            grdVendaMeta.Rows.Add()
            ' The grid was cleared above, so the row just added has index i.
            grdVendaMeta.Rows(i).Cells("colmId").Value = varDt.Rows(i).Item("Id")
            grdVendaMeta.Rows(i).Cells("colmVendedor").Value = varDt.Rows(i).Item("nome")
            grdVendaMeta.Rows(i).Cells("colmParticipacao").Value = varParticipacao
            grdVendaMeta.Rows(i).Cells("colmMetaMensal").Value = varMetaMensal
            grdVendaMeta.Rows(i).Cells("colmMetaDiaria").Value = varMetaDiaria

        Next

        Dim varData As DateTime
        ' lblData keeps the first day of the chosen month as text; Grava_Registro rebuilds it and
        ' reads it back.
        varData = New DateTime(dtDataMes.Value.Year, dtDataMes.Value.Month, 1)

        lblData.Text = varData

        Carrega_lblTotalPerc()

        Call cGridview.PaintReadOnly(grdVendaMeta, Nothing)

    End Sub

    ''' <summary>
    ''' Adds up the participation column and shows the total. Four rows of 25 give 100 and stay dark
    ''' green; changing one row to 30 gives 105, which turns red.
    ''' </summary>
    Private Sub Carrega_lblTotalPerc()
        Dim i As Integer
        Dim varVlrTotalPercentual As Double = 0

        For i = 0 To grdVendaMeta.Rows.Count - 1

            varVlrTotalPercentual = varVlrTotalPercentual + cFormat.Moeda(grdVendaMeta.Rows(i).Cells("colmParticipacao").FormattedValue, "0,00", -1)

        Next

        lblTotalPerc.Text = cFormat.Moeda(varVlrTotalPercentual, "", -1)

        ' Green is the default and is replaced by Firebrick whenever the total is not exactly 100.
        lblTotalPerc.ForeColor = Color.DarkGreen

        If (CDbl(lblTotalPerc.Text) = 100) Then
        Else
            lblTotalPerc.ForeColor = Color.Firebrick
        End If

    End Sub


    Private Sub dtDataMes_ValueChanged(sender As Object, e As EventArgs) Handles dtDataMes.ValueChanged
        Carrega_lblDiasUteis()
    End Sub

    ''' <summary>
    ''' Counts working days as the days of the month minus Sundays, minus the holidays in that month
    ''' that do not fall on a Sunday, so no day is subtracted twice. Saturdays count as working
    ''' days. Example: a 30-day month with 4 Sundays and one weekday holiday gives 25.
    ''' </summary>
    Private Sub Carrega_lblDiasUteis()
        Dim varFiltro As String
        ' Builds a year-month prefix such as "yyyy-MM" for the LIKE filter below, which expects
        ' the stored Data to begin with that prefix.
        varFiltro = CStr(dtDataMes.Value.Year) & "-" & Format(dtDataMes.Value.Month, "00")
        Dim varNumDiasMes As Integer = Date.DaysInMonth(dtDataMes.Value.Year, dtDataMes.Value.Month)
        Dim varNumDiasUteis As Integer = varNumDiasMes
        Dim i As Integer
        For i = 1 To varNumDiasMes
            Dim varDtData As New DateTime(dtDataMes.Value.Year, dtDataMes.Value.Month, i)
            If varDtData.DayOfWeek = DayOfWeek.Sunday Then
                varNumDiasUteis = varNumDiasUteis - 1
            End If
        Next
        Dim varWHERE, varOrder As String
        varWHERE = "Where Data like '" & varFiltro & "-%' "
        varOrder = ""
        Dim varSQL As String = "Select * from feriados "
        varSQL = varSQL & varOrder & varWHERE
        Dim varDt As DataTable = vlADOCom.FillTable(varSQL)
        For i = 0 To varDt.Rows.Count - 1
            If Not CDate(varDt.Rows(i).Item("Data")).DayOfWeek = DayOfWeek.Sunday Then
                varNumDiasUteis = varNumDiasUteis - 1
            End If
        Next

        lblDiaUteis.Text = varNumDiasUteis
    End Sub

    Private Sub grdVendaMeta_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdVendaMeta.CellEndEdit
        Dim varRInd As Integer = e.RowIndex
        Dim varCInd As Integer = e.ColumnIndex
        Dim varColNome As String = grdVendaMeta.Columns(varCInd).Name
        ' Only changes to the participation column trigger a recalculation.
        Select Case varColNome
            Case "colmParticipacao"
                Calcula_Metas(varRInd)
        End Select
    End Sub

    ''' <summary>
    ''' Reads the edited percentage back through cFormat.Moeda, recomputes the monthly and daily
    ''' targets the same way Preenche_grdVendaMeta does, and writes the parsed percentage back so
    ''' the cell holds the number that was used.
    ''' </summary>
    Private Sub Calcula_Metas(ByVal varRInd As Integer)

        Dim varParticipacao, varMetaMensal, varMetaDiaria As Double

        varParticipacao = cFormat.Moeda(grdVendaMeta.Rows(varRInd).Cells("colmParticipacao").FormattedValue, "0,00", -1)

        varMetaMensal = cFormat.Moeda(varParticipacao * (CDbl(txtValor.Text) / 100), "", -1)
        varMetaDiaria = cFormat.Moeda(varMetaMensal / lblDiaUteis.Text, "", -1)

        grdVendaMeta.Rows(varRInd).Cells("colmParticipacao").Value = varParticipacao
        grdVendaMeta.Rows(varRInd).Cells("colmMetaMensal").Value = varMetaMensal
        grdVendaMeta.Rows(varRInd).Cells("colmMetaDiaria").Value = varMetaDiaria

        Carrega_lblTotalPerc()
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        ' After a save, clearing the screen reloads the month from the database, so the grid shows
        ' what was stored.
        If Grava_Registro() Then
            mPNAlert.ShowAlert("Gravado com sucesso.", mPNAlert.PNAlertType.Success, "")
            Limpa_Tela()
        Else

        End If
    End Sub

    Private Function Grava_Registro() As Boolean
        ' With an empty grid nothing is written, and btnGravar does nothing.
        If Not grdVendaMeta.Rows.Count > 0 Then Return False

        Dim varData As DateTime
        varData = New DateTime(dtDataMes.Value.Year, dtDataMes.Value.Month, 1)
        lblData.Text = varData

        ' Looks up the month's header row by date. UpdateRow then saves it, and GetRowID supplies
        ' the Id that the seller rows store in Id_Referencia.
        Dim vRow As DataRow = vlADOCom.FindRow("vendametageral", "Data = '" & cFormat.DataMySQL(CDate(lblData.Text)) & "'")

        vRow.Item("Data") = lblData.Text
        vRow.Item("Valor") = txtValor.Text
        vlADOCom.UpdateRow(Nothing)
        Dim varId As Integer = vlADOCom.GetRowID()

        ' Removing the month's seller rows before inserting means saving a month again replaces
        ' its split instead of adding to it.
        Dim varDelete As String = "Delete from vendametavendedor Where Data = '" & cFormat.DataMySQL(CDate(lblData.Text)) & "'"
        vlADOCom.Comando_SQL(varDelete, False)

        Dim i As Integer
        For i = 0 To grdVendaMeta.Rows.Count - 1
            ' One row is inserted per grid line; only the daily target is stored, and the monthly
            ' target is recomputed when the month loads.
            vRow = vlADOCom.FindRow("vendametavendedor", "Id = 'New'")

            vRow.Item("Id_Referencia") = varId
            vRow.Item("Data") = lblData.Text
            vRow.Item("Participacao") = grdVendaMeta.Rows(i).Cells("colmParticipacao").FormattedValue
            vRow.Item("MetaDiaria") = grdVendaMeta.Rows(i).Cells("colmMetaDiaria").FormattedValue
            vRow.Item("IdVendedor") = cFormat.Digito3(grdVendaMeta.Rows(i).Cells("colmId").FormattedValue)
            vlADOCom.UpdateRow(Nothing)
        Next

        Return True

    End Function

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Atualiza_grdVendaMeta()
        Procura_Feriados()
    End Sub

    Private Sub Atualiza_grdVendaMeta()
        grdVendaMeta.Rows.Clear()

        Dim varData As DateTime
        ' Loads the month chosen in dtDataMes.
        varData = New DateTime(dtDataMes.Value.Year, dtDataMes.Value.Month, 1)
        Dim vRow As DataRow = vlADOCom.FindRow("vendametageral", "Data = '" & cFormat.DataMySQL(varData) & "'")
        ' When no header exists for the month, the grid stays empty and txtValor keeps its current
        ' text.
        If Not vlADOCom.vIDNew Then
            txtValor.Text = cFormat.Moeda(vRow.Item("Valor"), "", -1)
            Dim Id As Integer = vRow.Item("Id")

            Dim varWHERE, varJoin, varSQL As String
            varWHERE = "Where vendametavendedor.Id_Referencia = '" & Id & "' Order by usuarios.nome"
            ' A Left Join keeps seller rows whose user record is missing; they load with an empty
            ' name.
            varJoin = "Left Join usuarios On usuarios.Id = vendametavendedor.IdVendedor "
            varSQL = "Select vendametavendedor.*, usuarios.nome As 'NomeVendedor' From vendametavendedor "
            varSQL = varSQL & varJoin & varWHERE
            Dim varDt As DataTable = vlADOCom.FillTable(varSQL)
            For i As Integer = 0 To varDt.Rows.Count - 1
                Dim varRow As DataRow = varDt.Rows(i)
                grdVendaMeta.Rows.Add()
                grdVendaMeta.Rows(i).Cells("colmId").Value = varRow("IdVendedor")
                grdVendaMeta.Rows(i).Cells("colmVendedor").Value = varRow("NomeVendedor")
                grdVendaMeta.Rows(i).Cells("colmParticipacao").Value = varRow("Participacao")
                grdVendaMeta.Rows(i).Cells("colmMetaDiaria").Value = cFormat.Moeda(varRow("MetaDiaria").ToString, "0,00", -1)
                ' The monthly target is not stored; it is rebuilt from participation and txtValor.
                ' For example, 25 percent of 10000 gives 2500.
                grdVendaMeta.Rows(i).Cells("colmMetaMensal").Value = cFormat.Moeda(varRow("Participacao") * (CDbl(txtValor.Text) / 100), "", -1)
            Next

            Carrega_lblTotalPerc()
        End If
        Call cGridview.PaintReadOnly(grdVendaMeta, Nothing)
    End Sub

    Private Sub btnFeriado_Click(sender As Object, e As EventArgs) Handles btnFeriado.Click

        ' Switches to the holiday tab and loads the holidays from the chosen month onward.
        tabAbas.SelectedTab = TabPage2
        Procura_Feriados()

    End Sub

    Private Sub Procura_Feriados()
        Dim varWHERE As String
        ' The lower bound is the first day of the chosen month and there is no upper bound, so
        ' holidays in later months are listed too.
        varWHERE = "Where Data >= '" & cFormat.DataMySQL(cFuncoes.Data_MesIni(dtDataMes.Value)) & "' "
        Dim varSQL As String = "Select * From feriados " & varWHERE & " Order by Data"
        Dim varDt As DataTable = vlADOCom.FillTable(varSQL)

        Call cGridview.Fill(grdFeriados, varDt, Nothing)

        Pinta_grdFeriados()
    End Sub

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnVoltarG_Click(sender As Object, e As EventArgs) Handles btnVoltarG.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub grdFeriados_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdFeriados.CellEndEdit
        ' sender is the holiday grid, used through late binding.
        Dim varColIndex As Integer = e.ColumnIndex.ToString * 1
        Dim varColnome As String = sender.Columns(varColIndex).Name
        Dim varRowIndex As Integer = sender.CurrentRow.Index

        If varColnome = "colFData" Then
            ' The edited date is reformatted by cFormat.Data; if the result is not a date, the
            ' stored previous value is put back.
            sender.Rows(varRowIndex).Cells("colFData").Value = cFormat.Data(sender.Rows(varRowIndex).Cells("colFData").FormattedValue)
            If Not IsDate(sender.Rows(varRowIndex).Cells("colFData").FormattedValue) Then
                sender.Rows(varRowIndex).Cells("colFData").Value = cFormat.Data(varValorAnteriorCell)
            End If
        End If

        Pinta_grdFeriados()
    End Sub

    ''' <summary>
    ''' Deletes every holiday from the chosen month's start onward, the same range Procura_Feriados
    ''' loads, then inserts each grid row that has a valid date. Rows removed with the Delete key
    ''' therefore disappear from the table too.
    ''' </summary>
    Private Sub btnSalvarFer_Click(sender As Object, e As EventArgs) Handles btnSalvarFer.Click
        Dim varWHERE As String
        varWHERE = "Where Data >= '" & cFormat.DataMySQL(cFuncoes.Data_MesIni(dtDataMes.Value)) & "' "
        vlADOCom.Comando_SQL("Delete from feriados " & varWHERE, False)
        For i As Integer = 0 To grdFeriados.Rows.Count - 1
            If IsDate(grdFeriados.Rows(i).Cells("colFData").FormattedValue) Then
                Dim vRow As DataRow = vlADOCom.FindRow("Feriados", "Data = '" & grdFeriados.Rows(i).Cells("colFData").FormattedValue & "'")
                vRow.Item("Data") = grdFeriados.Rows(i).Cells("colFData").FormattedValue
                vRow.Item("Descricao") = grdFeriados.Rows(i).Cells("colfDescricao").FormattedValue
                vlADOCom.UpdateRow(Nothing)
                ' The alert and the working-day recount run once for each saved row.
                mPNAlert.ShowAlert("Feriado gravado", mPNAlert.PNAlertType.Success, "")
                Carrega_lblDiasUteis()
            End If
        Next
    End Sub

    Private Sub grdFeriados_KeyDown(sender As Object, e As KeyEventArgs) Handles grdFeriados.KeyDown
        If e.KeyCode = Keys.Delete Then
            Try
                ' Errors are swallowed, for example when the current row is the grid's uncommitted
                ' new row, which cannot be removed.
                grdFeriados.Rows.Remove(grdFeriados.CurrentRow)
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills in the weekday for each valid date and colours the rows: past dates get a light gray
    ''' background, later months get red text, and the current or earlier months get black text.
    ''' Column 1 is always shaded gray.
    ''' </summary>
    Private Sub Pinta_grdFeriados()
        Dim mFont As New System.Drawing.Font("Segoe UI", 12, FontStyle.Bold)
        For lRow As Integer = 0 To grdFeriados.Rows.Count - 1
            grdFeriados.Rows(lRow).Cells(1).Style.BackColor = Color.WhiteSmoke
            grdFeriados.Rows(lRow).Cells(1).Style.ForeColor = Color.Gray

            If IsDate(grdFeriados.Rows(lRow).Cells("colFData").FormattedValue) Then
                Dim varData As Date = CDate(grdFeriados.Rows(lRow).Cells("colFData").FormattedValue)
                grdFeriados.Rows(lRow).Cells("colfDS").Value = cFuncoes.Dia_SemanaStr(varData)

                ' Dates earlier than now, including earlier today, get a light gray background
                ' from column 2 onward.
                If varData < Date.Now Then
                    For lCol = 2 To grdFeriados.Columns.Count - 1
                        grdFeriados.Rows(lRow).Cells(lCol).Style.BackColor = Color.LightGray
                    Next
                End If


                ' Comparing "yyyyMM" strings orders the months correctly because the width is
                ' fixed. This test and the one after it are exact opposites, so each row ends up
                ' either red or black.
                If Format(varData, "yyyyMM") > Format(Date.Now, "yyyyMM") Then
                    For lCol = 2 To grdFeriados.Columns.Count - 1
                        grdFeriados.Rows(lRow).Cells(lCol).Style.ForeColor = Color.Firebrick
                    Next
                End If
                If Not Format(varData, "yyyyMM") > Format(Date.Now, "yyyyMM") Then
                    For lCol = 2 To grdFeriados.Columns.Count - 1
                        grdFeriados.Rows(lRow).Cells(lCol).Style.ForeColor = Color.Black
                    Next
                End If

            End If

        Next
    End Sub
End Class
