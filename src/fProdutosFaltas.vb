' Manages the product shortage list kept in the pedfornfaltas table. The user can add an entry
' with a product, quantity and note, delete the rows ticked in the grid, filter by product group,
' and optionally total the quantities per product. Ticked rows can also be sent into the supplier
' order form fPedidosForn, and the list can be printed as a PDF. Load picks the web or local
' connection, and every activation reopens the database. Only the first activation clears the
' screen and fills the grid. Product and group codes are resolved into description labels, and a
' non-empty label is what allows an insert or turns on the group filter.
Imports MySql.Data.MySqlClient

Public Class fProdutosFaltas
    ''' <summary>
    ''' Set by Active_Load after the first activation, so the initial fill runs once and Limpa_Tela
    ''' stops clearing the fields from then on.
    ''' </summary>
    Dim vLoad As Boolean = False
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String

#Region "Very big top form config"

    ''' <summary>
    ''' Cursor offsets inside pnlTitulo, recorded while no mouse button is held; the moverSpeed pair
    ''' does the same for lblTitulo.
    ''' </summary>
    Private mover As Single
    Private moverX As Single
    Private moverSpeed As Single
    Private moverSpeedX As Single

    ''' <summary>
    ''' Drags the window by its title label. Example: a grab at X=40 followed by a move to X=55 adds
    ''' 15 to Left, so the grab point stays under the cursor.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove

        If e.Button = Windows.Forms.MouseButtons.None Then

            moverSpeed = e.X
            moverSpeedX = e.Y
        Else
            Me.Left += e.X - moverSpeed   'Left
            Me.Top += e.Y - moverSpeedX  'Top
        End If

    End Sub

    ''' <summary>
    ''' Drags the window by its title panel, with its own offsets, so moving over the label does not
    ''' disturb this one.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove

        If e.Button = Windows.Forms.MouseButtons.None Then 'MouseMove

            mover = e.X
            moverX = e.Y
        Else
            Me.Left += e.X - mover 'Left
            Me.Top += e.Y - moverX  'Top
        End If
    End Sub

#End Region

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub

#Region "Toolbox Principal"

    ''' <summary>
    ''' Places the form a third of the spare body height below fPrincipal's title bar. Example: a
    ''' body of 600 and a form of 300 puts it 100 below the title. It also sits 20 pixels right of
    ''' the fixed menu.
    ''' </summary>
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb  'Define a Conexão com o Banco de Dados
        Else
            vlADOCom = vgADOComLoc
        End If

    End Sub

    ''' <summary>
    ''' Runs on every activation, so the connection is checked each time the form regains focus, and
    ''' the form closes if it cannot be opened.
    ''' </summary>
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", vbInformation + vbOKOnly, "Aviso")
            Me.Close()
            Exit Sub
        End If

        If Not vLoad Then
            Active_Load()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next tab stop, wrapping at the end. The named boxes keep Enter for
    ''' themselves; setting Handled stops the key from being processed further.
    ''' </summary>
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = Chr(13) Then

            ' Se não pertencer é porque está dando Enter no botão (anterior ao tabStop).
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            Dim vForm = CType(sender, Control)
            vForm.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If


        If e.KeyChar = Chr(27) Then
        End If

    End Sub

    ''' <summary>
    ''' Up arrow moves focus back one control through Shift+Tab. The observation box and the
    ''' contacts grid are excluded so Up keeps its normal movement there.
    ''' </summary>
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

        If e.KeyCode = Keys.F1 Then
        End If

    End Sub

    ''' <summary>
    ''' Limpa_Tela must run before vLoad is set, so the first call still clears the fields.
    ''' </summary>
    Private Sub Active_Load()
        Me.btnACadastro.PN_Checked = True

        Limpa_Tela()

        vLoad = True
    End Sub

#End Region


    ''' <summary>
    ''' Resets the sum option and refills the grid on every call; fields are cleared only before the
    ''' first load has finished.
    ''' </summary>
    Private Sub Limpa_Tela()

        If Not vLoad Then
            cForms.Clear(Me) 'Limpa os campos em tela.
        End If

        chkSomar.Checked = False

        Preenche_grdProdutos()

    End Sub

    ''' <summary>
    ''' Turns any value into text (Nothing becomes empty) and escapes it for use inside a
    ''' single-quoted MySQL literal. Every query in this form is built by concatenation through it.
    ''' </summary>
    Private Function SqlTexto(ByVal vValor As Object) As String
        Return MySqlHelper.EscapeString(Convert.ToString(vValor))
    End Function

    ''' <summary>
    ''' Pads the code with cFormat.Digito6 and does nothing if it matches TextAnterior. Otherwise it
    ''' clears the label and looks the code up; when vIDNew is set after the lookup, the label stays
    ''' empty and the insert is refused.
    ''' </summary>
    Private Sub Procura_Produto()
        Dim vqtProd As DataRow

        txtProduto.Text = cFormat.Digito6(txtProduto.Text)
        If txtProduto.Text = txtProduto.TextAnterior Then Exit Sub

        lblProduto.Text = ""

        'Procura Produto.
        If txtProduto.Text = "" Then Exit Sub
        vqtProd = vlADOCom.FindRow("produtos", "CodigoProduto = '" & SqlTexto(txtProduto.Text) & "' ")
        If vlADOCom.vIDNew Then Exit Sub

        txtProduto.Text = vqtProd("CodigoProduto").ToString
        lblProduto.Text = vqtProd("Descricao").ToString

    End Sub

    Private Sub txtProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtProduto.TextChangeComplete
        Procura_Produto()
    End Sub

    ''' <summary>
    ''' Takes the code and description picked in the modal search. Selecting fPrincipal and then
    ''' this form brings focus back here.
    ''' </summary>
    Private Sub btnFindProd_Click(sender As Object, e As EventArgs) Handles btnFindProd.Click
        cForms.OpenModal(fConsultaProdutos)

        txtProduto.Text = fConsultaProdutos.lblCodigo.Text
        lblProduto.Text = fConsultaProdutos.lblDescricao.Text

        fPrincipal.Select() : Me.Select()
    End Sub

    ''' <summary>
    ''' Same flow as Procura_Produto against produtos_grupos, formatted with cFormat.SubGrupo; a
    ''' filled lblGrupo enables the grid filter.
    ''' </summary>
    Private Sub Procura_Grupo()

        Dim vqtProd As DataRow

        txtGrupo.Text = cFormat.SubGrupo(txtGrupo.Text)
        If txtGrupo.Text = txtGrupo.TextAnterior Then Exit Sub

        lblGrupo.Text = ""

        'Procura Grupo.
        If txtGrupo.Text = "" Then Exit Sub
        vqtProd = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & SqlTexto(txtGrupo.Text) & "' ")
        If vlADOCom.vIDNew Then Exit Sub

        txtGrupo.Text = vqtProd("Codigo").ToString
        lblGrupo.Text = vqtProd("Descricao").ToString

    End Sub
    Private Sub txtGrupo_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupo.TextChangeComplete
        Procura_Grupo()
    End Sub

    ''' <summary>
    ''' Configures the shared pGeral search with its columns, title, table and search field, copies
    ''' the choice back, then disposes pGeral once it is read.
    ''' </summary>
    Private Sub btnFindGrupo_Click(sender As Object, e As EventArgs) Handles btnFindGrupo.Click

        'Pesquisa Grupo
        fPrincipal.pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        fPrincipal.pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        fPrincipal.pGeral.lblTitulo.Text = "Pesquisa de Grupos"
        fPrincipal.pGeral.vTabela = "produtos_grupos"
        fPrincipal.pGeral.vCampoLike = "Descricao"
        cForms.OpenModal(fPrincipal.pGeral)

        txtGrupo.Text = fPrincipal.pGeral.lblCodigo.Text
        lblGrupo.Text = fPrincipal.pGeral.lblDescricao.Text
        fPrincipal.pGeral.Dispose()

        fPrincipal.Select() : Me.Select()
    End Sub

    ''' <summary>
    ''' Left joins keep shortage rows even without a matching product or user. Stock is the sum of
    ''' the two stock columns. When summing, rows are grouped per product: entries of 3 and 5 for
    ''' one product show as a single row of 8.
    ''' </summary>
    Private Sub Preenche_grdProdutos()

        Dim vSql As String = ""
        Dim vtable As System.Data.DataTable
        Dim vPesq As New System.Text.StringBuilder

        ' Filters only when the group was resolved into a description, using the code typed in
        ' txtGrupo.
        If Not lblGrupo.Text = "" Then vPesq.Append("Where produtos.Grupo = '" & SqlTexto(txtGrupo.Text) & "'")
        If chkSomar.Checked Then vPesq.Append("Group By pedfornfaltas.CodigoProduto ")

        Dim vSqlC1 As String = "Left Join produtos on pedfornfaltas.CodigoProduto = produtos.CodigoProduto "
        vSqlC1 = vSqlC1 & "Left Join usuarios on usuarios.id = pedfornfaltas.cabin_usu "

        Dim vSqlP1 As String = "Select pedfornfaltas.*, produtos.Unidade as 'Unidade', usuarios.nome as usuarionome, "
        vSqlP1 = vSqlP1 & "(produtos.EstQuantidade_000001 + produtos.EstQuantidade_000002) as 'EstoqTotal' "
        If chkSomar.Checked Then
            vSqlP1 = vSqlP1 & ", SUM(pedfornfaltas.Quantidade) as 'ProdQuantidade' "
        Else
            vSqlP1 = vSqlP1 & ", pedfornfaltas.Quantidade as 'ProdQuantidade' "
        End If
        vSqlP1 = vSqlP1 & "from pedfornfaltas "

        vSql = vSqlP1 & vSqlC1 & vPesq.ToString
        vtable = vlADOCom.FillTable(vSql)
        cGridview.Fill(grdProdutos, vtable, Nothing)

        ' Records the mode the grid was filled in, so deletion follows what the grid shows even if
        ' the checkbox is changed afterwards.
        lblSomar.Text = chkSomar.Checked.ToString
    End Sub


    Private Sub btnIncluir_Click(sender As Object, e As EventArgs) Handles btnIncluir.Click
        Inclui_ProdutosFalta()
    End Sub

    Private Sub Inclui_ProdutosFalta()
        Dim vRow As DataRow

        If lblProduto.Text = "" Then
            mPNAlert.ShowAlert("Informe um produto.", mPNAlert.PNAlertType.Warning, "")
            Exit Sub
        End If

        ' A non-numeric quantity is replaced by 1 before saving.
        If Not IsNumeric(txtQuantidade.Text) Then txtQuantidade.Text = "1"
        vRow = vlADOCom.FindRow("pedfornfaltas", "Id = 'New'") 'Cria novo registro.

        vRow("DataInclusao") = Date.Now
        vRow("cabin_usu") = vgUsuario.Id
        vRow("CodigoProduto") = txtProduto.Text
        vRow("Descricao") = lblProduto.Text
        vRow("Quantidade") = txtQuantidade.Text
        vRow("Observacao") = txtObservacao.Text
        ' Saves the new row filled above; the grid is then refilled and the product is cleared for
        ' the next entry.
        vlADOCom.UpdateRow(Nothing)

        Preenche_grdProdutos()

        txtProduto.Text = "" : lblProduto.Text = ""
        txtProduto.SetFocus()
        mPNAlert.ShowAlert("Incluído em faltas.", mPNAlert.PNAlertType.Success, "")

    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        Exclui_ProdutosFalta()
    End Sub

    ''' <summary>
    ''' Walks every grid row and deletes each ticked one; the grid is refilled and a message shown
    ''' only if at least one was deleted.
    ''' </summary>
    Private Sub Exclui_ProdutosFalta()
        Dim vExcluiu As Boolean = False

        If IsNothing(grdProdutos.CurrentRow) Then Exit Sub

        For i = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(i).Cells("colpSel").FormattedValue = True Then
                ' The label holds "True" or "False", which VB converts to Boolean. A summed row
                ' stands for all of a product's entries, so deletion goes by product code;
                ' otherwise it goes by the row Id.
                If lblSomar.Text Then 'Se está somando, exclui todas as faltas do produto.
                    vlADOCom.Comando_SQL("Delete from pedfornfaltas Where CodigoProduto = '" & SqlTexto(grdProdutos.Rows(i).Cells("colpCodigo").FormattedValue) & "' ", False)
                    vExcluiu = True
                Else
                    vlADOCom.Comando_SQL("Delete from pedfornfaltas Where Id = '" & SqlTexto(grdProdutos.Rows(i).Cells("colpId").FormattedValue) & "' ", False)
                    vExcluiu = True
                End If
            End If
        Next

        If vExcluiu Then
            mPNAlert.ShowAlert("Excluído com sucesso.", mPNAlert.PNAlertType.Success, "")
            Preenche_grdProdutos()
        End If

    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Preenche_grdProdutos()
    End Sub


    Private Sub grdProdutos_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        sender.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub
    ''' <summary>
    ''' Commits the checkbox edit as soon as it is clicked, so colpSel's FormattedValue is current
    ''' when deletion or ordering reads it.
    ''' </summary>
    Private Sub grdProdutos2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellContentClick
        sender.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub


    ''' <summary>
    ''' Opens the order form and, for each ticked row, uses the row index from its Procura_Produto
    ''' to set the quantity and recalculate that subtotal. The quantity copied is the total or the
    ''' single entry, depending on the grid's mode.
    ''' </summary>
    Private Sub btnPedir_Click(sender As Object, e As EventArgs) Handles btnPedir.Click
        Dim vRowId As Integer

        cForms.openChildForm(fPedidosForn)

        For i = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(i).Cells("colpSel").FormattedValue = True Then
                vRowId = fPedidosForn.Procura_Produto(grdProdutos.Rows(i).Cells("colpCodigo").FormattedValue)
                fPedidosForn.grdProdutos.Rows(vRowId).Cells("colbQuantidade").Value = grdProdutos.Rows(i).Cells("colpQuantidade").FormattedValue
                fPedidosForn.Calcula_SubTotalItem(vRowId)
            End If
        Next

        fPedidosForn.Select()

    End Sub

    ''' <summary>
    ''' Enter steps from product to quantity, from quantity to observation, and from observation to
    ''' inserting the entry.
    ''' </summary>
    Private Sub txtProduto_KeyPressEnter(sender As Object, e As EventArgs) Handles txtProduto.KeyPressEnter
        txtQuantidade.SetFocus()
    End Sub

    Private Sub txtQuantidade_KeyPressEnter(sender As Object, e As EventArgs) Handles txtQuantidade.KeyPressEnter
        txtObservacao.SetFocus()
    End Sub

    Private Sub txtObservacao_KeyPressEnter(sender As Object, e As EventArgs) Handles txtObservacao.KeyPressEnter
        Inclui_ProdutosFalta()
    End Sub


    ''' <summary>
    ''' Sends the form's fields as JSON plus the grid as a table into the Faltas HTML template under
    ''' the application path, then opens the resulting PDF.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim vPDF As cPDF = New cPDF

        vPDF.JSonObj = cForms.Form2JSon(Me)

        'GridviewtoDatatable com algumas colunas.
        vPDF.DatatableObj.Add(cForms.GridviewToDataTable(grdProdutos, -1))

        vPDF.Imprime_HTML(Funcoes.App_Path() & "\Relatorios\Produtos\PDF3-Faltas.html")
        vPDF.PDFOpen(vPDF.HTMLMascara, True)

    End Sub


End Class
