' Sets up the grid editing behaviour, header buttons and carrier and tax-id fields of this form.
' Each time a grid cell starts editing, key handlers are attached to or removed from the editing
' TextBox for that column. The product code column gets a "*" shortcut that moves the typed text
' into the quantity column, and numeric columns accept only digits and one comma. Header buttons
' put a fixed code in txtOpFiscal, call Procura_OperacaoFiscal and show or hide the CFOP panel.
' Carrier data is stored through vgADOComLoc.Config_Set, and tax-id text is colored after checking
' it as a Brazilian CPF/CNPJ and then as a Uruguayan CI.
Imports System.Net.WebRequestMethods
Imports MySql.Data.MySqlClient
Imports System.Runtime.CompilerServices
Imports Newtonsoft.Json
Imports HtmlAgilityPack


Partial Public Class fEmissaoNFe
    Inherits System.Windows.Forms.Form


#Region "Ao Abrir"
    ''' <summary>
    ''' Holds an operation's description, purpose and six CFOP code strings as public fields with no
    ''' logic.
    ''' </summary>
    Private Class vOperacao
        Public Descricao As String
        Public Finalidade As String
        Public CFOP_TN As String
        Public CFOP_ST As String
        Public CFOPI_TN As String
        Public CFOPI_ST As String
        Public CFOP_PP_TN As String
        Public CFOP_PP_ST As String
    End Class

    Private Class cPermissoes
    End Class

#End Region

#Region " Produtos "

    ''' <summary>
    ''' The grid reuses one editing TextBox across columns, so each handler is removed before it is
    ''' added; without that, every edit would attach it again. Other columns remove it so the reused
    ''' control drops the behaviour. CType throws if a column's editing control is not a TextBox.
    ''' </summary>
    Private Sub grdProdutos_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdProdutos.EditingControlShowing
        Dim col As Integer = sender.CurrentCell.ColumnIndex
        Select Case sender.Columns(col).Name
            Case "colbCodigoProduto"
                With CType(e.Control, TextBox)
                    RemoveHandler .KeyPress, AddressOf txtEventosKey_Keypress
                    AddHandler .KeyPress, AddressOf txtEventosKey_Keypress

                    RemoveHandler .KeyDown, AddressOf grdProdutos_KeyDown
                    AddHandler .KeyDown, AddressOf grdProdutos_KeyDown
                End With
            Case Else
                With CType(e.Control, TextBox)
                    RemoveHandler .KeyPress, AddressOf txtEventosKey_Keypress
                    RemoveHandler .KeyDown, AddressOf grdProdutos_KeyDown
                End With
        End Select

        ' This Select runs on its own, so one column can get handlers from both blocks.
        Select Case sender.Columns(col).Name
            Case "colbQuantidade", "colbValorUnitario", "colbDesconto", "colbFrete", "colbOutrasDesp"
                With CType(e.Control, TextBox)
                    RemoveHandler .KeyPress, AddressOf txtEditValor_Keypress
                    AddHandler .KeyPress, AddressOf txtEditValor_Keypress
                End With
            Case Else
                With CType(e.Control, TextBox)
                    RemoveHandler .KeyPress, AddressOf txtEditValor_Keypress
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Typing "*" in the code cell moves the typed text into quantity, clears the code cell and
    ''' editor, and swallows the "*". For example, typing "3*" sets quantity 3. Text that is not
    ''' numeric, including empty text, becomes "1".
    ''' </summary>
    Private Sub txtEventosKey_Keypress(sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If e.KeyChar.ToString() = "*" Then
            Dim varQtde As String = sender.text
            If Not IsNumeric(varQtde) Then varQtde = "1"
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbQuantidade").Value = varQtde
            grdProdutos.Rows(grdProdutos.CurrentRow.Index).Cells("colbCodigoProduto").Value = ""
            sender.text = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only digits, backspace, "." and "," get through, and "." becomes ",". A comma typed when the
    ''' whole text already holds one is replaced before it is passed on, so "12,5" followed by "."
    ''' adds no second separator.
    ''' </summary>
    Private Sub txtEditValor_Keypress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "." Or e.KeyChar = "," Then
            If e.KeyChar = "." Then
                e.KeyChar = ","
            End If
            If InStr(sender.text, ",") <> 0 And e.KeyChar = "," Then
                e.KeyChar = ""
            End If
            e.Handled = False
            Return
        End If

        ' Any other key is swallowed.
        e.Handled = True
    End Sub

#End Region

#Region " Cabeçalho "

    ''' <summary>
    ''' "001" picks the sale operation. Height 90 opens the CFOP group panel.
    ''' </summary>
    Private Sub btnOpVenda_Click(sender As Object, e As EventArgs) Handles btnOpVenda.Click
        txtOpFiscal.Text = "001"
        Procura_OperacaoFiscal()
        pnlGrupoCFOP.Height = 90
    End Sub

    Private Sub btnOpEstorno_Click(sender As Object, e As EventArgs) Handles btnOpEstorno.Click
        btnEstornoClick()
    End Sub
    ''' <summary>
    ''' This method is public so other code can run the reversal path without a click. It sets
    ''' PN_Checked itself because no click is involved.
    ''' </summary>
    Public Sub btnEstornoClick()
        ' código do botão btnOpEstorno_Click
        btnOpEstorno.PN_Checked = True
        txtOpFiscal.Text = "003"
        Procura_OperacaoFiscal()
        pnlGrupoCFOP.Height = 90
    End Sub

    Private Sub btnOpFornecedor_Click(sender As Object, e As EventArgs) Handles btnOpFornecedor.Click
        txtOpFiscal.Text = "015"
        Procura_OperacaoFiscal()
        pnlGrupoCFOP.Height = 90
    End Sub

    ''' <summary>
    ''' Clears the operation code before the lookup. Height 1 shrinks the CFOP panel to almost
    ''' nothing.
    ''' </summary>
    Private Sub btnOpOutros_Click(sender As Object, e As EventArgs) Handles btnOpOutros.Click
        txtOpFiscal.Text = ""
        Procura_OperacaoFiscal()
        pnlGrupoCFOP.Height = 1
    End Sub

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnATransporte_Click(sender As Object, e As EventArgs) Handles btnATransporte.Click
        tabAbas.SelectedTab = TabPage3
    End Sub

#End Region

#Region " Grids "

    ''' <summary>
    ''' Uses the same per-column attach and remove pattern as the products grid for the volume and
    ''' weight columns.
    ''' </summary>
    Private Sub grdVolumes_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles grdVolumes.EditingControlShowing
        Dim col As Integer = sender.CurrentCell.ColumnIndex
        Select Case sender.Columns(col).Name
            Case "cVolVolume", "cVolPesoLiquido", "cVolPesoBruto"
                With CType(e.Control, TextBox)
                    RemoveHandler .KeyPress, AddressOf txtEditValor_Keypress
                    AddHandler .KeyPress, AddressOf txtEditValor_Keypress
                End With
            Case Else
                With CType(e.Control, TextBox)
                    RemoveHandler .KeyPress, AddressOf txtEditValor_Keypress
                End With
        End Select
    End Sub


    ''' <summary>
    ''' Reads the edited cell's column name and formatted text. The indices pass through ToString *
    ''' 1, which converts them to a string and back to an integer.
    ''' </summary>
    Private Sub grdVolumes_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdVolumes.CellEndEdit
        Dim row As Integer = e.RowIndex.ToString * 1
        Dim col As Integer = e.ColumnIndex.ToString * 1
        Dim varNomeColuna As String = sender.Columns(col).Name
        Dim varValor As String = sender.Rows(row).Cells(col).FormattedValue
    End Sub


#End Region

#Region "Rodape"
    Private Sub btnARodape_Click(sender As Object, e As EventArgs) Handles btnARodape.Click
        tabAbas.SelectedTab = TabPage2
    End Sub

#End Region

#Region " Vendedores / Transportador "

    ''' <summary>
    ''' Sets up the shared pGeral search form, filtered to active sellers, and runs the search
    ''' before opening it modally. The chosen code is read from lblCodigo after the modal closes and
    ''' before Dispose. Reading it after Dispose would no longer be valid.
    ''' </summary>
    Private Sub btnFindVd_Click(sender As Object, e As EventArgs) Handles btnFindVd.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True) '--Adiciona a Coluna
        pGeral.grdAddColumn("Nome", "Nome", 400, , , True) '--Adiciona a Coluna

        pGeral.lblTitulo.Text = "Pesquisa de Vendedores"
        pGeral.vTabela = "usuarios"
        pGeral.vCampoLike = "Nome"
        pGeral.vWhere = "and Ativo = '1' and Vendedor = '1' "
        pGeral.Processa_Pesquisa()
        mForms.cForms.OpenModal(pGeral)

        ' If the search is closed without a choice, txtVendedor takes whatever lblCodigo holds,
        ' and Procura_Vendedor runs on that value.
        txtVendedor.Text = pGeral.lblCodigo.Text '--Pega o valor selecionado em uma Coluna UNICA (Numerico ou Alfanumérico)

        Procura_Vendedor()
        pGeral.Dispose()
        ' Puts focus back on the main form and then on this form after the modal search closes.
        fPrincipal.Select()
        MyBase.Select()
    End Sub

    Private Sub txtVendedor_TextChangeComplete(sender As Object, e As EventArgs) Handles txtVendedor.TextChangeComplete
        Procura_Vendedor()
    End Sub

    Private Sub picIcon_Click(sender As Object, e As EventArgs) Handles picIcon.Click
        ' Only user code "000" can show the test-mode label.
        If vgUsuario.Codigo = "000" Then LblModoteste.Visible = True
    End Sub

    ''' <summary>
    ''' Saves five carrier values under "Transportador." keys with scope "*". Code that reloads them
    ''' must use the same keys, including "CNJ" as written.
    ''' </summary>
    Private Sub btnSalvaTransp_Click(sender As Object, e As EventArgs) Handles btnSalvaTransp.Click
        vgADOComLoc.Config_Set("Transportador.porConta", mForms.cCombobox.GetValue(cboFrete), "*")
        vgADOComLoc.Config_Set("Transportador.Nome", txtTransNome.Text, "*")
        vgADOComLoc.Config_Set("Transportador.CNJ", txtTransCNPJ.Text, "*")
        vgADOComLoc.Config_Set("Transportador.IE", txtTransInscEst.Text, "*")
        vgADOComLoc.Config_Set("Transportador.Placa", txtPlaca.Text, "*")
        ShowAlert("Trasnportador salvo!", PNAlertType.Success)
    End Sub


#End Region

#Region " TextFormats "

    Private Sub txtCPF_KeyUp2(sender As Object, e As EventArgs) Handles txtCPF.KeyUp2
        txtCPF.ForeColor = Pinta_CPFCNPJ(txtCPF.Text)
    End Sub
    ''' <summary>
    ''' Checks Brazilian CPF/CNPJ first and Uruguayan CI second. Either match gives DarkGreen, and
    ''' text that matches neither gives Firebrick.
    ''' </summary>
    Private Function Pinta_CPFCNPJ(varTxtCPFCNPJ As String) As Drawing.Color
        Dim vConfere As Boolean = cFormat.Confere_CPF_CNPJ(varTxtCPFCNPJ)

        If Not vConfere Then '--Verificação para CPF / CNPJ Brasileiro
            vConfere = cFormat.Confere_CIUruguai(varTxtCPFCNPJ)   '--Verificação para CI Uruguaia!
            If Not vConfere Then '--Se não é CPF/CNPJ BR, nem CI Uruguaia
                Return Color.Firebrick
            Else
                Return Color.DarkGreen
            End If
        End If
        Return Color.DarkGreen
    End Function

    Private Sub txtTransCNPJ_KeyUp2(sender As Object, e As EventArgs) Handles txtTransCNPJ.KeyUp2
        txtTransCNPJ.ForeColor = Pinta_CPFCNPJ(txtTransCNPJ.Text)
    End Sub

    ''' <summary>
    ''' Only a valid Brazilian CPF/CNPJ is reformatted. A Uruguayan CI is left as typed.
    ''' </summary>
    Private Sub txtTransCNPJ_TextChangeComplete(sender As Object, e As EventArgs) Handles txtTransCNPJ.TextChangeComplete
        Dim vConfere As Boolean = cFormat.Confere_CPF_CNPJ(txtTransCNPJ.Text)

        If vConfere Then '--Verificação para CPF / CNPJ Brasileiro
            txtTransCNPJ.Text = cFormat.Format_CPFCNPJ(txtTransCNPJ.Text)
        End If
    End Sub

    ''' <summary>
    ''' Created once and reused, so keystrokes do not each create a new Font.
    ''' </summary>
    Private ReadOnly vFonteTeste As New Font("Segoe UI", 14, FontStyle.Bold)

    ''' <summary>
    ''' "TESTE" in any letter case switches to the large red bold font. Any other text restores dark
    ''' gray and the font of txtCodigoCliente.
    ''' </summary>
    Private Sub txtObservacao_KeyUp2(sender As Object, e As EventArgs) Handles txtObservacao.KeyUp2
        Dim objFont As Font = txtCodigoCliente.Font
        If txtObservacao.Text.ToUpper = "TESTE" Then
            objFont = vFonteTeste
            txtObservacao.ForeColor = Color.Red
            txtObservacao.Font = objFont
        Else
            txtObservacao.ForeColor = Color.FromArgb(64, 64, 64)
            txtObservacao.Font = objFont
        End If
    End Sub

#End Region

End Class
