' A borderless form that looks up payment records in the pagamentos table and shows them in four
' views: a summary by payment form, card totals by card code, card totals by TipoCD, and a
' detailed row list. Load places the form over fPrincipal and picks the web or local connection
' into vlADOCom. Each Activated reopens the database and, until vLoad becomes True, runs
' Active_Load, which fills the filter combos, resets the screen and loads the summary grids. Every
' grid query takes its filters from SetWhere and then adds its own grouping, and each loader sums
' a value column into a total label formatted as currency.
Imports MySql.Data.MySqlClient

Partial Public Class fPagamentosCons
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' eb/ec hold the last cursor point over lblTitulo while no button is down, and ed/ee do the
    ''' same for pnlTitulo, so a drag can move the form by the cursor's offset from that point.
    ''' </summary>
    Private eb, ec, ed, ee As Integer

    'Movimentação do form
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            eb = e.X
            ec = e.Y
        Else
            ' While a button is held, the form moves by how far the cursor has left the stored
            ' point, e.g. eb=10 and e.X=25 moves Left by 15; the point is never updated during the
            ' drag because the control moves with the form, putting the cursor back over it.
            Me.Left = Me.Left + (e.X - eb)
            Me.Top = Me.Top + (e.Y - ec)
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            ed = e.X
            ee = e.Y
        Else
            Me.Left = Me.Left + (e.X - ed)
            Me.Top = Me.Top + (e.Y - ee)
        End If
    End Sub

    'Menu lateral
    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible 'Menu lateral
    End Sub

    'Botões / Fechar
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Close()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

    'Evento de load
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Vertical place is fPrincipal's top plus its title height plus a third of the space
        ' pnlBody leaves beside this form, e.g. body 600 and form 300 puts it 100 below the title;
        ' the / gives a Double that is converted into the integer Top.
        Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + (fPrincipal.pnlBody.Height - Height) / 3
        Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' Pulls the form left so its right edge stays 4 pixels inside fPrincipal's right edge when
        ' the 20-pixel offset from the fixed menu would push it past.
        If Left + Width > fPrincipal.Left + fPrincipal.Width Then Left = fPrincipal.Left + fPrincipal.Width - Width - 4

        'BD
        If varServidorWebBool Then
            ' vlADOCom must be chosen here, because Activated opens it and every query below goes
            ' through it.
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' Activated fires on every focus return, so the connection is opened again each time; on
        ' failure the form closes before any query can run.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation, "Aviso")
            Close()
            Exit Sub
        End If

        ' vLoad is set only at the end of Active_Load, so later activations skip reloading and
        ' keep the user's filters and grids.
        If Not vLoad Then
            Active_Load()
        End If

    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            ' This handler is on the form, so sender is the form itself; Enter moves focus to the
            ' next tab-stop control and Handled stops the key from reaching the focused control.
            Dim c As Control = sender
            c.SelectNextControl(ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(Keys.Escape) Then
        End If
    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
            ' Up arrow acts like Shift+Tab, except in the controls with these names, where it
            ' keeps its own use.
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then

        End If
    End Sub

    'Evento Active
    Private Sub Active_Load()

        'Permissoes
        Permissoes_Get()    'Pega permissoes
        Permissoes_Acesso(True) 'Libera/restringe permissoes

        btnAPgtos.PN_Checked = True
        ' Both combos are filled before Limpa_Tela, which selects items by index and would fail on
        ' empty lists.
        Carrega_CboFOrigemPag()
        Carrega_CboFFormaCobranca()
        ' The value assigned is a text holding only the month and year of the date 30 days back.
        dtPDataInicio.Value = Format(Date.Now.AddDays(-30), "MM/yyyy")
        'Carrega tela caixa
        Limpa_Tela()

        ' These loaders call SetWhere, so combos and dates must already hold values.
        Carrega_GrdCaixaResumo()
        Carrega_GrdCrtBand()
        Carrega_GrdCrtPrazo("")

        vLoad = True

    End Sub
    Private Sub Limpa_Tela()

        If Not vLoad Then
            ' Clearing runs only before the first load; later calls keep what cForms.Clear would
            ' reset.
            cForms.Clear(Me)
        End If

        cboFFormaPagamento.SelectedIndex = 0
        ' Index 1 is the fixed item "*Venda Líquida*" (value VL), so the first load starts
        ' filtered to sales, refunds and cancellations.
        cboFOrigemPag.SelectedIndex = 1

    End Sub
    Private Sub Permissoes_Get()

    End Sub
    Private Sub Permissoes_Acesso(ByVal varSet As Boolean)

        If varSet = False Then Exit Sub

    End Sub
    Private Sub Carrega_CboFFormaCobranca()

        cboFFormaPagamento.Items.Clear()

        ' Grouping by the code gives one item per distinct CodigoPagamento present in pagamentos,
        ' with its description from the left join.
        Dim wrWhere As String = "Where pagamentos.id <> '' "
        wrWhere &= "Group By pagamentos.CodigoPagamento "

        Dim wrJoin As String = "Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "

        Dim wrSql As String = "Select pagamentos.*, pagamentos_formas.Descricao as FormaPagamento "
        wrSql &= "From pagamentos "
        wrSql &= wrJoin & wrWhere

        Dim DataTable As DataTable = vlADOCom.FillTable(wrSql)
        ' The values "*" and "-p" are the markers SetWhere reads to skip the filter or exclude
        ' 'Prz'.
        cCombobox.AddItem(cboFFormaPagamento, "(Todas)", "*")
        cCombobox.AddItem(cboFFormaPagamento, "(Exceto Prazo)", "-p")
        For i = 0 To DataTable.Rows.Count - 1
            Dim varItem As String = DataTable.Rows(i)("FormaPagamento").ToString
            ' A code with no row in pagamentos_formas has an empty description and is shown as
            ' "??".
            If varItem = "" Then varItem = "??"
            cCombobox.AddItem(cboFFormaPagamento, varItem, DataTable.Rows(i)("CodigoPagamento"))
        Next
        cboFFormaPagamento.SelectedIndex = 0

    End Sub
    Private Sub Carrega_CboFOrigemPag()

        cboFOrigemPag.Items.Clear()

        Dim wrWhere As String = "Where pagamentos.id <> '' "
        ' One item per distinct OrigemPagamento follows the three fixed items, with the origin as
        ' both text and value.
        wrWhere &= "Group By OrigemPagamento "

        Dim wrJoin As String = ""

        Dim wrSql As String = "Select * from pagamentos "
        wrSql &= wrJoin & wrWhere

        cCombobox.AddItem(cboFOrigemPag, "(Todas)", "*")
        cCombobox.AddItem(cboFOrigemPag, "*Venda Líquida*", "VL")
        cCombobox.AddItem(cboFOrigemPag, "*Contas recebidas*", "CR")

        Dim DataTable As DataTable = vlADOCom.FillTable(wrSql)
        For i = 0 To DataTable.Rows.Count - 1
            cCombobox.AddItem(cboFOrigemPag, DataTable.Rows(i)("OrigemPagamento"), DataTable.Rows(i)("OrigemPagamento"))
        Next
        cboFOrigemPag.SelectedIndex = 0

    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        ' Index 1 holds the filters; leaving it returns to the detail tab when btnADetalhado is
        ' checked, otherwise to the summary tab.
        If tabAbas.SelectedIndex = 1 Then
            If btnADetalhado.PN_Checked Then
                tabAbas.SelectedTab = TabPage4
            Else
                tabAbas.SelectedTab = TabPage1
            End If
        End If

        ' Tabs are compared by TabIndex; the detail tab reloads only its grid, any other tab
        ' reloads all three summary grids.
        If tabAbas.SelectedTab.TabIndex = TabPage4.TabIndex Then
            Carrega_GrdCaixaDet()
        Else
            Carrega_GrdCaixaResumo()
            Carrega_GrdCrtBand()
            Carrega_GrdCrtPrazo("")
        End If

    End Sub

    Sub Carrega_GrdCaixaResumo(Optional varSequencia As Integer = -1)

        Dim wrWhere As String = SetWhere()
        ' Grouping by the first three characters merges codes that share a prefix, so all 'Crt'
        ' card codes become one row whose description comes from one of the merged rows.
        wrWhere &= "Group By mid(pagamentos.CodigoPagamento,1,3) "
        wrWhere &= "Order by pagamentos.id "

        Dim wrJoin As String = "Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "

        Dim wrSql As String = ""
        wrSql &= "Select Count(pagamentos.Id) as Quantidade, Sum(Valor) as ValorTotal, pagamentos_formas.Descricao as FormaPagamento "
        wrSql &= "From pagamentos "
        wrSql &= wrJoin & wrWhere

        Dim DataTable As DataTable = vlADOCom.FillTable(wrSql)
        cGridview.Fill(grdCaixaResumo, DataTable, Nothing)

        lblTotResumo.Text = "0"
        For i = 0 To grdCaixaResumo.Rows.Count - 1
            Dim row As DataGridViewRow = grdCaixaResumo.Rows(i)
            ' The label text serves as the running sum; "* 1" turns text into a number, e.g. 100
            ' and 50.5 give 150.5 before cFormat.Moeda formats it, and non-numeric cells are
            ' skipped.
            If IsNumeric(row.Cells("rValorTotal").FormattedValue) Then lblTotResumo.Text = lblTotResumo.Text * 1 + (row.Cells("rValorTotal").FormattedValue * 1)
            ' Since a merged card row shows just one card's description, any description
            ' containing "Cartão" is relabelled "Cartões".
            If InStr(row.Cells("rFormaPagamento").FormattedValue, "Cartão") Then
                row.Cells("rFormaPagamento").Value = "Cartões"
            End If
        Next
        lblTotResumo.Text = cFormat.Moeda(lblTotResumo.Text, "", -1)

    End Sub
    Private Sub Carrega_GrdCrtBand(Optional varSequencia As Integer = -1)

        lblBandeira.Text = "(Todas bandeiras) - "

        Dim wrWhere As String = SetWhere()
        ' The 'Crt%' pattern keeps only card codes, and grouping by the full code gives one row
        ' per card code.
        wrWhere &= "and pagamentos.CodigoPagamento like 'Crt%' "

        wrWhere &= "Group By pagamentos.CodigoPagamento "
        wrWhere &= "Order by pagamentos.id "

        Dim wrJoin As String = "Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "

        Dim wrSql As String = ""
        wrSql &= "Select pagamentos.CodigoPagamento, Count(pagamentos.Id) as Quantidade, Sum(Valor) as ValorTotal, pagamentos_formas.Descricao as FormaPagamento "
        wrSql &= "From pagamentos "
        wrSql &= wrJoin & wrWhere

        Dim DataTable As DataTable = vlADOCom.FillTable(wrSql)
        cGridview.Fill(grdCrtBand, DataTable, Nothing)
        Pinta_GrdCrtBand()

    End Sub
    Private Sub Pinta_GrdCrtBand()

        lblTotCartoes.Text = "0"
        For i = 0 To grdCrtBand.Rows.Count - 1
            Dim row As DataGridViewRow = grdCrtBand.Rows(i)
            ' Summed the same way as the resumo total, but with no numeric check on the cell.
            lblTotCartoes.Text = lblTotCartoes.Text * 1 + (row.Cells("cBdValor").FormattedValue * 1)
        Next
        lblTotCartoes.Text = cFormat.Moeda(lblTotCartoes.Text, "", -1)

    End Sub
    Private Sub Carrega_GrdCrtPrazo(Optional ByVal varBandeira As String = "")

        Dim wrWhere As String = SetWhere()
        wrWhere &= "and pagamentos.CodigoPagamento like 'Crt%' "
        ' varBandeira is added to the SQL as given, so a caller must pass a complete clause that
        ' starts with "and" and ends with a space, or "" for no filter.
        wrWhere &= varBandeira

        wrWhere &= "Group By pagamentos.TipoCD "
        wrWhere &= "Order by pagamentos.id "

        Dim wrJoin As String = "Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "

        Dim wrSql As String = ""
        wrSql &= "Select Count(pagamentos.Id) as Quantidade, Sum(Valor) as ValorTotal, pagamentos.TipoCD "
        wrSql &= "From pagamentos "
        wrSql &= wrJoin & wrWhere

        Dim DataTable As DataTable = vlADOCom.FillTable(wrSql)
        cGridview.Fill(grdCrtPrazo, DataTable, Nothing)
        Pinta_GrdCrtPrazo()

    End Sub
    Private Sub Pinta_GrdCrtPrazo()

        lblTotCrtPrazo.Text = "0"
        For i = 0 To grdCrtPrazo.Rows.Count - 1
            Dim row As DataGridViewRow = grdCrtPrazo.Rows(i)
            ' The first letter of TipoCD chooses the label, D→Débito, C→Crédito, P→Parcelado; each
            ' later test reads the renamed text, which starts with the same letter, so no row
            ' changes twice.
            If cFormat.Left(row.Cells("colCPTipo").FormattedValue, 1) = "D" Then row.Cells("colCPTipo").Value = "Débito"
            If cFormat.Left(row.Cells("colCPTipo").FormattedValue, 1) = "C" Then row.Cells("colCPTipo").Value = "Crédito"
            If cFormat.Left(row.Cells("colCPTipo").FormattedValue, 1) = "P" Then row.Cells("colCPTipo").Value = "Parcelado"
            lblTotCrtPrazo.Text = lblTotCrtPrazo.Text * 1 + (row.Cells("colCPValor").FormattedValue * 1)
        Next
        lblTotCrtPrazo.Text = cFormat.Moeda(lblTotCrtPrazo.Text, "", -1)

    End Sub
    ''' <summary>
    ''' Escapes a text for use inside single-quoted SQL literals; Nothing becomes "" so the
    ''' concatenations below never meet a null.
    ''' </summary>
    Private Function SqlTexto(ByVal varTexto As String) As String
        If varTexto Is Nothing Then Return ""
        Return MySqlHelper.EscapeString(varTexto)
    End Function
    Private Function SetWhere() As String

        Dim wrWhere As String = ""
        ' Every query starts from this clause, which drops rows with TipoES 'P', so the calling
        ' methods only add "and" terms, Group By and Order By after it.
        wrWhere &= "Where pagamentos.Id <> '' and TipoES <> 'P' "
        'Apenas da loja/pdv?
        If Config_VeltaTia2("CtasRP.porLoja", "0", False, False) Then wrWhere &= "And pagamentos.CodigoLoja = '" & SqlTexto(vgEmpresaCodigo) & "' "

        ' "*" adds nothing, "-p" drops the 'Prz' code, and any other value is an exact code match.
        Select Case cCombobox.GetValue(cboFFormaPagamento)
            Case "*" : 'Todos, não precisa filtrar
            Case "-p" : wrWhere &= "And pagamentos.CodigoPagamento <> 'Prz' "
            Case Else : wrWhere &= "And pagamentos.CodigoPagamento = '" & SqlTexto(cCombobox.GetValue(cboFFormaPagamento)) & "' "
        End Select

        Select Case cCombobox.GetValue(cboFOrigemPag)
            Case "VL" : wrWhere &= "And (pagamentos.OrigemPagamento = 'Venda' or pagamentos.OrigemPagamento = 'Estorno' or pagamentos.OrigemPagamento = 'Cancelamento') "
            Case "CR" : wrWhere &= "And pagamentos.OrigemPagamento = 'Cta.Receber' "
                ' Received accounts also exclude the 'Prz' code.
                wrWhere &= "And pagamentos.CodigoPagamento <> 'Prz' "
            Case Else
                ' Only "*" reaches this branch unfiltered; a database origin is matched with LIKE
                ' on its displayed text, which equals its value.
                If "*" <> cCombobox.GetValue(cboFOrigemPag) And "VL" <> cCombobox.GetValue(cboFOrigemPag) And "CR" <> cCombobox.GetValue(cboFOrigemPag) Then
                    wrWhere &= "And pagamentos.OrigemPagamento like '%" & SqlTexto(cCombobox.GetTexto(cboFOrigemPag)) & "%' "
                End If
        End Select

        If txtFComplemento.Text <> "" Then
            wrWhere &= "And (Complemento like '%" & SqlTexto(txtFComplemento.Text) & "%' Or DocumentoOrigem like '%" & SqlTexto(txtFComplemento.Text) & "%') "
        End If

        If txtCaixa.Text <> "" Then
            wrWhere &= "And Caixa = '" & SqlTexto(txtCaixa.Text) & "' "
        End If

        If IsNumeric(txtSequencia.Text) Then
            ' Added without escaping, only when the text is numeric.
            wrWhere &= "and SequenciaCaixa = '" & txtSequencia.Text & "' "
        End If

        wrWhere &= " and DataMovimento >= '" & cFormat.DataMySQL(dtPDataInicio.Value) & "' "
        ' Appending 23:59:59 makes the end date include the whole final day, not just its
        ' midnight.
        wrWhere &= " and DataMovimento <= '" & cFormat.DataMySQL(dtPDataFinal.Value) & " 23:59:59' "

        Return wrWhere

    End Function

#Region " Dataview Detalhe "

    ''' <summary>
    ''' No Group By here, so every matching row is listed with its form description.
    ''' </summary>
    Private Sub Carrega_GrdCaixaDet(Optional varSequencia As Integer = -1)

        Dim wrWhere As String = SetWhere()
        Dim wrJoin As String = "Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "
        Dim wrSql As String = ""
        wrSql &= "Select pagamentos.*, pagamentos_formas.Descricao as FormaPagamento from pagamentos "
        wrSql &= wrJoin & wrWhere

        Dim DataTable As DataTable = vlADOCom.FillTable(wrSql)
        'Preenche datagrid
        lblCarregando.Visible = True : grdCaixaDet.Visible = False
        cGridview.Fill(grdCaixaDet, DataTable, lblCarregando)
        grdCaixaDet.Visible = True : lblCarregando.Visible = False

        Pinta_GrdCaixaDet()

    End Sub
    ''' <summary>
    ''' One shared bold font serves every highlighted cell instead of a new Font per row.
    ''' </summary>
    Private Shared ReadOnly vlFonteDestaque As New Font("Segoe UI", 12, FontStyle.Bold)
    Private Sub Pinta_GrdCaixaDet()

        lblTotalDet.Text = "0"
        For i = 0 To grdCaixaDet.Rows.Count - 1

            Dim row As DataGridViewRow = grdCaixaDet.Rows(i)
            ' The date cell is replaced by "dd/MM HH:mm" text, so the column shows day and time
            ' without the year.
            If IsDate(row.Cells("dDataMovimento").FormattedValue) Then row.Cells("dDataMovimento").Value = Format(CDate(row.Cells("dDataMovimento").FormattedValue), "dd/MM HH:mm")
            lblTotalDet.Text = lblTotalDet.Text * 1 + (row.Cells("dValor").FormattedValue * 1)

            ' Origins get fixed colors; Abertura and Encerramento also get the bold font, and
            ' other origins keep the default style.
            If row.Cells("dOrigemPagamento").FormattedValue = "Abertura" Then
                row.Cells("dOrigemPagamento").Style.Font = vlFonteDestaque
                row.Cells("dOrigemPagamento").Style.ForeColor = Color.FromArgb(155, 213, 166) 'Green
            End If
            If row.Cells("dOrigemPagamento").FormattedValue = "Encerramento" Then
                row.Cells("dOrigemPagamento").Style.Font = vlFonteDestaque
                row.Cells("dOrigemPagamento").Style.ForeColor = Color.FromArgb(222, 169, 169) 'Red
            End If
            If row.Cells("dOrigemPagamento").FormattedValue = "Venda" Then
                row.Cells("dOrigemPagamento").Style.ForeColor = Color.Blue
            End If
            If row.Cells("dOrigemPagamento").FormattedValue = "Prestação" Then
                row.Cells("dOrigemPagamento").Style.ForeColor = Color.DarkGoldenrod
            End If
            If row.Cells("dOrigemPagamento").FormattedValue = "Estorno" Then
                row.Cells("dOrigemPagamento").Style.ForeColor = Color.MediumPurple
            End If
            If row.Cells("dOrigemPagamento").FormattedValue = "Retirada" Then
                row.Cells("dOrigemPagamento").Style.ForeColor = Color.Red
            End If
            If row.Cells("dOrigemPagamento").FormattedValue = "Suprimento" Then
                row.Cells("dOrigemPagamento").Style.ForeColor = Color.Green
            End If

        Next
        lblTotalDet.Text = cFormat.Moeda(lblTotalDet.Text, "", -1)

    End Sub


#End Region

    Private Sub btnACartoes_Click(sender As Object, e As EventArgs) Handles btnACartoes.Click
        tabAbas.SelectedTab = TabPage3
        LblTituloAba.Text = "Pagamentos por Cartão"
        Carrega_GrdCrtBand()
        ' Called with no band, so varBandeira defaults to "" and the type grid covers every card
        ' code.
        Carrega_GrdCrtPrazo()
    End Sub

    Private Sub btnAPgtos_Click(sender As Object, e As EventArgs) Handles btnAPgtos.Click
        tabAbas.SelectedTab = TabPage1
        LblTituloAba.Text = "Formas de Pagamentos"
        Carrega_GrdCaixaResumo()
    End Sub

    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        ' The filter button swaps between tab 0 and the filter tab at index 1.
        If tabAbas.SelectedIndex = 1 Then
            tabAbas.SelectedIndex = 0
        Else
            tabAbas.SelectedIndex = 1
        End If
    End Sub

    Private Sub btnADetalhado_Click(sender As Object, e As EventArgs) Handles btnADetalhado.Click
        tabAbas.SelectedTab = TabPage4
        LblTituloAba.Text = "Pagamentos - detalhamento"
        Carrega_GrdCaixaDet()
    End Sub
End Class
