' Runs a product record screen. Activating the form opens the database connection and, on the
' first activation only, positions the window and loads its defaults. Procura_Registro is the main
' load path: it pads the typed product code, fetches the product row and fills every field, the
' promotion block and a per-company stock grid. Procura_Produto_CBarras finds a product by barcode
' and then reloads through Procura_Registro. The title label and title panel let the borderless
' window be dragged, each with its own pair of offset fields.
Imports MySql.Data.MySqlClient
Partial Public Class fProdutosS21
    Inherits System.Windows.Forms.Form

    'Variaveis Banco de Dados

    Private cy As Single
    ''' <summary>
    ''' cy/cz hold the grab point inside lblTitulo and da/db the grab point inside pnlTitulo, so
    ''' dragging by one control never mixes with the other's offsets.
    ''' </summary>
    Private cz As Single
    Private da As Single
    Private db As Single

    ''' <summary>
    ''' With no button held, the cursor position is stored as the grab point. While a button is
    ''' held, the form moves by the distance from that point, e.g. grabbed at X=40 and now at X=55
    ''' moves Left by 15.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            Me.cy = e.X
            Me.cz = e.Y
        Else
            Me.Left = Me.Left + (e.X - Me.cy)
            Me.Top = Me.Top + (e.Y - Me.cz)
        End If
    End Sub

    Private Sub pnlTitulo_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = MouseButtons.None Then
            Me.da = e.X
            Me.db = e.Y
        Else
            Me.Left = Me.Left + (e.X - Me.da)
            Me.Top = Me.Top + (e.Y - Me.db)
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

    ''' <summary>
    ''' Runs on every activation, so the connection is reopened each time the form gets focus. A
    ''' failed open closes the form before any setup runs.
    ''' </summary>
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If mVariaveisG.varServidorWebBool = True Then
            vlADOCom = mVariaveisG.vgADOComWeb
        Else
            vlADOCom = mVariaveisG.vgADOComLoc
        End If
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        ' vLoad keeps positioning, border drawing and list loading to the first activation. Top
        ' adds one third of the free body height, e.g. body 600 and form 300 gives 100.
        If vLoad = False Then
            vLoad = True
            Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
            Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

            mForms.cForms.DrawBoderAddPnl(pnlBorda, Color.Silver)
            ' Lets pending paint messages run so the drawn border appears before the slower
            ' loading below.
            System.Windows.Forms.Application.DoEvents()
            btnACadastro.PN_Checked = True

            If mVariaveisG.varServidorWebBool = True Then btnAEstoque.Visible = False
            btnEtiquetas.Visible = mBDRaldevel.Config_VeltaTia2("Produtos.Etiquetas", "0", False, False)


            ' The tax combo must be filled before Limpa_Tela, which selects its first item only
            ' when items exist.
            Carrega_cboTributacoes()

            Limpa_Tela()
        Else
            System.Windows.Forms.Application.DoEvents()
        End If
        ' Focus goes to the barcode box only when no record is loaded.
        If lblID.Text = "" And txtDescricao.Text = "" Then txtCodigoBarras.SetFocus()
    End Sub

    ''' <summary>
    ''' Enter moves to the next control instead of being typed, except in txtObservacao where it
    ''' stays available for the notes. Escape triggers the undo button.
    ''' </summary>
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Chr(13) Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            Dim ctl As Control = CType(sender, Control)
            ctl.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then btnDesfazer.PerformClick()
    End Sub

    ''' <summary>
    ''' Up arrow sends Shift+Tab to step back a field. F1 opens the lookup that matches the focused
    ''' field.
    ''' </summary>
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
        If e.KeyCode = Keys.F1 Then
            If Me.ActiveControl.Name = "txtCodigoInterno" Then btnFind.PerformClick()
            If Me.ActiveControl.Name = "txtDescricao" Then btnFind.PerformClick()
            If Me.ActiveControl.Name = "txtGrupoInterno" Then btnFindGI.PerformClick()
            If Me.ActiveControl.Name = "txtFabricante" Then btnFindM.PerformClick()
            If Me.ActiveControl.Name = "txtNCM" Then btnFindNCM.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Each row adds Descricao as the shown text and Codigo as the item value. Setting index 0 on
    ''' an empty list throws, so that failure is swallowed.
    ''' </summary>
    Sub Carrega_cboTributacoes()
        cboTributacao.Items.Clear()
        Dim varDataTable As DataTable = vlADOCom.FillTable("grupo_fiscal", "Codigo")
        If Not IsNothing(varDataTable) Then
            For i = 0 To varDataTable.Rows.Count - 1
                mForms.cCombobox.AddItem(cboTributacao, varDataTable.Rows(i)("Descricao").ToString, varDataTable.Rows(i)("Codigo").ToString)
            Next
        End If
        Try
            cboTributacao.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub


    Private Sub Limpa_Tela()
        mForms.cForms.Clear(Me)
        varPrecoAnterior = 0
        chkAtivo.Checked = True

        chkCodBarras.Checked = False
        If cboTributacao.Items.Count > 0 Then cboTributacao.SelectedIndex = 0

        ' Unit defaults to "UN".
        mForms.cCombobox.SetIndex(cboUnidade, "UN", -1)
        btnPromocao.Visible = False

    End Sub


    ''' <summary>
    ''' A numeric code is padded to six digits, e.g. "42" becomes "000042". The typed barcode is
    ''' saved first because Limpa_Tela clears it and it is restored when the record has none.
    ''' </summary>
    Private Sub Procura_Registro()
        Dim strCodigoP, strCodigoBarras As String
        strCodigoP = txtCodigoProduto.Text
        strCodigoBarras = txtCodigoBarras.Text
        If IsNumeric(strCodigoP) Then
            strCodigoP = Format(CDbl(strCodigoP) * 1, "000000")
        Else
            strCodigoP = strCodigoP
        End If
        ' An empty code leaves the screen untouched, since the exit comes before Limpa_Tela.
        If strCodigoP = "" Then
            Exit Sub
        End If
        Limpa_Tela()
        lblID.Text = strCodigoP
        txtCodigoProduto.Text = lblID.Text

        Dim varDataRow As DataRow
        varDataRow = vlADOCom.FindRow("produtos", "CodigoProduto = '" & MySqlHelper.EscapeString(lblID.Text) & "'")
        ' vIDNew reports that no row matched, so the screen stays blank, marked as a new record.
        If vlADOCom.vIDNew = True Then
            lblID.Text = "New"
        Else

            ' The row's Id must equal the numeric product code, e.g. code "000042" needs Id 42. A
            ' mismatch stops loading.
            If CDbl(varDataRow("Id").ToString) * 1 <> CDbl(txtCodigoProduto.Text) * 1 Then
                MsgBox("Problemas com a codificação deste produto (id)." & vbCrLf & varDataRow("Descricao").ToString, vbInformation, "Aviso")
                txtCodigoProduto.SetFocus()
                Exit Sub

            End If

            ' Barcodes are stored wrapped in "|" characters, so a leading and a trailing pipe are
            ' stripped. chkCodBarras is checked when the barcode equals the product code.
            If varDataRow("CodigoBarras").ToString <> "" Then
                txtCodigoBarras.Text = varDataRow("CodigoBarras").ToString
                If cFormat.Left(txtCodigoBarras.Text, 1) = "|" Then txtCodigoBarras.Text = Mid(txtCodigoBarras.Text, 2, 999)
                If cFormat.Rigth(txtCodigoBarras.Text, 1) = "|" Then txtCodigoBarras.Text = Mid(txtCodigoBarras.Text, 1, Len(txtCodigoBarras.Text) - 1)
                If txtCodigoBarras.Text = txtCodigoProduto.Text Then chkCodBarras.Checked = True
            End If
            If txtCodigoBarras.Text = "" Then txtCodigoBarras.Text = strCodigoBarras

            ' A numeric Ativo value maps straight onto CheckState (0 unchecked, 1 checked, 2
            ' indeterminate). Anything else defaults to checked.
            If IsNumeric(varDataRow("Ativo").ToString) = True Then
                chkAtivo.CheckState = CInt(varDataRow("Ativo").ToString)
            Else
                chkAtivo.CheckState = CheckState.Checked
            End If

            txtDescricao.Text = varDataRow("Descricao").ToString

            lblCustoUlt.Text = cFormat.Moeda(varDataRow("UCusto_NotaFiscalGeral").ToString, "", -1)
            lblCustoMed.Text = cFormat.Moeda(varDataRow("MCusto_NotaFiscalGeral").ToString, "", -1)
            txtCusto.Text = lblCustoUlt.Text

            cboUnidade.Text = varDataRow("Unidade").ToString

            If varDataRow("PrecoVenda").ToString <> "" Then
                txtPrecoVenda.Text = cFormat.Moeda(varDataRow("PrecoVenda").ToString, "", -1)
                ' Keeps the loaded sale price so a later change can be compared against it.
                varPrecoAnterior = txtPrecoVenda.Text
            End If

            txtGrupoInterno.Text = varDataRow("Grupo").ToString
            Procura_GrupoInt()

            txtFabricante.Text = varDataRow("GrupoM").ToString
            Procura_Fabricante()

            txtMargem.Text = varDataRow("Margem").ToString

            mForms.cCombobox.SetIndex(cboTributacao, varDataRow("GrupoF").ToString, -1)

            txtObservacao.Text = varDataRow("Observacao").ToString


            ' The promotion button and price appear only when PrecoPromocao is numeric. Each date
            ' is applied only if it parses, and the end date also sets its checkbox.
            If IsNumeric(varDataRow("PrecoPromocao").ToString) = True Then
                btnPromocao.Visible = True
                txtPromocao.Text = cFormat.Moeda(varDataRow("PrecoPromocao").ToString, "", -1)

                If IsDate(varDataRow("DataEntradaPromocao").ToString) = True Then
                    dtPDataInicio.Value = CDate(varDataRow("DataEntradaPromocao").ToString)
                End If

                If IsDate(varDataRow("DataFimPromocao").ToString) = True Then
                    dtPDataFinal.Value = CDate(varDataRow("DataFimPromocao").ToString)
                    dtPDataFinal.Checked = True
                End If

            Else
                btnPromocao.Visible = False
            End If

            txtNCM.Text = varDataRow("NCM_SH").ToString
            Procura_NCM()

            Procura_GrdEstoque(varDataRow)
            ' If the stock-location label is still blank after loading, the company code is filled
            ' in and the location and stock lookups run.
            If lblEBLocal.Text = "" Then
                txtEBLocal.Text = mVariaveisG.vgEmpresaCodigo
                Procura_LocalB()
                Atualiza_EstoqueProdBaix()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Adds one grid row per company ordered by ID. The quantity column name comes from the padded
    ''' company code, e.g. code 3 reads "EstQuantidade_000003". A missing column throws and leaves
    ''' that cell empty.
    ''' </summary>
    Private Sub Procura_GrdEstoque(varRowProd As DataRow)
        ' Preenche o grid com o estoque de todas as empresas...
        Dim vData As DataTable = vlADOCom.FillTable("Empresas", " Order by ID")
        grdEstoque.Rows.Clear()
        For i As Integer = 0 To vData.Rows.Count - 1
            grdEstoque.Rows.Add()
            Dim ID As Integer = grdEstoque.Rows.Count - 1
            Dim vAux As String = "Matriz"
            vAux = vData.Rows(i)("ApelidoPasta").ToString
            grdEstoque.Rows(ID).Cells("colLocal").Value = vAux
            Try
                grdEstoque.Rows(ID).Cells("colQuantidade").Value = varRowProd("EstQuantidade_" & Format(CDbl(vData.Rows(i)("Codigo").ToString) * 1, "000000")).ToString
            Catch ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' The barcode is matched with pipes on both sides, as stored. Nothing happens on no match or
    ''' when that product is already shown. Otherwise the code box is set and the full load runs.
    ''' </summary>
    Sub Procura_Produto_CBarras()
        Dim varDataRow As DataRow
        If txtCodigoBarras.Text = "" Then Exit Sub
        varDataRow = vlADOCom.FindRow("produtos", "CodigoBarras like '|" & MySqlHelper.EscapeString(txtCodigoBarras.Text) & "|'")

        If vlADOCom.vIDNew = True Then Exit Sub
        If lblID.Text = varDataRow("CodigoProduto").ToString Then Exit Sub
        lblID.Text = CStr(varDataRow("Id"))
        txtCodigoProduto.Text = CStr(varDataRow("CodigoProduto"))
        Procura_Registro()

    End Sub
End Class
