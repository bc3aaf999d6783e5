''' <summary>
''' Builds a purchase order to a supplier. The user picks the supplier by code or by CPF/CNPJ and
''' fills a product grid in which each line holds a price, a quantity, a percentage discount and two
''' subtotals. Grid and text-box events call Procura_Produto, which calls Calcula_SubTotalItem,
''' which calls Calcula_Total, so each edit ends with the header totals and discount fields
''' refreshed. Saving writes one header row to pedfornc and one pedforni row for each filled line,
''' keyed by "PDC-" plus the header id and the 1-based line number. vlADOCom is chosen in Load and
''' must be set before Activated opens it, and Procura_Pedido reloads a saved order by replaying its
''' items through the same grid methods.
''' </summary>
Public Class fPedidosForn
    ''' <summary>
    ''' Guards Active_Load so the screen clearing and the access check run on the first Activated
    ''' only, not each time the form gets focus back.
    ''' </summary>
    Dim vLoad As Boolean = False
    ''' <summary>
    ''' Set in Load to the web or the local connection; every lookup and save on this form goes
    ''' through it.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim varValorAnteriorCell As String
    ''' <summary>
    ''' ce/cf and cg/ch hold the pointer's position inside the title label and the title panel. They
    ''' are recorded while no button is down, and a drag then moves the form by how far the pointer
    ''' has strayed from that point.
    ''' </summary>
    Private ce, cf, cg, ch As Single

    Public Sub New()

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione qualquer inicialização após a chamada InitializeComponent().

    End Sub

#Region "Botões de ações do Formulário/Title Bar"
    ''' <summary>
    ''' Example: a grab at X=40 followed by a move to X=55 with the button held moves the form 15 px
    ''' right. The form moves under the pointer, so the next event reads X close to 40 again.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            ce = e.X : cf = e.Y
        Else : Me.Left = Me.Left + (e.X - ce) : Me.Top = Me.Top + (e.Y - cf) : End If
    End Sub

    ''' <summary>
    ''' Keeps its own offset pair because the panel's local coordinates differ from the label's.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            cg = e.X : ch = e.Y
        Else : Me.Left = Me.Left + (e.X - cg) : Me.Top = Me.Top + (e.Y - ch) : End If
    End Sub

    Private Sub btnMenuH_Click(sender As Object, e As EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = (Not pnlMenuL.Visible)
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub
#End Region

#Region "Eventos gerais do Formulário"

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form below the main form's title bar, a third of the spare body height down,
        ' and 20 px to the right of the fixed menu. Example: with a body of 600 px and a form of
        ' 450 px, the top is 50 px below the title bar.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        ' varServidorWebBool decides which connection every later call uses.
        If varServidorWebBool = True Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' OpenBD runs on every activation. If it fails, the form closes before any setup or access
        ' check.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If
        If vLoad = False Then
            Active_Load()
            ' Access is checked only after Active_Load has prepared the screen, and a refusal
            ' closes the form at once.
            If Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Pedidos.Fornec.Incluir", vgUsuario, vlADOCom) = False Then  'verifica acesso
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
                Me.Close()
                Exit Sub
            End If
        End If

    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves to the next field like Tab, except in the three named fields, where Enter is
        ' left alone.
        If e.KeyChar = Chr(13) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            ' sender is the form itself. The arguments ask to move forward, to tab stops only,
            ' into nested controls, and to wrap around at the end.
            Dim W As Control = DirectCast(sender, Control)
            W.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then
        End If
    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up arrow steps back one field by sending Shift+Tab, except in the observation box.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
        End If
    End Sub
#End Region

#Region "Funções e Sub do formulário"

    ''' <summary>
    ''' Runs once per form life, through vLoad. It selects the first menu button and starts from a
    ''' cleared screen.
    ''' </summary>
    Private Sub Active_Load()
        btnACadastro.PN_Checked = True
        Limpa_Tela()
        vLoad = True
    End Sub

    ''' <summary>
    ''' After the generic clear, the grid is made editable and product search is enabled. Delete
    ''' stays disabled until a line with a description is selected.
    ''' </summary>
    Private Sub Limpa_Tela()
        mForms.cForms.Clear(Me)
        grdProdutos.ReadOnly = False
        Me.btnFindProdutos.Enabled = True
        Me.btnExcluirProduto.Enabled = False
        chkEfetuado.Checked = False
        grdProdutos.Select()
    End Sub

    ''' <summary>
    ''' Switches every header field and the grid controls on or off together.
    ''' </summary>
    Private Sub Habilitar_Campos(varEnabled As Boolean)

        txtCodigoForn.Enabled = varEnabled
        txtCPFForn.Enabled = varEnabled
        btnFindForn.Enabled = varEnabled
        dtDataCompra.Enabled = varEnabled
        dtPrevChegar.Enabled = varEnabled
        txtRepresentante.Enabled = varEnabled
        txtObservacao.Enabled = varEnabled
        txtCondPag.Enabled = varEnabled
        txtValorFrete.Enabled = varEnabled
        grdProdutos.Enabled = varEnabled
        btnFindProdutos.Enabled = varEnabled
        btnExcluirProduto.Enabled = varEnabled
        txtDescontoRS.Enabled = varEnabled
        txtDscntPrcnt.Enabled = varEnabled

    End Sub

    ''' <summary>
    ''' Normalises the code with Digito6 and skips the lookup when the code is non-empty and
    ''' unchanged. Otherwise it clears the CPF and address fields and fills them again only when
    ''' FindRow leaves vIDNew False.
    ''' </summary>
    Private Sub Procura_FornecedorCod()

        txtCodigoForn.Text = Digito6(txtCodigoForn.Text)
        ' An empty code still goes through, so the supplier fields are cleared and the lookup runs
        ' with an empty code.
        If txtCodigoForn.Text = txtCodigoForn.TextAnterior And txtCodigoForn.Text <> "" Then Exit Sub
        txtCPFForn.Text = ""
        lblFornecedor.Text = ""
        lblEndereco.Text = ""
        lblMunicipio.Text = ""
        Dim vRow As DataRow

        vRow = vlADOCom.FindRow("clientes", "Codigo = '" & txtCodigoForn.Text & "'")
        If vlADOCom.vIDNew = False Then
            txtCPFForn.Text = vRow("CPF").ToString
            lblFornecedor.Text = vRow("Nome").ToString
            lblEndereco.Text = vRow("Endereco").ToString
            lblMunicipio.Text = vRow("Municipio").ToString
        End If

    End Sub

    ''' <summary>
    ''' Input that fails Confere_CPF_CNPJ changes nothing. Formatting comes before the comparison,
    ''' so the same document typed with different punctuation counts as unchanged.
    ''' </summary>
    Private Sub Procura_FornecedorCPF()
        If Confere_CPF_CNPJ(txtCPFForn.Text) = False Then Exit Sub
        txtCPFForn.Text = Format_CPFCNPJ(txtCPFForn.Text, False)
        If txtCPFForn.Text = txtCPFForn.TextAnterior And txtCPFForn.Text <> "" Then Exit Sub
        txtCodigoForn.Text = ""
        lblFornecedor.Text = ""
        lblEndereco.Text = ""
        lblMunicipio.Text = ""
        Dim vRow As DataRow

        vRow = vlADOCom.FindRow("clientes", "CPF = '" & txtCPFForn.Text & "'")
        If vlADOCom.vIDNew = False Then
            txtCodigoForn.Text = vRow("Codigo").ToString
            lblFornecedor.Text = vRow("Nome").ToString
            lblEndereco.Text = vRow("Endereco").ToString
            lblMunicipio.Text = vRow("Municipio").ToString
        End If

    End Sub

#End Region

#Region "Código e Nome do fornecedor"
    Private Sub txtCodigoForn_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoForn.TextChangeComplete
        Procura_FornecedorCod()
    End Sub

    Private Sub txtCPFForn_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPFForn.TextChangeComplete
        Procura_FornecedorCPF()
    End Sub

    ''' <summary>
    ''' Sets up the shared search form (columns, title, table and the field searched with LIKE),
    ''' opens it modally and reads the chosen code from its lblCodigo.
    ''' </summary>
    Private Sub btnFindForn_Click(sender As Object, e As EventArgs) Handles btnFindForn.Click

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Fornecedores"
        pGeral.vTabela = "clientes"
        pGeral.vCampoLike = "Nome"

        mForms.cForms.OpenModal(pGeral)

        txtCodigoForn.Text = pGeral.lblCodigo.Text

        ' Disposing the default instance makes the next use build a fresh form, so the columns
        ' added above do not pile up over repeated searches.
        pGeral.Dispose()

        ' Runs the normal code lookup, which also handles a cancelled search.
        Procura_FornecedorCod()

        ' Selecting the main form and then this one brings focus back after the modal window
        ' closes.
        fPrincipal.Select()
        Me.Select()

    End Sub

#End Region

#Region "Grid produtos"

    Private Sub grdProdutos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellEndEdit
        ' The row and column indexes are converted to Integer through a string and late-bound
        ' arithmetic.
        Dim vRow As Integer = e.RowIndex.ToString * 1
        Dim vCol As Integer = e.ColumnIndex.ToString * 1
        Dim varColName As String = grdProdutos.Columns(vCol).Name
        Dim vVlCampo As String = grdProdutos.Rows(vRow).Cells(vCol).FormattedValue

        ' The grid's new row is handled apart from committed rows, because its code is only
        ' available from CellValidating.
        If varColName = "colbCodigoProduto" Then
            If grdProdutos.Rows(vRow).IsNewRow Then
                ' Under Mono the new row becomes a row, with the typed code, only after this event.
                Dim varCodigoNovaLinha As String = varValorNovaLinha
                ' BeginInvoke waits until the grid has finished committing the row. Then the
                ' current cell is put back on that row, because Procura_Produto works on
                ' CurrentRow.
                Me.BeginInvoke(Sub()
                                   grdProdutos.CurrentCell = grdProdutos.Rows(vRow).Cells("colbCodigoProduto")
                                   Procura_Produto(varCodigoNovaLinha)
                               End Sub)
            Else
                ' A committed row already holds the typed code, so it is read straight from the
                ' cell.
                Procura_Produto(grdProdutos.Rows(vRow).Cells("colbCodigoProduto").FormattedValue)
            End If
        End If
        ' Quantity falls back to 1 when it is not numeric or is at most zero: "abc", "0" and "-2"
        ' all become 1.
        If varColName = "colbQuantidade" Then
            If Not IsNumeric(grdProdutos.Rows(vRow).Cells("colbQuantidade").FormattedValue.ToString) Then
                grdProdutos.Rows(vRow).Cells("colbQuantidade").Value = 1
            Else
                If grdProdutos.Rows(vRow).Cells("colbQuantidade").FormattedValue * 1 <= 0 Then grdProdutos.Rows(vRow).Cells("colbQuantidade").Value = 1
            End If
        End If

        ' Any change to quantity, price or discount recomputes the line, and that also refreshes
        ' the totals.
        If varColName = "colbQuantidade" Or varColName = "colbValorUnitario" Or varColName = "colbDesconto" Then

            Calcula_SubTotalItem(vRow)

        End If

    End Sub

    ''' <summary>
    ''' Under Mono a grid's new row keeps no value until the edit that fills it has ended (the row is
    ''' added after CellEndEdit), so a code typed into it and closed with Enter reads empty in
    ''' CellEndEdit. The typed text is kept here for it.
    ''' </summary>
    Dim varValorNovaLinha As String = ""
    ''' <summary>
    ''' Runs before CellEndEdit for each edited cell. It is cleared first so that text from an
    ''' earlier new-row edit is never picked up for a committed row.
    ''' </summary>
    Private Sub grdProdutos_CellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs) Handles grdProdutos.CellValidating
        varValorNovaLinha = ""
        If grdProdutos.Rows(e.RowIndex).IsNewRow Then varValorNovaLinha = CStr(e.FormattedValue)
    End Sub

    ''' <summary>
    ''' Returns -1 for an empty or non-numeric code, and otherwise the index of the line it filled
    ''' or emptied. When the current line is the grid's new row, a blank row is inserted in its
    ''' place. The product then goes into a real row and the new row stays last.
    ''' </summary>
    Function Procura_Produto(varCodigo As String) As Integer

        If varCodigo = "" Or IsNumeric(varCodigo) = False Then
            ' The edited line, which holds the bad code, is left empty as for a code not found. A
            ' cancelled search ("") leaves a line that holds a product as it is.
            If Not IsNothing(grdProdutos.CurrentRow) AndAlso grdProdutos.CurrentRow.Cells("colbCodigoProduto").FormattedValue = varCodigo Then
                For Each vCelula As DataGridViewCell In grdProdutos.CurrentRow.Cells
                    vCelula.Value = Nothing
                Next
                Calcula_Total()
            End If
            Return -1
        End If
        ' The code is normalised the same way as supplier codes before it is queried.
        varCodigo = Digito6(varCodigo)
        Dim vgSQL As String
        Dim vQuery As String
        ' varTreads is empty, so the query reads "Select * from produtos Where CodigoProduto =
        ' '<code>' ".
        Dim varTreads As String = ""
        vgSQL = "Where CodigoProduto = '" & varCodigo & "' "
        vQuery = "Select * from produtos "
        vQuery = vQuery & varTreads & vgSQL

        Dim vRow As DataRow
        vRow = vlADOCom.FindRow(vQuery)
        ' Under Mono a grid just opened or cleared has no current row: the new row is made current.
        If IsNothing(grdProdutos.CurrentRow) Then grdProdutos.CurrentCell = grdProdutos.Rows(grdProdutos.Rows.Count - 1).Cells("colbCodigoProduto")
        Dim vidxrw As Integer = grdProdutos.CurrentRow.Index
        ' Inserting at Count-1 puts the blank row at vidxrw and pushes the new row one place down,
        ' so vidxrw now points at the inserted row.
        If grdProdutos.CurrentRow.Index = grdProdutos.Rows.Count - 1 Then
            grdProdutos.Rows.Insert(grdProdutos.Rows.Count - 1, "")
        End If
        ' A code that matches no product, or a failed lookup, fills nothing: the line is left empty
        ' and the totals are recomputed without it. Its index is still returned for the callers.
        If IsNothing(vRow) Or vlADOCom.vIDNew Then
            For Each vCelula As DataGridViewCell In grdProdutos.Rows(vidxrw).Cells
                vCelula.Value = Nothing
            Next
            Calcula_Total()
            Return vidxrw
        End If
        ' A found product starts with its sale price, quantity 1 and discount 0, so its subtotal
        ' equals the price until the user edits it.
        grdProdutos.Rows(vidxrw).Cells("colbCodigoProduto").Value = vRow("CodigoProduto").ToString
        grdProdutos.Rows(vidxrw).Cells("colbDescricao").Value = vRow("Descricao").ToString
        grdProdutos.Rows(vidxrw).Cells("colbValorUnitario").Value = Moeda(vRow("PrecoVenda").ToString, "", -1)
        grdProdutos.Rows(vidxrw).Cells("colbUnidade").Value = vRow("Unidade").ToString
        grdProdutos.Rows(vidxrw).Cells("colbQuantidade").Value = "1"
        grdProdutos.Rows(vidxrw).Cells("colbDesconto").Value = "0"
        Calcula_SubTotalItem(vidxrw)
        Return vidxrw

    End Function

    ''' <summary>
    ''' Skips lines without a code. Gross is unit price times quantity, the discount amount is
    ''' gross/100 times the percentage rounded through Moeda, the subtotal is gross minus that
    ''' amount, and SubTotalOrig keeps the gross. Example: 12.50 x 4 = 50 at 10% gives 5, so the
    ''' subtotal is 45 and the original is 50.
    ''' </summary>
    Sub Calcula_SubTotalItem(varIndex As Integer)
        If grdProdutos.Rows(varIndex).Cells("colbCodigoProduto").FormattedValue <> "" Then

            Dim varValUnit As Double = Moeda(grdProdutos.Rows(varIndex).Cells("colbValorUnitario").FormattedValue, "", -1)
            Dim varDesconto As Double = Moeda(grdProdutos.Rows(varIndex).Cells("colbDesconto").FormattedValue, "", -1)
            Dim varValQuant As Double = grdProdutos.Rows(varIndex).Cells("colbQuantidade").FormattedValue
            grdProdutos.Rows(varIndex).Cells("colbSubTotal").Value = Moeda(CStr(varValUnit), "0,00", -1)
            grdProdutos.Rows(varIndex).Cells("colbSubTotal").Value = Moeda(CStr(varValUnit * varValQuant - CDbl(Moeda(CStr((varValUnit * varValQuant / 100) * varDesconto), "", -1))), "", -1)
            grdProdutos.Rows(varIndex).Cells("colbSubTotalOrig").Value = Moeda(CStr(varValUnit * varValQuant), "", -1)
            Calcula_Total()
        End If

    End Sub

    ''' <summary>
    ''' Adds up the net subtotals and the gross originals of lines whose subtotal is numeric. The
    ''' header subtotal is the gross, the money discount is gross minus net, the percentage is
    ''' discount/gross*100, and the total is net plus freight. Example: gross 200, net 180 and
    ''' freight 15 give 200, 20, 10% and 195.
    ''' </summary>
    Private Sub Calcula_Total()
        Dim varTotProd As Double = 0
        Dim varSubTotal As Double = 0
        Dim vFrete As Double
        For vLn As Integer = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(vLn).Cells("colbSubTotal").FormattedValue <> "" And IsNumeric(grdProdutos.Rows(vLn).Cells("colbSubTotal").FormattedValue) Then
                varSubTotal += Moeda(grdProdutos.Rows(vLn).Cells("colbSubTotal").FormattedValue, "0", -1) * 1
                varTotProd += Moeda(grdProdutos.Rows(vLn).Cells("colbSubTotalOrig").FormattedValue, "0", -1) * 1
            End If
        Next
        vFrete = Moeda(txtValorFrete.Text, "0,00", -1)
        lblSubTotal.Text = Moeda(CStr(varTotProd), "0,00", -1)
        lblTotalLiquido.Text = Moeda(CStr(varSubTotal + vFrete), "0,00", -1)
        txtDescontoRS.Text = Moeda(CStr(varTotProd - varSubTotal), "0,00", -1)
        txtDscntPrcnt.Text = Moeda(CStr(CDbl(txtDescontoRS.Text) / varTotProd * 100), "0,00", -1)
        ' With no lines the percentage is 0/0, which formats as NaN and is shown as zero instead.
        If txtDscntPrcnt.Text = "NaN" Then txtDscntPrcnt.Text = "0,00"

    End Sub

    ''' <summary>
    ''' Gives the same percentage to every line that holds a code and recomputes each line, so
    ''' totals follow each line in turn.
    ''' </summary>
    Private Sub Calcula_DescontoItem(varDesconto As Double)

        For vLn As Integer = 0 To grdProdutos.Rows.Count - 1
            If grdProdutos.Rows(vLn).Cells("colbCodigoProduto").FormattedValue <> "" Then
                grdProdutos.Rows(vLn).Cells("colbDesconto").Value = Moeda(CStr(varDesconto), "0,00", -1)
                Calcula_SubTotalItem(vLn)
            End If
        Next

    End Sub

    Private Sub Corrigi_ValorR(varCorrecao As Double)
        Dim varValorAtual As Double = 0
        Dim varLinha As Integer = 0
        For vLn As Integer = 0 To grdProdutos.Rows.Count - 1
            If Moeda(grdProdutos.Rows(vLn).Cells("colbSubTotal").FormattedValue, "0", -1) > varValorAtual Then
                varValorAtual = grdProdutos.Rows(vLn).Cells("colbSubTotal").FormattedValue
                varLinha = vLn
            End If
        Next
        grdProdutos.Rows(varLinha).Cells("colbSubTotal").Value = Moeda(grdProdutos.Rows(varLinha).Cells("colbSubTotal").FormattedValue - varCorrecao, "0", -1)

        Calcula_Total()

    End Sub

    ''' <summary>
    ''' Ignored while there are no products. Non-numeric input becomes 0 and values above 100 are
    ''' capped at 100 before the percentage is applied to every line.
    ''' </summary>
    Private Sub txtDscntPrcnt_TextChangeComplete(sender As Object, e As EventArgs) Handles txtDscntPrcnt.TextChangeComplete
        If lblSubTotal.Text = "0,00" Or lblSubTotal.Text = "" Then Exit Sub
        If Not IsNumeric(Me.txtDscntPrcnt.Text) Then Me.txtDscntPrcnt.Text = "0"
        If Me.txtDscntPrcnt.Text * 1 > 100 Then Me.txtDscntPrcnt.Text = "100"

        Calcula_DescontoItem(CDbl(Me.txtDscntPrcnt.Text))

        Calcula_Total()

    End Sub

    ''' <summary>
    ''' A money discount is capped at the gross subtotal and turned into a percentage of it.
    ''' Example: 10 off 300 gives about 3.33%, which is then applied to each line.
    ''' </summary>
    Private Sub txtDscntR_TextChangeComplete(sender As Object, e As EventArgs) Handles txtDescontoRS.TextChangeComplete
        If lblSubTotal.Text = "0,00" Or lblSubTotal.Text = "" Then Exit Sub
        If Not IsNumeric(Me.txtDescontoRS.Text) Then Me.txtDescontoRS.Text = "0"
        If Me.txtDescontoRS.Text * 1 > lblSubTotal.Text * 1 Then Me.txtDescontoRS.Text = Me.lblSubTotal.Text

        Dim vDesconto As Double = Me.txtDescontoRS.Text
        txtDscntPrcnt.Text = Moeda(CStr((Me.txtDescontoRS.Text / Me.lblSubTotal.Text) * 100), "", -1)
        Calcula_DescontoItem(CDbl(txtDscntPrcnt.Text))

        Calcula_Total()

        ' Line-by-line rounding can leave the recomputed discount short or over. If the lines add
        ' up to 9.99 for a typed 10.00, the 0.01 left over is taken from the largest line.
        If txtDescontoRS.Text <> vDesconto Then Call Corrigi_ValorR(Moeda(CStr(vDesconto - txtDescontoRS.Text), "0", -1))

    End Sub

    ''' <summary>
    ''' Recomputes only the total: gross minus the money discount plus the new freight. The grid is
    ''' not touched.
    ''' </summary>
    Private Sub txtValorFrete_TextChangeComplete(sender As Object, e As EventArgs) Handles txtValorFrete.TextChangeComplete
        Dim vFrete As Double = Moeda(txtValorFrete.Text, "0,00", -1) * 1
        Dim vSubTot As Double = Moeda(lblSubTotal.Text, "0,00", -1) * 1 - Moeda(txtDescontoRS.Text, "0,00", -1) * 1
        lblTotalLiquido.Text = Moeda(CStr(vSubTot + vFrete), "", -1)
    End Sub

    ''' <summary>
    ''' Asks for confirmation only for a line with a description. Pressing on an empty line just
    ''' disables the delete button.
    ''' </summary>
    Private Sub Excluir_ItemGrdProdutos()
        Dim vIdx As Integer = grdProdutos.CurrentRow.Index
        If grdProdutos.Rows(vIdx).Cells("colbDescricao").FormattedValue <> "" Then
            If (MsgBox("Confirma excluir item : " & vbCrLf & grdProdutos.Rows(vIdx).Cells("colbDescricao").FormattedValue & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.Question, "Confirmação") = MsgBoxResult.No) Then Exit Sub
        Else
            btnExcluirProduto.Enabled = False
            Exit Sub
        End If
        ' A failed Remove, for example on the grid's uncommitted new row, is ignored, and the
        ' totals are still recomputed.
        Try
            grdProdutos.Rows.Remove(grdProdutos.CurrentRow)
        Catch ex As Exception
        End Try
        Calcula_Total()
    End Sub

    Private Sub grdProdutos_KeyDown(sender As Object, e As KeyEventArgs) Handles grdProdutos.KeyDown
        If e.KeyCode = Keys.Delete Then

            Excluir_ItemGrdProdutos()

        End If

    End Sub

    ''' <summary>
    ''' A cancelled search returns an empty code. Procura_Produto then returns -1 and leaves a line
    ''' that already holds a product unchanged.
    ''' </summary>
    Private Sub btnFindProdutos_Click(sender As Object, e As EventArgs) Handles btnFindProdutos.Click
        mForms.cForms.OpenModal(fConsultaProdutos)

        Procura_Produto(fConsultaProdutos.lblCodigo.Text)
        fPrincipal.Select()
        Me.Select()
        grdProdutos.Select()
    End Sub

    Private Sub btnExcluirProduto_Click(sender As Object, e As EventArgs) Handles btnExcluirProduto.Click
        Excluir_ItemGrdProdutos()
    End Sub

    ''' <summary>
    ''' The delete button follows whether the selected line has a description. The search button is
    ''' enabled here but never disabled.
    ''' </summary>
    Private Sub grdProdutos_SelectionChanged(sender As Object, e As EventArgs) Handles grdProdutos.SelectionChanged
        If IsNothing(grdProdutos.CurrentRow) = True Then Exit Sub
        Dim vIndex As Integer = grdProdutos.CurrentRow.Index
        If grdProdutos.Rows(vIndex).Cells("colbDescricao").FormattedValue <> "" Then
            btnFindProdutos.Enabled = True
            btnExcluirProduto.Enabled = True
        Else
            btnExcluirProduto.Enabled = False
        End If

    End Sub

#End Region

#Region "Gravar Pedido"
    ''' <summary>
    ''' The screen is cleared only after a successful save, so a failed save keeps what was typed.
    ''' </summary>
    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        If Grava_Pedido() = True Then
            mPNAlert.ShowAlert("Pedido gravado com sucesso!", mPNAlert.PNAlertType.Success, "")
            Limpa_Tela()
        End If
    End Sub

    ''' <summary>
    ''' The only check made is that the grid has at least one row.
    ''' </summary>
    Private Function Confere_Dados() As Boolean
        If grdProdutos.Rows.Count <= 0 Then Return False
        Return True
    End Function

    ''' <summary>
    ''' FindRow on lblId gives the header row to fill, and Nothing aborts the save. After UpdateRow,
    ''' GetRowID supplies the id that the items point to. Example: id 57 gives Id_Referencia
    ''' "PDC-57", and the third grid line is saved as Item 3.
    ''' </summary>
    Private Function Grava_Pedido() As Boolean
        Dim vRow As DataRow

        If Confere_Dados() = False Then Return False
        vRow = vlADOCom.FindRow("pedfornc", "Id = '" & lblId.Text & "' ")

        If IsNothing(vRow) Then
            mPNAlert.ShowAlert("Erro ao gravar.", mPNAlert.PNAlertType.Error, "")
            Return False
        End If

        ' A checked box is saved as "A" and an unchecked one as "E". Procura_Pedido reads the code
        ' back the other way round.
        If chkEfetuado.Checked = True Then vRow("Situacao") = "A" Else vRow("Situacao") = "E"
        vRow("CodigoLoja") = vgEmpresaCodigo
        vRow("CodigoFornecedor") = txtCodigoForn.Text
        vRow("NomeRepresentante") = txtRepresentante.Text
        vRow("CondicaoPagamento") = txtCondPag.Text
        vRow("DataPedido") = dtDataCompra.Value
        vRow("PrevisaoEntrega") = dtPrevChegar.Value
        vRow("ValorFrete") = Moeda(txtValorFrete.Text, "0,00", -1)
        vRow("TotalProdutos") = lblSubTotal.Text
        vRow("TotalPedido") = lblTotalLiquido.Text
        vRow("Observacao") = txtObservacao.Text
        vlADOCom.UpdateRow(Nothing)
        Dim varID As Integer = vlADOCom.GetRowID

        vlADOCom.UpdateRow(Nothing)

        Dim vUltItem As Integer = 0
        For vLn As Integer = 0 To grdProdutos.Rows.Count - 1
            ' Item numbers follow grid positions, so an empty line deletes any item stored under
            ' its number, and numbering may have gaps.
            If grdProdutos.Rows(vLn).Cells("colbCodigoProduto").FormattedValue = "" Then
                ' A line left empty drops the item stored under its number.
                Using vComando As New MySql.Data.MySqlClient.MySqlCommand("Delete from pedforni Where Item = @Item And Id_Referencia = @Ref", vlADOCom.vADOComLoc)
                    vComando.Parameters.AddWithValue("@Item", vLn + 1)
                    vComando.Parameters.AddWithValue("@Ref", "PDC-" & varID)
                    vComando.ExecuteNonQuery()
                End Using
                Continue For
            End If
            ' Fetches the stored item with this number, or a row to fill, and overwrites every
            ' field from the grid.
            vRow = vlADOCom.FindRow("pedforni", "Id_Referencia = 'PDC-" & varID & "' And Item = '" & vLn + 1 & "'")
            vRow("Id_Referencia") = "PDC-" & varID
            vRow("DataPedido") = dtDataCompra.Value
            vRow("PrevisaoEntrega") = dtPrevChegar.Value
            vRow("Item") = vLn + 1
            vRow("CodigoProduto") = grdProdutos.Rows(vLn).Cells("colbCodigoProduto").FormattedValue
            vRow("Quantidade") = grdProdutos.Rows(vLn).Cells("colbQuantidade").FormattedValue
            vRow("ValorUnitario") = grdProdutos.Rows(vLn).Cells("colbValorUnitario").FormattedValue
            vRow("DescontoPerc") = grdProdutos.Rows(vLn).Cells("colbDesconto").FormattedValue
            vRow("Subtotal") = grdProdutos.Rows(vLn).Cells("colbSubtotal").FormattedValue
            vlADOCom.UpdateRow(Nothing)
            ' Holds the number of the last line actually saved, which the final delete uses as its
            ' limit.
            vUltItem = vLn + 1
        Next

        ' Removes items numbered past the last saved row, so rows dropped from the grid disappear
        ' from the order.
        Using vComando As New MySql.Data.MySqlClient.MySqlCommand("Delete from pedforni Where Item > @Item And Id_Referencia = @Ref", vlADOCom.vADOComLoc)
            vComando.Parameters.AddWithValue("@Item", vUltItem)
            vComando.Parameters.AddWithValue("@Ref", "PDC-" & varID)
            vComando.ExecuteNonQuery()
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Discards the order on screen without saving.
    ''' </summary>
    Private Sub btnDesfazer_Click(sender As Object, e As EventArgs) Handles btnDesfazer.Click
        Limpa_Tela()
    End Sub

    Private Sub btnLFaltas_Click(sender As Object, e As EventArgs) Handles btnLFaltas.Click
        mForms.cForms.openChildForm(fProdutosFaltas)
    End Sub

    Private Sub btnAConsPedidos_Click(sender As Object, e As EventArgs) Handles btnAConsPedidos.Click
        mForms.cForms.openChildForm(fConsultaPedidos)
    End Sub

#End Region

    ''' <summary>
    ''' The caller sets lblId before calling. The id is read before Limpa_Tela and written back
    ''' after it, and a non-numeric lblId makes CInt throw.
    ''' </summary>
    Public Sub Procura_Pedido()

        Dim vRow As DataRow
        Dim varId As Integer = CInt(lblId.Text)

        Call Limpa_Tela()

        lblId.Text = varId
        vRow = vlADOCom.FindRow("pedfornc", "Id = '" & varId & "'")
        If vlADOCom.vIDNew = False Then
            txtCodigoForn.Text = vRow("CodigoFornecedor").ToString
            ' The supplier's name and address come from the normal code lookup.
            Procura_FornecedorCod()
            dtDataCompra.Value = Data(vRow("DataPedido").ToString)
            dtPrevChegar.Value = Data(vRow("PrevisaoEntrega").ToString)
            txtRepresentante.Text = vRow("NomeRepresentante").ToString
            txtObservacao.Text = vRow("Observacao").ToString
            txtCondPag.Text = vRow("CondicaoPagamento").ToString
            txtValorFrete.Text = vRow("ValorFrete").ToString
            ' Any code other than "E" shows the order as done, mirroring the save.
            If vRow("Situacao") = "E" Then chkEfetuado.Checked = False Else chkEfetuado.Checked = True
            Dim vItens As DataTable = vlADOCom.FillTable("pedforni", "Id_Referencia = 'PDC-" & varId & "'")
            ' Each item goes through Procura_Produto and is then expected at grid row vLn. An item
            ' whose product no longer exists leaves that line empty, and its subtotal is then
            ' skipped because the line has no code.
            For vLn As Integer = 0 To vItens.Rows.Count - 1
                vRow = vItens.Rows(vLn)
                Procura_Produto(vRow("CodigoProduto").ToString)
                ' Procura_Produto has already reset price, quantity and discount, so the saved values
                ' are written back here and the subtotal is recomputed.
                grdProdutos.Rows(vLn).Cells("colbValorUnitario").Value = Moeda(vRow("ValorUnitario").ToString, "0,00", -1)
                grdProdutos.Rows(vLn).Cells("colbQuantidade").Value = vRow("Quantidade").ToString
                grdProdutos.Rows(vLn).Cells("colbDesconto").Value = Moeda(vRow("DescontoPerc").ToString, "0,00", -1)
                Calcula_SubTotalItem(vLn)
            Next

        End If

    End Sub

End Class
