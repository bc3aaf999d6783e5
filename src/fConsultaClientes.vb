' A client lookup dialog: the user sets filters, Config_Where turns them into a WHERE clause, and
' Atualiza_grdClientes runs the select on the connection chosen at load, then fills and colors the
' grid. Picking a row by double-click, Enter or the Select button copies its code and name into
' lblCodigo and lblDescricao and hides the form, leaving the result in those labels, the same way
' btnFindProf_Click reads pGeral. When a day count is given, AtualizaUltimaVenda first rewrites
' every client's UltimaVenda from the operations table. The grid can also be exported to a PDF
' through an HTML template, or to an Excel file.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class fConsultaClientes
    ''' <summary>
    ''' Set by Active_Load, so the screen is cleared only on the first activation and later
    ''' activations keep the filters and grid.
    ''' </summary>
    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Chosen in fMe_Load from the web or local global connection according to varServidorWebBool;
    ''' every query and update here goes through it.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String
    ''' <summary>
    ''' Cursor position inside lblTitulo, captured while no button is held, used as the grab point
    ''' when dragging the form.
    ''' </summary>
    Dim gw, gx As Single
    ''' <summary>
    ''' Same grab point as gw and gx, but for drags started on pnlTitulo.
    ''' </summary>
    Dim vMouseX, vMouseY As Single
    ''' <summary>
    ''' Appended raw right after the base condition in Config_Where, so it must begin with a
    ''' connector such as " And ". Atualiza_grdClientes declares a local of the same name that hides
    ''' this field there.
    ''' </summary>
    Public vWhere As String = ""

    ''' <summary>
    ''' With no button held, the cursor offset is remembered; with a button held, the form moves by
    ''' the difference, so the grab point stays under the cursor. Grabbed at X=50 and now at X=60
    ''' gives Left += 10.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            gw = e.X
            gx = e.Y
        Else
            Left += e.X - gw
            Top += e.Y - gx
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            vMouseX = e.X
            vMouseY = e.Y
        Else
            Left += e.X - vMouseX
            Top += e.Y - vMouseY
        End If
    End Sub
    Private Sub btnMenuH_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub
    ''' <summary>
    ''' Clears the result labels before hiding, so closing reads as no client picked; the day count
    ''' is cleared too.
    ''' </summary>
    Private Sub btnFechar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFechar.Click
        lblCodigo.Text = ""
        lblDescricao.Text = ""
        txtVendaDias.Text = ""
        Me.Hide()
    End Sub
    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub
    ''' <summary>
    ''' Places the form a third of the spare body height below fPrincipal's title bar (body 600 and
    ''' form 300 give 100 pixels) and 40 pixels right of its fixed side menu.
    ''' </summary>
    Private Sub fMe_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        ' Altera a posição onde o formulário abre
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 40

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

    End Sub
    Private Sub fMe_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        ' The connection is opened on every activation; on failure the form closes and the rest is
        ' skipped.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", vbOKOnly + vbInformation, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If vLoad = False Then
            Active_Load()
        End If

        txtNome.SetFocusAll()

    End Sub
    ''' <summary>
    ''' Enter moves focus forward like Tab, except in the three fields below, where Enter keeps its
    ''' normal behavior. Form-level key handlers only see keys typed in child controls when
    ''' KeyPreview is on.
    ''' </summary>
    Private Sub fMe_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then

            If Me.ActiveControl.Name = "txtCPF" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "txtLimiteCredito" Then
                Exit Sub
            End If

            ' The sender is the form itself, so focus moves to the next tab stop, including nested
            ' controls and wrapping at the end.
            Dim F As Control = CType(sender, Control)
            F.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True

        End If
        If e.KeyChar = Chr(Keys.Escape) Then
        End If
    End Sub
    Private Sub fMe_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        ' Up arrow sends Shift+Tab to step focus back, except in the observation box and the
        ' contacts grid, where Up keeps its own meaning.
        If e.KeyCode = Keys.Up Then

            If Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "grdContatos" Then
                Exit Sub
            End If

            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True

        End If
        If e.KeyCode = Keys.F1 Then

        End If
    End Sub
    Private Sub Active_Load()
        Limpa_Tela()
        vLoad = True
    End Sub
    Private Sub Limpa_Tela()
        Dim formulario As Object = Me
        mForms.cForms.Clear(formulario)

    End Sub
    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Atualiza_grdClientes()
    End Sub
    ''' <summary>
    ''' Doubles backslashes and single quotes so the value stays inside a quoted MySQL literal:
    ''' O'Brien becomes O''Brien. Nothing gives an empty string.
    ''' </summary>
    Private Function SqlTexto(ByVal vValor As String) As String
        ' Escapa o texto para uso entre aspas simples no SQL
        If vValor Is Nothing Then Return ""
        Return vValor.Replace("\", "\\").Replace("'", "''")
    End Function
    Private Function Config_Where() As String
        Dim vSQL As String
        ' This base condition lets every filter below start with And.
        vSQL = "Where clientes.Id <> '' " + vWhere

        ' Matches the typed text anywhere in either the legal name or the trade name.
        If txtNome.Text <> "" Then
            vSQL += " And (Nome like '%" & SqlTexto(txtNome.Text) & "%' or NomeFantasia like '%" & SqlTexto(txtNome.Text) & "%') "
        End If

        ' Applies only when Procura_Profissao resolved the code to a description; the comparison
        ' uses the code held in txtProfissao.
        If lblProfissao.Text <> "" Then
            vSQL += " And clientes.Profissao = '" & SqlTexto(txtProfissao.Text) & "' "
        End If

        If chkAtivo.Checked Then
            vSQL += " and clientes.Ativo = '1' "
        End If

        If chkEmail.Checked Then
            vSQL += " and clientes.E_mail <> '' "
        End If

        ' Keeps clients with no sale in the last N days: 30 sets the limit to today minus 30 days
        ' and keeps UltimaVenda on or before it. The "never bought" box adds clients whose
        ' UltimaVenda is null. The sales column shows only while this filter is on.
        If IsNumeric(txtVendaDias.Text) Then
            AtualizaUltimaVenda()
            Dim vDataLimite As Date = Date.Now.AddDays(txtVendaDias.Text * -1)
            vSQL += " and ( clientes.UltimaVenda <= '" + cFormat.DataMySQL(vDataLimite) + "' "
            If chkNuncaComprou.Checked Then
                vSQL += " or clientes.UltimaVenda is null ) "
            Else
                vSQL += ") "
            End If
            grdClientes.Columns("cVenda").Visible = True
        Else
            grdClientes.Columns("cVenda").Visible = False
        End If

        If chkNovos.Checked Then
            ' Both ends are whole days, from midnight on the start date to 23:59:59 on the end
            ' date.
            vSQL += " and  clientes.DataCadastro >= '" + cFormat.DataMySQL(dtCDataInicio.Value) + " 00:00:00' "
            vSQL += " and  clientes.DataCadastro <= '" + cFormat.DataMySQL(dtCDataFinal.Value) + " 23:59:59' "
        End If

        If chkAniversario.Checked Then
            ' Aniversariantes
            Dim vAnvInicio As String = dtAnvDataInicio.Value.ToString("MMdd")
            Dim vAnvFim As String = dtAnvDataFim.Value.ToString("MMdd")
            ' Birthdays compare as month-day strings. From Dec 20 to Jan 10, "1220" is greater
            ' than "0110", so the OR branch keeps dates at or after 1220 or at or before 0110,
            ' wrapping the year end.
            If vAnvInicio <= vAnvFim Then
                vSQL += " AND (DATE_FORMAT(datanascimento, '%m%d') >= '" & vAnvInicio & "' AND DATE_FORMAT(datanascimento, '%m%d') <= '" & vAnvFim & "') "
            Else
                vSQL += " AND (DATE_FORMAT(datanascimento, '%m%d') >= '" & vAnvInicio & "' OR DATE_FORMAT(datanascimento, '%m%d') <= '" & vAnvFim & "') "
            End If
            grdClientes.Columns("cDataNascimento").Visible = True
        Else
            grdClientes.Columns("cDataNascimento").Visible = False
        End If

        vSQL += " GROUP BY clientes.id "

        Return vSQL
    End Function
    ''' <summary>
    ''' Switches back to the list tab, builds the select from Config_Where, and caps the result at
    ''' 2000 rows. The grid is hidden and DoEvents lets the loading label paint before the query
    ''' runs.
    ''' </summary>
    Private Sub Atualiza_grdClientes()
        Dim vWhere As String
        Dim vFrom As String
        Dim vSQL As String

        tabAbas.SelectedIndex = 0

        ' ---------------------------
        ' 1 - Chama função para converter o formulário atual em uma opção de Where do SQL
        ' ---------------------------
        vWhere = Config_Where()

        vFrom = ""

        ' ---------------------------
        ' 3 - Atualiza Gridview
        ' ---------------------------
        vSQL = "Select clientes.* from clientes "
        vSQL = vSQL & vFrom & vWhere

        vSQL = vSQL & " limit 2000"

        grdClientes.Visible = False
        lblCarregando.Visible = True
        lblCarregando.Text = "Carregando..."
        Application.DoEvents()
        mForms.cGridview.Fill(grdClientes, vlADOCom.FillTable(vSQL), lblCarregando)
        Pinta_grdClientes()
        lblQtd.Text = grdClientes.Rows.Count & " cliente(s)."
        grdClientes.Visible = True

    End Sub
    ''' <summary>
    ''' Takes the latest operation date per client code from opinternac, then sends one UPDATE per
    ''' client, so the run time grows with the number of clients. Clients with no operations keep
    ''' their stored value.
    ''' </summary>
    Private Sub AtualizaUltimaVenda()
        ' Atualiza a última data de venda dos clientes
        Dim vSQL As String
        Dim dtAux As DataTable

        vSQL = "SELECT MAX(dataoperacao) as MaxData, CodigoCliente FROM opinternac " +
               "WHERE opinternac.CodigoCliente <> '' GROUP BY opinternac.CodigoCliente " +
               "order by opinternac.CodigoCliente desc"
        dtAux = vlADOCom.FillTable(vSQL)

        tabAbas.SelectedIndex = 0
        grdClientes.Visible = False
        lblCarregando.Visible = True
        For i As Integer = 0 To dtAux.Rows.Count - 1
            ' DoEvents on each pass keeps the progress text repainting during the loop.
            lblCarregando.Text = "Atualizando dados... " & cFormat.Percentual(i, dtAux.Rows.Count - 1) & " %"
            Application.DoEvents()
            vlADOCom.Comando_SQL("Update Clientes set UltimaVenda = '" & cFormat.DataHoraMySQL(dtAux.Rows(i)("MaxData")) &
                                 "' Where Codigo = '" & SqlTexto(dtAux.Rows(i)("CodigoCliente").ToString()) & "' ", False)
        Next
        lblCarregando.Text = "Carregando..."
        Application.DoEvents()

    End Sub
    ''' <summary>
    ''' Runs after each fill and walks every row. Rows whose CPF/CNPJ cell shows "erro" turn red. An
    ''' empty sales cell gets the text "(sem registro)" written into it.
    ''' </summary>
    Private Sub Pinta_grdClientes()
        Dim i As Integer

        ' Cores do grid
        For i = 0 To grdClientes.Rows.Count - 1
            ' CPF/CNPJ
            If grdClientes.Rows(i).Cells("cCPFCNPJ").FormattedValue.ToString.ToLower = "erro" Then
                grdClientes.Rows(i).Cells("cCPFCNPJ").Style.ForeColor = Color.Firebrick
            Else
                grdClientes.Rows(i).Cells("cCPFCNPJ").Style.ForeColor = Color.CadetBlue
            End If

            ' Venda
            If grdClientes.Rows(i).Cells("cVenda").FormattedValue = "" Then
                grdClientes.Rows(i).Cells("cVenda").Value = "(sem registro)"
                grdClientes.Rows(i).Cells("cVenda").Style.ForeColor = Color.Firebrick
            End If

            grdClientes.Rows(i).Cells("cCodigo").Style.ForeColor = Color.Silver
            grdClientes.Rows(i).Cells("cNomeFantasia").Style.ForeColor = Color.DarkGreen
            grdClientes.Rows(i).Cells("cTelefone").Style.ForeColor = Color.CadetBlue

        Next
    End Sub
    ''' <summary>
    ''' A double-click picks the row, the same as the Select button.
    ''' </summary>
    Private Sub grdClientes_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdClientes.CellContentDoubleClick
        Dim r As Integer

        r = grdClientes.CurrentRow.Index

        lblCodigo.Text = grdClientes.Rows(r).Cells("cCodigo").FormattedValue
        lblDescricao.Text = grdClientes.Rows(r).Cells("cNome").FormattedValue

        Me.Hide()

    End Sub
    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        If tabAbas.SelectedIndex = 0 Then
            tabAbas.SelectedIndex = 1
        Else
            tabAbas.SelectedIndex = 0
        End If
    End Sub
    Private Sub txtNome_KeyPressEnter(sender As Object, e As EventArgs) Handles txtNome.KeyPressEnter
        Atualiza_grdClientes()
        grdClientes.Select()
    End Sub
    Private Sub grdClientes_KeyDown(sender As Object, e As KeyEventArgs) Handles grdClientes.KeyDown
        ' SuppressKeyPress stops the grid from moving to the next row before the current one is
        ' picked.
        If e.KeyCode = Keys.Enter Then
            Me.btnSelecionar.PerformClick()
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub grdClientes_SelectionChanged(sender As Object, e As EventArgs) Handles grdClientes.SelectionChanged
        ' Linha selecionada 
        Dim r As Integer
        ' Errors, such as having no current row, are skipped line by line, so the labels may keep
        ' their previous text.
        On Error Resume Next
        r = grdClientes.CurrentRow.Index

        lblCodigo.Text = grdClientes.Rows(r).Cells("cCodigo").FormattedValue
        lblDescricao.Text = grdClientes.Rows(r).Cells("cNome").FormattedValue

    End Sub
    ''' <summary>
    ''' On any failure the labels are cleared, so an empty code means nothing was picked.
    ''' </summary>
    Private Sub btnSelecionar_Click(sender As Object, e As EventArgs) Handles btnSelecionar.Click
        Dim r As Integer

        Try
            r = grdClientes.CurrentRow.Index
            lblCodigo.Text = grdClientes.Rows(r).Cells("cCodigo").FormattedValue
            lblDescricao.Text = grdClientes.Rows(r).Cells("cNome").FormattedValue
        Catch ex As Exception
            lblCodigo.Text = ""
            lblDescricao.Text = ""
        End Try

        Me.Hide()

    End Sub
    ''' <summary>
    ''' The form fields as JSON and the grid as a DataTable feed the HTML template, which is then
    ''' opened as a PDF.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim vPDF As New cPDF
        vPDF.JSonObj = mForms.cForms.Form2JSon(Me)
        vPDF.DatatableObj.Add(mForms.cForms.GridviewToDataTable(grdClientes, -1))
        vPDF.Imprime_HTML(App_Path() & "\Relatorios\Clientes\PDF3-Clientes-SV.html")
        vPDF.PDFOpen(vPDF.HTMLMascara, True)

    End Sub
    Private Sub grdClientes_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles grdClientes.CellContentClick

    End Sub
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        ' The button stays disabled during the export to block repeat clicks. Errors are
        ' caught, so it is always re-enabled.
        btnExcel.Enabled = False
        pnlMenuL.Visible = False
        Try
            Gera_Excel(grdClientes)
        Catch ex As Exception
            lblCarregando.Visible = False
            MsgBox("Problemas ao gerar a planilha: " & ex.Message, vbOKOnly + vbInformation, "Aviso")
        End Try
        btnExcel.Enabled = True
    End Sub
    ''' <summary>
    ''' The file name joins two generated keys, so each export gets its own file under XLSX. The
    ''' folder is created first, a bold 14-point title goes in cell (2, 2), and the grid starts at
    ''' row 5. The file and its folder are opened afterwards.
    ''' </summary>
    Private Sub Gera_Excel(vGridview As DataGridView)
        Dim vNomeArquivo As String
        vNomeArquivo = App_Path() & "\XLSX\CF-" & cFuncoes.GeraBigKey() & "-" &
                        cFuncoes.GeraBigKeyString(6, False) & ".xlsx"
        cFile.MKDirSub(vNomeArquivo, False)
        Dim excel As New cExcel(vNomeArquivo)

        lblCarregando.Visible = True
        excel.CellSetValue(2, 2, "Relatório de Clientes / Fornecedores", cExcel.CellProperties.CellFormat.Nenhum)
        Dim vP As New cExcel.CellProperties
        vP.FontBold = True
        vP.FontSize = 14
        excel.CellSetProperty(2, 2, vP)

        excel.DataGridView2Excel(vGridview, 5, 1, lblCarregando)
        excel.Save("")
        lblCarregando.Visible = False
        mPNAlert.ShowAlert("Planilha gerada, abrindo...", mPNAlert.PNAlertType.Success, "")

        System.Diagnostics.Process.Start(vNomeArquivo)
        System.Diagnostics.Process.Start(App_Path() & "\XLSX\")
    End Sub
    ''' <summary>
    ''' Sets up the shared pGeral search form with two columns, the profissoes table and the field
    ''' searched with LIKE, then shows it modally. Its result labels are read and it is disposed;
    ''' selecting fPrincipal and then this form brings focus back here.
    ''' </summary>
    Private Sub btnFindProf_Click(sender As Object, e As EventArgs) Handles btnFindProf.Click

        pGeral.grdAddColumn("Codigo", "Código", 120, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Profissões"
        pGeral.vTabela = "profissoes"
        pGeral.vCampoLike = "descricao"

        mForms.cForms.OpenModal(pGeral)

        txtProfissao.Text = pGeral.lblCodigo.Text
        lblProfissao.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()

    End Sub
    Private Sub txtProfissao_TextChangeComplete(sender As Object, e As EventArgs) Handles txtProfissao.TextChangeComplete
        Procura_Profissao()
    End Sub
    ''' <summary>
    ''' Clears the description first, so an empty or unknown code leaves it blank. The code is
    ''' normalized by cFormat.SubGrupo, and the description is read from vlADOCom.vRow after the
    ''' FindRow call.
    ''' </summary>
    Public Sub Procura_Profissao()
        Dim dr As DataRow

        lblProfissao.Text = ""
        If txtProfissao.Text = "" Then Exit Sub

        txtProfissao.Text = cFormat.SubGrupo(txtProfissao.Text)

        dr = vlADOCom.FindRow("profissoes", "Codigo = '" & SqlTexto(txtProfissao.Text) & "'")
        lblProfissao.Text = vlADOCom.vRow("Descricao").ToString()

    End Sub
End Class
