''' <summary>
''' Dashboard panel for the logged-in seller: per-seller sales goals in a daily and a monthly grid,
''' plus tiles for overdue receivables, open tasks due within a week, and "Venda Reserva"
''' operations. On the first activation with a working connection, Active_Load runs Atualiza_Geral.
''' It opens a tiny hidden fConsultaOperacoes (vConsVendas), sets its filters, calls its fill
''' methods, copies the resulting grids and labels, then closes it. Preenche_grdVendaMetas merges
''' the per-seller totals into the goal grids and appends a total row; Pinta_grdMetas then drops
''' empty rows, computes shortfalls and colours cells. Colours captured at Load are restored when a
''' tile has data and replaced by light grey when it is zero. Clicking a tile opens the full query
''' form with the same filters.
''' </summary>
Public Class fBodyVendas
    ''' <summary>
    ''' Set to True only after a complete load. Activated reloads only while it is False, so
    ''' returning to the form does not re-query; btnAtualizar forces a refresh.
    ''' </summary>
    Dim vLoad As Boolean = False
    Dim vlADOCom As cBancoDados
    ''' <summary>
    ''' Re-entrancy guard for Active_Load: the DoEvents calls in Atualiza_Geral can dispatch other
    ''' events to this form while a load is still running.
    ''' </summary>
    Dim vCarregando As Boolean = False
    ''' <summary>
    ''' Design-time colours, captured once in Load, so the tiles can switch back from light grey
    ''' when their count becomes non-zero again.
    ''' </summary>
    Dim vCorTRVencidas, vCorQtdReceber, vCorValorReceber, vCorPnlCRec, vCorQtdCond, vCorValorCond, vCorPnlCond As Color

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Esta tela é apresentada como IMDI e sem borda
        Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Height) / 3)
        Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        ' Every query on this screen goes through this one connection object, picked from the web
        ' or local global by the flag.
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

        ' Must run before any refresh recolours these controls, or the grey would be captured as
        ' the "normal" colour.
        vCorTRVencidas = LblTRVencidas.ForeColor
        vCorQtdReceber = lblQtdReceberVencidas.ForeColor
        vCorValorReceber = lblValorReceberVencidas.ForeColor
        vCorPnlCRec = pnlCRec.BackColor
        vCorQtdCond = lblQtdCondicional.ForeColor
        vCorValorCond = lblValorCondicional.ForeColor
        vCorPnlCond = pnlCond.BackColor
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' The connection is opened on every activation; if it fails, the form closes before any
        ' query runs.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If vLoad = False Then
            Active_Load()
        End If
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        ' Enter acts like Tab (forward, tab stops only, nested, wrapping), except in the three
        ' named fields, where Enter is left to the control. Handled stops the key from reaching
        ' the control.
        If e.KeyChar = vbCr Then
            If ActiveControl.Name = "txtCPF" Then Exit Sub
            If ActiveControl.Name = "txtObservacao" Then Exit Sub
            If ActiveControl.Name = "txtLimiteCredito" Then Exit Sub

            Dim cMe As Control = CType(sender, Control)
            cMe.SelectNextControl(ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        'Apertou o ESC
        If e.KeyChar = Chr(Keys.Escape) Then
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        ' Up arrow sends Shift+Tab to move focus backwards, except in the observation box and the
        ' contacts grid, where Up keeps its normal meaning.
        If e.KeyCode = Keys.Up Then
            If ActiveControl.Name = "txtObservacao" Then Exit Sub
            If ActiveControl.Name = "grdContatos" Then Exit Sub

            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        'Apertou o F1
        If e.KeyCode = Keys.F1 Then
        End If

    End Sub

    'ROTINAS INTERNAS
    Private Sub Active_Load()
        If vCarregando Then Exit Sub
        vCarregando = True
        Try
            ' If Atualiza_Geral throws, the next two lines are skipped and vLoad stays False, so
            ' the next activation tries the full load again.
            Atualiza_Geral()

            Limpa_Tela()

            vLoad = True
        Finally
            ' Releases the guard even when loading fails, so later activations are not blocked.
            vCarregando = False
        End Try
    End Sub
    Private Sub Limpa_Tela()
        Call mForms.cForms.Clear(Me)
    End Sub

    ''' <summary>
    ''' Hidden query form borrowed by the Atualiza_* methods. A new instance is created on each
    ''' Atualiza_Geral and closed at its end, so it is usable only during one refresh.
    ''' </summary>
    Dim vConsVendas As New fConsultaOperacoes
    Public Sub Atualiza_Geral()
        'Cria um form de Vendas para utilizar como BD de consultas
        vConsVendas = New fConsultaOperacoes
        ' Shown at 5×5 pixels at the origin and then hidden, so its Load logic runs before its
        ' methods are called while barely being visible. The DoEvents calls let the show and hide
        ' be processed.
        vConsVendas.Width = 5
        vConsVendas.Height = 5
        vConsVendas.Top = 0
        vConsVendas.Left = 0
        System.Windows.Forms.Application.DoEvents()
        vConsVendas.Show()
        System.Windows.Forms.Application.DoEvents()
        vConsVendas.Visible = False
        System.Windows.Forms.Application.DoEvents()

        ' Goals come first, then receivables, tasks and reserved sales. Only errors from
        ' Atualiza_Condicional are swallowed; any other exception skips the remaining steps and
        ' propagates after the Finally closes vConsVendas.
        Try
            Call Preenche_grdVendaMetas()
            Call Atualiza_ReceberVencidas()
            Call Atualiza_Tarefas()
            Try
                Call Atualiza_Condicional()
            Catch ex As Exception

            End Try

        Finally
            vConsVendas.Close()
        End Try
    End Sub
    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        ' The button is hidden while the refresh runs, so it cannot be clicked again, and restored
        ' in Finally.
        btnAtualizar.Visible = False
        Try
            ' Before refreshing, gives each internal-operation item with a blank CodigoVendedor
            ' the seller of its header. The header Id is the part of Id_Referencia from the 5th
            ' character on (SUBSTR is 1-based), e.g. 'ABCD123' gives '123'.
            vlADOCom.Comando_SQL("Update opinternai Left Join opinternac On opinternac.Id = SUBSTR(opinternai.Id_Referencia, 5) SET opinternai.codigovendedor = opinternac.CodigoVendedor WHERE opinternai.CodigoVendedor = '' ", False)
            Atualiza_Geral()
        Finally
            btnAtualizar.Visible = True
        End Try
    End Sub
    Private Sub Atualiza_Condicional()
        With vConsVendas
            ' Filters the hidden form to reserved sales for the current user with both date bounds
            ' unchecked, fills its grid, then copies its quantity and total labels. The quantity
            ' goes through cFormat.Somente_Numero; the value is copied as is.
            mForms.cCombobox.SetIndex(.cboTipo, "Venda Reserva", -1)
        End With
        vConsVendas.txtVendedor.Text = vgUsuario.Codigo
        vConsVendas.Procura_Vendedor()
        vConsVendas.dtODataInicio.Checked = False
        vConsVendas.dtODataFinal.Checked = False
        vConsVendas.Preenche_grdOperacoes()
        lblQtdCondicional.Text = cFormat.Somente_Numero(vConsVendas.lblQtdOp.Text, "")
        lblValorCondicional.Text = vConsVendas.lblValorTotalOp.Text

        ' If the quantity is not numeric, the colours are left as they were. Zero greys out the
        ' tile; anything else restores the captured colours.
        If IsNumeric(lblQtdCondicional.Text) Then
            If lblQtdCondicional.Text * 1 = 0 Then
                lblQtdCondicional.ForeColor = Color.LightGray
                lblValorCondicional.ForeColor = Color.LightGray

                pnlCond.BackColor = Color.LightGray
            Else
                lblQtdCondicional.ForeColor = vCorQtdCond
                lblValorCondicional.ForeColor = vCorValorCond

                pnlCond.BackColor = vCorPnlCond
            End If
        End If
    End Sub
    Private Sub Atualiza_Tarefas()
        Dim vSQL As String

        ' Open tasks whose LembrarEm is at most 7 days ahead, with no lower bound, so overdue
        ' reminders are counted too. The query is not filtered by user.
        vSQL = "Where tarefa_cartao.Id <> '' "
        vSQL += "And tarefa_cartao.Fase = 'Aberta' "
        vSQL += "And tarefa_cartao.LembrarEm <= '" & cFormat.DataMySQL(Date.Now.AddDays(7)) & "' "
        vSQL += "  Order by LembrarEm "

        ' The join part is only spaces, so the query reads tarefa_cartao alone. Only the row count
        ' is used, so Order by does not affect the result.
        Dim vSQLInner As String = " "
        vSQLInner += " "

        Dim vSQL2 As String = "Select tarefa_cartao.* "
        vSQL2 += "From tarefa_cartao "
        vSQL2 += vSQLInner
        vSQL2 += vSQL

        Dim i As DataTable = vlADOCom.FillTable(vSQL2)

        lblTarefas.Text = i.Rows.Count
    End Sub

    Private Sub Atualiza_ReceberVencidas()
        'Soma o atraso
        Dim vDataInicio As String = cFormat.DataMySQL(Date.Now.AddYears(-1)) & " 00:00:00"
        Dim vDataFinal As String = cFormat.DataMySQL(Date.Now.AddDays(-1)) & " 23:59:59"

        Dim vSQL As String = ""
        ' Restricts the query to receivables whose Responsavel is the current user. Backslashes
        ' and single quotes in the code are doubled so the value stays inside the SQL string
        ' literal.
        vSQL += "Where contas_rp.Id <> '' and contas_rp.Responsavel = '" & Replace(Replace(vgUsuario.Codigo, "\", "\\"), "'", "''") & "' "
        vSQL += "And Vencimento >= '" & vDataInicio & "' "
        vSQL += "And Vencimento <= '" & vDataFinal & "' "
        vSQL += "And contas_rp.Situacao = '00' "
        vSQL += "And contas_rp.TipoRP = 'R' "
        ' This condition on the joined table also drops receivables with no matching client, so
        ' the Left Join keeps only rows with an active client.
        vSQL += "And clientes.Ativo = '1' "

        Dim vSQLInner = ""
        vSQLInner += "Left Join clientes On clientes.Codigo = contas_rp.CodigoParticipante "

        Dim vSQL2 As String = ""
        ' An aggregate without Group by returns exactly one row. With no matches, Count is 0 and
        ' Sum is NULL, so Valor.ToString yields an empty string.
        vSQL2 += "Select Count(contas_rp.Id) As ReceberVencidas, Sum(ValorParcela) as Valor "
        vSQL2 += "From contas_rp "
        vSQL2 += vSQLInner
        vSQL2 += vSQL

        Dim iReceberVencidas As DataTable = vlADOCom.FillTable(vSQL2)

        ' Rows(0) always exists for this aggregate query. If FillTable returns Nothing, the labels
        ' keep their previous text.
        If Not IsNothing(iReceberVencidas) Then
            lblQtdReceberVencidas.Text = iReceberVencidas.Rows(0).Item("ReceberVencidas").ToString
            lblValorReceberVencidas.Text = cFormat.Moeda(iReceberVencidas.Rows(0).Item("Valor").ToString, "0,00", -1)
        End If

        ' Compares the text exactly with "0", the Count value formatted by ToString.
        If Me.lblQtdReceberVencidas.Text = "0" Then
            Me.LblTRVencidas.ForeColor = Color.LightGray
            Me.lblQtdReceberVencidas.ForeColor = Color.LightGray
            Me.lblValorReceberVencidas.ForeColor = Color.LightGray

            pnlCRec.BackColor = Color.LightGray
        Else
            Me.LblTRVencidas.ForeColor = vCorTRVencidas
            Me.lblQtdReceberVencidas.ForeColor = vCorQtdReceber
            Me.lblValorReceberVencidas.ForeColor = vCorValorReceber

            pnlCRec.BackColor = vCorPnlCRec
        End If

    End Sub

    Private Sub Preenche_grdVendaMetas()
        ' The goal month is the month of dtFatDataInicio. The overall goal row is looked up by
        ' that month's first day.
        Dim vDataRef As Date = cFuncoes.Data_MesIni(dtFatDataInicio.Value)
        Dim iVendaDia As DataRow = vlADOCom.FindRow("vendametageral", "Data = '" & cFormat.DataMySQL(vDataRef) & "'")
        Dim vValorMeta As Double = 0
        'Ajuta os campos
        If vlADOCom.vIDNew = False And Not IsNothing(iVendaDia) Then
            Dim vIDVendaMeta As Integer = iVendaDia.Item("Id")
            vValorMeta = iVendaDia.Item("Valor").ToString

            ' Each seller's goal row points at the overall goal through Id_Referencia. The same
            ' table fills both grids, sorted by user name.
            Dim vSQLWhere = "Where vendametavendedor.Id_Referencia = '" & vIDVendaMeta & "' Order by usuarios.nome"
            Dim vSQLInner = "Left Join usuarios On usuarios.Id = vendametavendedor.IdVendedor "

            Dim vSQL As String = "Select vendametavendedor.*, usuarios.nome As 'NomeVendedor' From vendametavendedor "
            vSQL = vSQL & vSQLInner & vSQLWhere
            Dim i As DataTable = vlADOCom.FillTable(vSQL)

            Call mForms.cGridview.Fill(grdVendaDiario, i, Nothing)
            Call mForms.cGridview.AlinhaTitulos(grdVendaDiario, New Padding(0, 0, 20, 0))

            Call mForms.cGridview.Fill(grdVendaMes, i, Nothing)
            Call mForms.cGridview.AlinhaTitulos(grdVendaMes, New Padding(0, 0, 20, 0))

            If grdVendaDiario.Rows.Count > 0 Then
                ' Each grid is sized to fit its rows plus a header margin, and the monthly grid is
                ' placed directly below the daily one. For example, 5 rows of 22 pixels give a
                ' daily grid of 144 pixels.
                grdVendaDiario.Height = (grdVendaDiario.Rows(0).Height * grdVendaDiario.Rows.Count) + 34
                grdVendaMes.Height = (grdVendaMes.Rows(0).Height * grdVendaMes.Rows.Count) + 40
                grdVendaMes.Top = grdVendaDiario.Top + grdVendaDiario.Height
            End If
        Else
            Exit Sub
        End If
        ' Without OpInternas.Consultar the hidden query screen closes itself: only the goals show.
        If vConsVendas.IsDisposed Then Exit Sub

        With vConsVendas
            'Preenche a lista de vendedores porém na tela em segundo plano
            mForms.cCombobox.SetIndex(.cboTipo, "VND", -1)
        End With


        vConsVendas.Preenche_grdVendedores()

        ' Outer loop over seller totals, inner loop over goal rows. Goals are summed only on the
        ' first outer pass, so each goal is counted once. With no seller rows, vSomaMeta stays 0.
        Dim vSomaMeta As Double = 0
        For i = 0 To vConsVendas.grdVendedores.Rows.Count - 1
            For j = 0 To grdVendaDiario.Rows.Count - 1
                If i = 0 Then
                    vSomaMeta += grdVendaDiario.Rows(j).Cells("colmMetaDiaria").FormattedValue * 1
                End If

                'Faz a comparação para juntar as informaçoes
                Dim vIDGridAtu As String = vConsVendas.grdVendedores.Rows(i).Cells("vCodVendedor").FormattedValue
                ' A goal row receives a seller's figures only when both ids are numeric and equal.
                ' Non-numeric codes, such as a totals line, never match.
                If IsNumeric(vIDGridAtu) Then
                    If grdVendaDiario.Rows(j).Cells("colmId").FormattedValue * 1 = vIDGridAtu * 1 Then
                        grdVendaDiario.Rows(j).Cells("colmVendaDiaria").Value = vConsVendas.grdVendedores.Rows(i).Cells("vTotalVendas").FormattedValue
                        grdVendaDiario.Rows(j).Cells("colmTicket").Value = vConsVendas.grdVendedores.Rows(i).Cells("vTicketMedio").FormattedValue
                        grdVendaDiario.Rows(j).Cells("colmItemAdicional").Value = vConsVendas.grdVendedores.Rows(i).Cells("vQtdItensAd").FormattedValue
                        grdVendaDiario.Rows(j).Cells("colmValorAdicional").Value = vConsVendas.grdVendedores.Rows(i).Cells("vTotalItensAd").FormattedValue

                        Dim vTotPercAdi As Double = 0
                        If IsNumeric(grdVendaDiario.Rows(j).Cells("colmValorAdicional").FormattedValue) Then
                            ' Add-on share of sales. For example, 150 added on 1000 sold gives
                            ' 0.15, displayed as 15.0% with the culture's decimal separator.
                            vTotPercAdi = grdVendaDiario.Rows(j).Cells("colmValorAdicional").FormattedValue * 1 / grdVendaDiario.Rows(j).Cells("colmVendaDiaria").FormattedValue

                            grdVendaDiario.Rows(j).Cells("colmPercAdicional").Value = Format(vTotPercAdi * 100, "0.0") & "%"
                        End If


                    End If
                End If
            Next
        Next

        'add o total do dia
        grdVendaDiario.Rows.Add()
        ' The appended total row takes the summed goal, and its other figures come from the last
        ' row of grdVendedores, which the code treats as that grid's totals line.
        Dim vLin As Integer = grdVendaDiario.Rows.Count - 1
        Dim vLinVend As Integer = vConsVendas.grdVendedores.Rows.Count - 1
        grdVendaDiario.Rows(vLin).Cells("colmMetaDiaria").Value = cFormat.Moeda(CStr(vSomaMeta), "", -1)
        grdVendaDiario.Rows(vLin).Cells("colmVendaDiaria").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vTotalVendas").FormattedValue
        grdVendaDiario.Rows(vLin).Cells("colmTicket").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vTicketMedio").FormattedValue
        grdVendaDiario.Rows(vLin).Cells("colmItemAdicional").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vQtdItensAd").FormattedValue
        grdVendaDiario.Rows(vLin).Cells("colmValorAdicional").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vTotalItensAd").FormattedValue
        grdVendaDiario.Rows(vLin).Cells("colmVendedor").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vNomeVendedor").FormattedValue

        'Na sequencia preenche as metas mensais
        vConsVendas.dtODataInicio.Value = cFuncoes.Data_MesIni(dtFatDataInicio.Value)
        vConsVendas.dtODataFinal.Value = cFuncoes.Data_MesFim(dtFatDataInicio.Value)

        vConsVendas.Preenche_grdVendedores()

        vSomaMeta = 0
        For i = 0 To vConsVendas.grdVendedores.Rows.Count - 1
            For j = 0 To grdVendaMes.Rows.Count - 1

                If i = 0 Then
                    Dim vParticip As Double = 0
                    If IsNumeric(grdVendaMes.Rows(j).Cells("colmesParticipacao").FormattedValue) Then
                        vParticip = grdVendaMes.Rows(j).Cells("colmesParticipacao").FormattedValue
                    End If

                    ' Monthly goal = participation % × overall goal / 100, rounded through
                    ' cFormat.Moeda. For example, 12.5 × 80000 / 100 = 10000.
                    Dim vMetaMensal As Double = cFormat.Moeda(CStr(vParticip * (vValorMeta / 100)), "", -1)
                    grdVendaMes.Rows(j).Cells("colmesMetaMes").Value = cFormat.Moeda(CStr(vMetaMensal), "", -1)
                    vSomaMeta += grdVendaMes.Rows(j).Cells("colmesMetaMes").FormattedValue * 1
                End If

                Dim vIDGridAtu As String = vConsVendas.grdVendedores.Rows(i).Cells("vCodVendedor").FormattedValue
                If IsNumeric(vIDGridAtu) Then
                    If grdVendaMes.Rows(j).Cells("colmesId").FormattedValue * 1 = vIDGridAtu * 1 Then
                        grdVendaMes.Rows(j).Cells("colmesVendaMes").Value = vConsVendas.grdVendedores.Rows(i).Cells("vTotalVendas").FormattedValue
                        grdVendaMes.Rows(j).Cells("colmesTicket").Value = vConsVendas.grdVendedores.Rows(i).Cells("vTicketMedio").FormattedValue
                        grdVendaMes.Rows(j).Cells("colmesItemAdicional").Value = vConsVendas.grdVendedores.Rows(i).Cells("vQtdItensAd").FormattedValue
                        grdVendaMes.Rows(j).Cells("colmesValorAdicional").Value = vConsVendas.grdVendedores.Rows(i).Cells("vTotalItensAd").FormattedValue

                        Dim vTotPercAdi As Double = 0
                        If IsNumeric(grdVendaMes.Rows(j).Cells("colmesValorAdicional").FormattedValue) Then
                            vTotPercAdi = grdVendaMes.Rows(j).Cells("colmesValorAdicional").FormattedValue * 1 / grdVendaMes.Rows(j).Cells("colmesVendaMes").FormattedValue

                            grdVendaMes.Rows(j).Cells("colmesPercAdicional").Value = Format(vTotPercAdi * 100, "0.0") & "%"
                        End If
                    End If
                End If
            Next
        Next

        'add o total do dia
        grdVendaMes.Rows.Add()
        ' Same totals row as in the daily grid, built from the month-wide figures.
        vLin = grdVendaMes.Rows.Count - 1
        vLinVend = vConsVendas.grdVendedores.Rows.Count - 1
        grdVendaMes.Rows(vLin).Cells("colmesMetaMes").Value = cFormat.Moeda(CStr(vSomaMeta), "", -1)
        grdVendaMes.Rows(vLin).Cells("colmesVendaMes").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vTotalVendas").FormattedValue
        grdVendaMes.Rows(vLin).Cells("colmesTicket").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vTicketMedio").FormattedValue
        grdVendaMes.Rows(vLin).Cells("colmesItemAdicional").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vQtdItensAd").FormattedValue
        grdVendaMes.Rows(vLin).Cells("colmesValorAdicional").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vTotalItensAd").FormattedValue
        grdVendaMes.Rows(vLin).Cells("colmesVendedor").Value = vConsVendas.grdVendedores.Rows(vLinVend).Cells("vNomeVendedor").FormattedValue

        '-----------------
        Call Pinta_grdMetas()
    End Sub
    Private Sub Pinta_grdMetas()
        Dim vDataRef As Date = cFuncoes.Data_MesIni(dtFatDataInicio.Value)
        Dim vMesAtual As Boolean = True
        ' Working days are counted only when the selected month is the current calendar month.
        If Format(vDataRef, "yyyyMM") <> Format(Date.Now, "yyyyMM") Then
            vMesAtual = False
        End If

        Dim iDiasUteisCorridos As Integer = 0
        If vMesAtual Then
            ' Counts days from the 1st up to today, excluding Sundays. vDataRef is midnight of the
            ' 1st, so index Day is tomorrow and stops the loop. For example, if today is Saturday
            ' the 9th and the 1st was a Friday, there are 9 days and 1 Sunday, giving 8.
            For i = 0 To Date.Now.Day
                If vDataRef.AddDays(i) > Date.Now Then
                    'Achou o dia de hoje
                    Exit For
                End If

                If vDataRef.AddDays(i).DayOfWeek <> DayOfWeek.Sunday Then
                    iDiasUteisCorridos += 1
                    Continue For
                End If


            Next

            ' Holidays this month up to today. MySQL's DAYOFWEEK 1 is Sunday, so Sunday holidays
            ' are excluded here and not subtracted twice.
            Dim vSQLWhere = "Where Data <= '" & cFormat.DataMySQL(Date.Now) & "' and Data like '%" & Format(Date.Now.Year, "0000") & "-" & Format(Date.Now.Month, "00") & "-%' and DAYOFWEEK(Data) <> 1 "

            Dim vSQLInner = ""

            Dim vSQL2 As String = "Select * from feriados "
            vSQL2 = vSQL2 & vSQLInner & vSQLWhere
            Dim iFeriados As DataTable = vlADOCom.FillTable(vSQL2)

            iDiasUteisCorridos -= iFeriados.Rows.Count
        End If

        Dim vFonteChkMes As New Font("Segoe UI", 12, FontStyle.Bold)

        '----------------------
        'Grid de Metas Diárias
Linha1:
        ' Rows where both sale and goal are zero are removed, and GoTo restarts the scan from row
        ' 0 because removal shifts the indexes. This can also remove the totals row.
        For i = 0 To grdVendaDiario.Rows.Count - 1
            If Not IsNumeric(grdVendaDiario.Rows(i).Cells("colmVendaDiaria").FormattedValue) Then
                grdVendaDiario.Rows(i).Cells("colmVendaDiaria").Value = "0,00"
            End If

            If grdVendaDiario.Rows(i).Cells("colmVendaDiaria").FormattedValue * 1 = 0 And _
                grdVendaDiario.Rows(i).Cells("colmMetaDiaria").FormattedValue * 1 = 0 Then
                grdVendaDiario.Rows.Remove(grdVendaDiario.Rows(i))
                GoTo Linha1
            End If

            ' Expected sales to date = daily goal × working days so far, e.g. 500 × 8 = 4000. For
            ' the current month this may be overwritten with the remaining amount further down.
            grdVendaDiario.Rows(i).Cells("colmVendaFalta").Value = grdVendaDiario.Rows(i).Cells("colmMetaDiaria").FormattedValue * iDiasUteisCorridos

            ' The last row is the totals row appended earlier; all its cells get 10-point italic.
            If i = grdVendaDiario.Rows.Count - 1 Then
                'Linha de toral, joga o total do registor na linha de baixo
                vFonteChkMes = New Font("Segoe UI", 10, FontStyle.Italic)
                '
                For j = 0 To grdVendaDiario.Columns.Count - 1
                    grdVendaDiario.Rows(i).Cells(j).Style.Font = vFonteChkMes
                Next
            End If
        Next
        '--------------------------
        ' Grid de Acumulamos Mensais
Linha2:
        ' Resets the bold font after the daily grid's italic. A GoTo here restarts the monthly
        ' loop from row 0.
        vFonteChkMes = New Font("Segoe UI", 12, FontStyle.Bold)

        For i = 0 To grdVendaMes.Rows.Count - 1
            If Not IsNumeric(grdVendaMes.Rows(i).Cells("colmesVendaMes").FormattedValue) Then
                grdVendaMes.Rows(i).Cells("colmesVendaMes").Value = "0,00"
            End If

            If IsNumeric(grdVendaMes.Rows(i).Cells("colmesMetaMes").FormattedValue) Then
                Dim vValorMeta As Double = grdVendaMes.Rows(i).Cells("colmesMetaMes").FormattedValue
                ' The percentage turns green only when strictly above 100%. The sales cell below
                ' turns green at >=, so sales of 10000 against a 10000 goal show a red percentage
                ' next to a green value.
                grdVendaMes.Rows(i).Cells("colmesVendaPerc").Value = cFormat.Percentual(grdVendaMes.Rows(i).Cells("colmesVendaMes").FormattedValue, vValorMeta) & " %"

                If grdVendaMes.Rows(i).Cells("colmesVendaMes").FormattedValue / vValorMeta * 100 > 100 Then
                    grdVendaMes.Rows(i).Cells("colmesVendaPerc").Style.ForeColor = Color.DarkGreen
                Else
                    grdVendaMes.Rows(i).Cells("colmesVendaPerc").Style.ForeColor = Color.Firebrick
                End If


                ' Zero rows are removed only inside the numeric-goal branch; a row with a
                ' non-numeric goal is kept.
                If grdVendaMes.Rows(i).Cells("colmesVendaMes").FormattedValue * 1 = 0 And _
                    grdVendaMes.Rows(i).Cells("colmesMetaMes").FormattedValue * 1 = 0 Then
                    grdVendaMes.Rows.Remove(grdVendaMes.Rows(i))
                    GoTo Linha2
                End If

                If grdVendaMes.Rows(i).Cells("colmesVendaMes").FormattedValue * 1 >= grdVendaMes.Rows(i).Cells("colmesMetaMes").FormattedValue * 1 Then
                    grdVendaMes.Rows(i).Cells("colmesVendaMes").Style.ForeColor = Color.DarkGreen
                    grdVendaMes.Rows(i).Cells("colmesVendaMes").Style.Font = vFonteChkMes
                Else
                    ' Shortfall = monthly goal − sales, e.g. 10000 − 7500 = 2500, shown in bold
                    ' red.
                    grdVendaMes.Rows(i).Cells("colmesVendaFalta").Value = (grdVendaMes.Rows(i).Cells("colmesMetaMes").FormattedValue * 1) - grdVendaMes.Rows(i).Cells("colmesVendaMes").FormattedValue
                    grdVendaMes.Rows(i).Cells("colmesVendaFalta").Style.Font = vFonteChkMes
                    grdVendaMes.Rows(i).Cells("colmesVendaFalta").Style.ForeColor = Color.Firebrick
                    grdVendaMes.Rows(i).Cells("colmesVendaMes").Style.ForeColor = Color.Firebrick
                End If
            End If

            If i = grdVendaMes.Rows.Count - 1 Then
                'Linha de toral, joga o total do registor na linha de baixo
                vFonteChkMes = New Font("Segoe UI", 10, FontStyle.Italic)
                '
                For j = 0 To grdVendaMes.Columns.Count - 1
                    grdVendaMes.Rows(i).Cells(j).Style.Font = vFonteChkMes
                Next
            End If
        Next

        ' Current month only: each seller's month-to-date sales are checked against daily goal ×
        ' working days, matching rows by id as text. With a goal of 500, 8 days and 3200 sold, 800
        ' is shown as missing.
        If vMesAtual Then
            'Passa os valores acumulados para o outro grid
            For i = 0 To grdVendaMes.Rows.Count - 1
                Dim vID As String = grdVendaMes.Rows(i).Cells("colmesId").FormattedValue
                For j = 0 To grdVendaDiario.Rows.Count - 1
                    If vID = grdVendaDiario.Rows(j).Cells("colmId").FormattedValue Then
                        Dim vVendaSoFar As Double = grdVendaMes.Rows(i).Cells("colmesVendaMes").FormattedValue

                        If vVendaSoFar * 1 >= grdVendaDiario.Rows(j).Cells("colmMetaDiaria").FormattedValue * iDiasUteisCorridos Then
                            vFonteChkMes = New Font("Segoe UI", 10, FontStyle.Italic)
                            grdVendaDiario.Rows(j).Cells("colmVendaDiaria").Style.ForeColor = Color.DarkGreen
                            grdVendaDiario.Rows(j).Cells("colmVendaDiaria").Style.Font = vFonteChkMes
                        Else
                            grdVendaDiario.Rows(j).Cells("colmVendaFalta").Value = cFormat.Moeda(CStr((grdVendaDiario.Rows(j).Cells("colmMetaDiaria").FormattedValue * iDiasUteisCorridos) - vVendaSoFar), "", -1)
                            vFonteChkMes = New Font("Segoe UI", 12, FontStyle.Bold)
                            grdVendaDiario.Rows(j).Cells("colmVendaFalta").Style.Font = vFonteChkMes
                            grdVendaDiario.Rows(j).Cells("colmVendaFalta").Style.ForeColor = Color.Firebrick
                            grdVendaDiario.Rows(j).Cells("colmVendaDiaria").Style.ForeColor = Color.Firebrick
                        End If
                    End If
                Next
            Next
        End If
    End Sub
    Private Sub btnVender_Click(sender As Object, e As EventArgs) Handles btnVender.Click
        ' Opens the internal sales operations form as a child of the main window.
        Call mForms.cForms.openChildForm(My.Forms.fOperacoesInt)
    End Sub


    ''' <summary>
    ''' All three receivables labels share this handler. It opens the receivables query filtered by
    ''' the current user over the same one-year-to-yesterday window used by
    ''' Atualiza_ReceberVencidas, then triggers its refresh button.
    ''' </summary>
    Private Sub lblQtdReceberVencidas_Click(sender As Object, e As EventArgs) Handles lblQtdReceberVencidas.Click, LblTRVencidas.Click, lblValorReceberVencidas.Click
        Call mForms.cForms.openChildForm(My.Forms.fConsultaReceber)
        fConsultaReceber.txtVendedor.Text = vgUsuario.Codigo
        fConsultaReceber.Procura_Vendedor()

        fConsultaReceber.dtVDataInicio.Value = cFormat.DataMySQL(Date.Now.AddYears(-1))
        fConsultaReceber.dtVDataFinal.Value = cFormat.DataMySQL(Date.Now.AddDays(-1))

        fConsultaReceber.btnAtualizar.PerformClick()
    End Sub

    Private Sub lblQtdCondicional_Click(sender As Object, e As EventArgs) Handles lblQtdCondicional.Click, lblValorCondicional.Click
        ' Repeats the filters of Atualiza_Condicional on a visible instance of the query form, so
        ' the user sees the same reserved sales behind the tile.
        Call mForms.cForms.openChildForm(My.Forms.fConsultaOperacoes)

        With fConsultaOperacoes
            mForms.cCombobox.SetIndex(.cboTipo, "Venda Reserva", -1)
        End With
        fConsultaOperacoes.txtVendedor.Text = vgUsuario.Codigo
        fConsultaOperacoes.Procura_Vendedor()
        fConsultaOperacoes.dtODataInicio.Checked = False
        fConsultaOperacoes.dtODataFinal.Checked = False
        fConsultaOperacoes.Preenche_grdOperacoes()
    End Sub

    Private Sub lblTarefas_Click(sender As Object, e As EventArgs) Handles lblTarefas.Click
        Call mForms.cForms.openChildForm(My.Forms.fAtividades)
        ' Uses the same 7-days-ahead limit as the tasks count before refreshing the task grid.
        fAtividades.dtPeDataFinal.Value = Date.Now.AddDays(7)
        fAtividades.dtPeDataFinal.Checked = True
        fAtividades.Atualiza_grdTarefas()
    End Sub

End Class
