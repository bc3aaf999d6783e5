' Builds a grid of products and prints price labels for them. Each code is looked up by product
' code or barcode, and a code starting with "2" gets a second try as a scale barcode that carries
' a quantity. Printing repeats each row by its quantity and puts each label's fields into a cPDF
' JSON object under numbered slot keys, with a barcode image saved for each slot. When the slots
' reach the template's column count, the HTML page is rendered and printed or previewed. Load must
' pick vlADOCom before Activated opens it, and first activation loads permissions and clears the
' screen once.
Imports BarcodeLib

Public Class fProdutosEtiquetas
    ''' <summary>
    ''' Set True at the end of Active_Load, so the one-time setup runs only on the first activation
    ''' and Limpa_Tela clears only before then.
    ''' </summary>
    Private vLoad As Boolean = False
    ''' <summary>
    ''' Chosen in Load; used by Activated to reconnect, by the permission checks and by every
    ''' product lookup.
    ''' </summary>
    Private vlADOCom As cBancoDados
    Private varValorAnteriorCell As String
    Private vPermissoes As New cPermissoes

    ''' <summary>
    ''' Classe que armazena as permissões dos usuários
    ''' </summary>
    Private Class cPermissoes
        ''' <summary>
        ''' Shared fields, so their values are common to every instance of the form and remain until
        ''' Permissoes_Get assigns them again.
        ''' </summary>
        Public Shared Incluir As Boolean = False
        Public Shared Ativo As Boolean = False
        Public Shared DadosBasicos As Boolean = False
        Public Shared Credito As Boolean = False
    End Class

#Region "Movimentação do menu"
    ''' <summary>
    ''' Drags the form. While no button is pressed, the static cX/cY keep the cursor position inside
    ''' the label. While a button is held, the form moves by the offset from that point. For
    ''' example, grabbed at X=10 with the mouse now at X=15, Left grows by 5.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static cX As Single
        Static cY As Single
        If e.Button = MouseButtons.None Then
            cX = e.X
            cY = e.Y
        Else
            Me.Left += (e.X - cX)
            Me.Top += (e.Y - cY)
        End If

    End Sub

    ''' <summary>
    ''' Same drag logic as the title label, with its own statics so each control keeps its own grab
    ''' point.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static cXp As Single
        Static cYp As Single
        If e.Button = MouseButtons.None Then
            cXp = e.X
            cYp = e.Y
        Else
            Me.Left += (e.X - cXp)
            Me.Top += (e.Y - cYp)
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
#End Region

#Region "Controles do Forms"

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form a third of the way down the free height of the main body, below its
        ' title bar. For example, body 600 and form 300 gives 100 px. Horizontally it sits 20 px
        ' right of the fixed menu.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        ' Pulls the form back so its right edge stays 4 px inside the main window.
        If Me.Left + Me.Width > fPrincipal.Left + fPrincipal.Width Then
            Me.Left = fPrincipal.Left + fPrincipal.Width - Me.Width - 4
        End If

        '-> Define qual servidor de banco de dados será usado
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If

    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains focus, so the connection is reopened each time.
    ''' If that fails, the form closes before any setup runs.
    ''' </summary>
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        '-> Reconecta ao banco de dados
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If
        If Not vLoad Then
            Call Active_Load()
        End If

    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        '-> Enter
        If e.KeyChar = Chr(Keys.Enter) Then
            ' Enter moves focus to the next control as Tab would, wrapping at the end. Handled
            ' stops the key from reaching the control.
            Dim vForm As Control = CType(sender, Control) : vForm.SelectNextControl(Me.ActiveControl, True, True, True, True) : e.Handled = True
        End If
        '-> Esc
        If e.KeyChar = Chr(Keys.Escape) Then
        End If

    End Sub

    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        '-> UpArrow
        If e.KeyCode = Keys.Up Then
            ' Up arrow acts as Shift+Tab, except in these two controls, where the arrow keeps its
            ' normal behaviour.
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}") : e.Handled = True
        End If
        '-> F1
        If e.KeyCode = Keys.F1 Then
        End If

    End Sub
#End Region

#Region "Controles do Formulário"
    ''' <summary>
    ''' Permissions are read first because they need the connection opened in Activated. vLoad is
    ''' set last, so the clear in Limpa_Tela still runs.
    ''' </summary>
    Private Sub Active_Load()
        '-> Ver Permissões de Acesso
        Permissoes_Get()
        Permissoes_Acesso(True)
        btnACadastro.PN_Checked = True
        '-> Limpa a tela e inicializa as variáveis
        Call Limpa_Tela()

        vLoad = True

    End Sub

    Private Sub Limpa_Tela()
        If Not vLoad Then
            cForms.Clear(Me)
        End If
    End Sub

    ''' <summary>
    ''' Each flag is a separate access query built from the company CNPJ, the form title text, a
    ''' permission key and the current user. Changing lblTitulo.Text changes what is looked up.
    ''' </summary>
    Private Sub Permissoes_Get()
        '-> aqui só para controle do Menu
        cPermissoes.Incluir = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Incluir", MUsuarios.vgUsuario, vlADOCom)

        cPermissoes.Ativo = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Ativo.Atualizar", MUsuarios.vgUsuario, vlADOCom)
        cPermissoes.DadosBasicos = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.DadosBasicos.Atualizar", MUsuarios.vgUsuario, vlADOCom)
        cPermissoes.Credito = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Clientes.Credito.Atualizar", MUsuarios.vgUsuario, vlADOCom)

    End Sub

    Private Sub Permissoes_Acesso(varSet As Boolean)
        If varSet = True Then
        End If

    End Sub

#End Region

#Region "Procura Produto"
    ''' <summary>
    ''' Procura produto por código, adiciona o produto no Grid e Atualiza os itens da venda
    ''' </summary>
    ''' <param name="varCodigo"></param>
    ''' <param name="varRowProd">Indica a linha de inclusão. -1 é para a próxima linha do Grid</param>
    ''' <remarks></remarks>
    '''
    Public Sub Procura_Produto(ByVal varCodigo As String, Optional ByVal varRowProd As Integer = -1)
        ' An empty code clears the code cell of the grid's last row, not of the edited row.
        If varCodigo = "" Then
            grdProdutos.Rows(grdProdutos.Rows.Count - 1).Cells("colbCodigoProduto").Value = ""
            Exit Sub
        End If

        '-> Se for numérico
        If Not IsNumeric(varCodigo) Then Exit Sub

        '-> Formata código
        varCodigo = cFormat.Digito6(varCodigo)

        ' The formatted code is compared against both columns, so either a product code or a
        ' barcode finds the product.
        Dim varWhereControle As String : varWhereControle = "Where (CodigoProduto = '" & varCodigo & "' or CodigoBarras = '" & varCodigo & "') "

        Dim varJoin As String = ""
        varJoin &= "Left Join tributacaoicms On tributacaoicms.id = produtos.idicms "

        '-> se é balanca ou interno
        Dim varTpLeitura As String = "CP" '=Cod.Produto/Cod.Barras, Balanca-Cod. de Balança
        ' Defaults to 1 label. It is replaced by the row's existing quantity if that cell is
        ' numeric, and by the weight for scale codes.
        Dim varQuant As Double = 1.0
        Dim vLinha As Integer = varRowProd
        ' -1 means use the current row, selecting the first row if none is current. If the current
        ' row is the last one, a blank row is inserted before it. vLinha then points at the
        ' inserted row and a trailing row stays at the end.
        If vLinha = -1 Then
            If IsNothing(grdProdutos.CurrentRow) Then
                grdProdutos.CurrentCell = grdProdutos.Rows(0).Cells("colbCodigoProduto")
            End If
            vLinha = grdProdutos.CurrentRow.Index
            If grdProdutos.CurrentRow.Index = grdProdutos.Rows.Count - 1 Then
                grdProdutos.Rows.Insert(grdProdutos.Rows.Count - 1, {""})
            End If
        End If
        If IsNumeric(grdProdutos.Rows(vLinha).Cells("colbQuantidade").FormattedValue) Then varQuant = CDbl(grdProdutos.Rows(vLinha).Cells("colbQuantidade").FormattedValue)

        '-> esse while é para dois casos Qtd de Balança e quando for Balança
        Dim varSQL As String
        Dim vTabela As DataRow
        ' Runs at most twice. The first query uses code or barcode. If nothing is found and the
        ' code starts with "2", the code is reparsed as a scale barcode and queried again. A
        ' second miss exits, because varTpLeitura is no longer "CP".
        While 1 = 1
            '-> Procura por codigo
            varSQL = "Select * from produtos " : varSQL = varSQL & varJoin & varWhereControle
            vTabela = vlADOCom.FindRow(varSQL)

            '-> Se não encontrou, verifica situações de Balanças, Quantidades e procura novamente (recursivo)
            If vlADOCom.vIDNew Then
                If varTpLeitura = "CP" And Mid(varCodigo, 1, 1) = "2" Then
                    varTpLeitura = "Balanca"

                    '-> Código de Balança
                    Try
                        ' Characters 8 to 12 are read as a number and divided by 1000, plus
                        ' 0.0001. For example, "01250" gives 1.2501. The first 7 characters become
                        ' the barcode searched next.
                        varQuant = (CDbl(Mid(varCodigo, 8, 5)) * 1.0) / 1000.0 + 0.0001
                        varCodigo = Mid(varCodigo, 1, 7) '-> Código de Produtos de Peso (Balança)
                        varWhereControle = "Where CodigoBarras = '" & varCodigo & "' "
                    Catch ex As Exception
                        ' A code too short for these positions makes the conversion throw, and the
                        ' loop ends without a product.
                        Exit While
                    End Try
                Else
                    Exit While
                End If
            Else
                GoTo Registra_Produto
            End If
        End While

        ' Reached only when no product matched; the grid row is left unchanged.
        Exit Sub

Registra_Produto:
        '-> se tem itens carregado no GRID, inclui mais linhas
        grdProdutos.Rows(vLinha).Cells("colbCodigoProduto").Value = vTabela("CodigoProduto").ToString
        grdProdutos.Rows(vLinha).Cells("colbCodigoBarras").Value = vTabela("CodigoBarras").ToString
        grdProdutos.Rows(vLinha).Cells("colbDescricao").Value = vTabela("Descricao").ToString
        grdProdutos.Rows(vLinha).Cells("colbValorUnitario").Value = cFormat.Moeda(vTabela("PrecoVenda").ToString, "", -1)

        '-> Preços de Promoção
        If IsNumeric(vTabela("PrecoPromocao").ToString) Then
            If IsDate(vTabela("DataEntradaPromocao").ToString) Then
                If CDate(vTabela("DataEntradaPromocao").ToString) <= Date.Now Then
                    If IsDate(vTabela("DataFimPromocao").ToString) Then
                        If CDate(vTabela("DataFimPromocao").ToString) >= Date.Now.AddDays(1) Then
                            grdProdutos.Rows(vLinha).Cells("colbValorUnitario").Value = cFormat.Moeda(vTabela("PrecoPromocao").ToString, "", -1)
                            grdProdutos.Rows(vLinha).Cells("colbDescricao").Value = "(P) - " & vTabela("Descricao").ToString
                            grdProdutos.Rows(vLinha).Cells("colbDescricao").Style.ForeColor = System.Drawing.Color.Green
                        End If
                    Else
                        grdProdutos.Rows(vLinha).Cells("colbValorUnitario").Value = cFormat.Moeda(vTabela("PrecoPromocao").ToString, "", -1)
                        grdProdutos.Rows(vLinha).Cells("colbDescricao").Value = "(P) - " & vTabela("Descricao").ToString
                        grdProdutos.Rows(vLinha).Cells("colbDescricao").Style.ForeColor = System.Drawing.Color.Green
                    End If
                End If
            End If
        End If

        grdProdutos.Rows(vLinha).Cells("colbUnidade").Value = vTabela("Unidade").ToString
        grdProdutos.Rows(vLinha).Cells("colbQuantidade").Value = varQuant

        '-> Destaca a Balança e mostra o Centésimos
        If varTpLeitura = "Balanca" Then
            ' Scale quantities are shown with three decimals, so 1.2501 becomes "1.250".
            grdProdutos.Rows(vLinha).Cells("colbQuantidade").Value = Format(varQuant, "0.000")
        End If

    End Sub

    Private Sub Procura_ProdReferencia(varCodigo As String, Optional varRowProd As Integer = -1)

    End Sub


    ''' <summary>
    ''' Opens the search modal, then looks up whatever code it left in lblCodigo. If that is empty,
    ''' the last row's code cell is cleared. Selecting the main form and then this one brings focus
    ''' back to the grid.
    ''' </summary>
    Private Sub btnFindProdutos_Click(sender As Object, e As EventArgs) Handles btnFindProdutos.Click
        Call cForms.OpenModal(fConsultaProdutos)

        '-> Coloca o Conteúdo na Caixa de Texto
        Procura_Produto(fConsultaProdutos.lblCodigo.Text)

        '-> Seta o foco no Formulário
        fPrincipal.Select() : Me.Select()
        grdProdutos.Select()

    End Sub

#End Region

#Region "Controle do Grid"
    Private Sub grdProdutos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdProdutos.CellEndEdit
        '-> Coluna que foi modificada
        Dim lLinha As Integer = CDbl(e.RowIndex.ToString * 1) '2017, CDbl(...) para evitar erro.
        Dim lColuna As Integer = CDbl(e.ColumnIndex.ToString * 1) '2017, CDbl(...) para evitar erro.
        Dim lNomeColuna As String = grdProdutos.Columns(lColuna).Name
        Dim varValor As String = grdProdutos.Rows(lLinha).Cells(lColuna).FormattedValue

        '-> Visa trocar o número
        If lNomeColuna = "colbCodigoProduto" Then
            ' Only edits in the code column trigger a lookup. The lookup uses the default -1, so
            ' it works on the grid's current row rather than on lLinha.
            Call Procura_Produto(grdProdutos.Rows(lLinha).Cells("colbCodigoProduto").FormattedValue)
        End If

    End Sub
#End Region

#Region "Controle Botões"
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        ' Settings are read on every print, so values saved on the other tab take effect at once.
        Dim varImpressora As String = Config_VeltaTia2("ImpressoraPadrao-Etq", "", True, False)

        txtTempo.Text = Config_VeltaTia2("Etiquetas-Tempo", "2000", True, False)
        txtParcelas.Text = Config_VeltaTia2("Etiquetas-Parcelas", "6", False, False)

        '-> Configura o número de colunas de impressão
        Dim varColunas As Integer = If(IsNumeric(Etiqueta_Colunas), Etiqueta_Colunas, 1)
        If varColunas <= 0 Then varColunas = 1

        '-> Coloca na tela a informação do andamento
        lblStatus.Visible = True : lblStatus.Text = "Imprimindo..." : Application.DoEvents()

        ' The first pass totals quantities only to count down the progress text; labels are built
        ' in the second pass.
        Dim vQtdImpressa As Integer = 0

        '-> Calcula a Quantidade de Etiquetas
        For vCont As Integer = 0 To grdProdutos.Rows.Count - 1
            '-> Verifica se possui código na linha
            If grdProdutos.Rows(vCont).Cells("colbDescricao").FormattedValue <> "" Then
                '-> Verifica as Quantidades
                If IsNumeric(grdProdutos.Rows(vCont).Cells("colbQuantidade").FormattedValue) Then
                    vQtdImpressa += grdProdutos.Rows(vCont).Cells("colbQuantidade").FormattedValue * 1
                End If
            End If
        Next

        ' Slot number (1 to varColunas) on the current page. Keys are suffixed with it so the
        ' template fills each column.
        Dim vContImpresso As Integer = 1
        Dim vQtd As Long = 0
        Dim varPDF1 As cPDF = New cPDF()
        Dim varPaginaPendente As Boolean = False
        For vCont As Integer = 0 To grdProdutos.Rows.Count - 1
            '-> Verifica se possui código na linha
            If grdProdutos.Rows(vCont).Cells("colbDescricao").FormattedValue <> "" Then
                '-> Verifica as Quantidades
                If IsNumeric(grdProdutos.Rows(vCont).Cells("colbQuantidade").FormattedValue) Then
                    ' CLng rounds fractional quantities, so a scale row showing "1.250" prints 1
                    ' label and "0.400" prints none.
                    vQtd = CLng(grdProdutos.Rows(vCont).Cells("colbQuantidade").FormattedValue)
                Else
                    vQtd = 0
                End If

                '-> Repetição para quantidade de etiquetas/produtos
                For vContQ As Long = 1 To vQtd
                    '-> Coloca a informação na tela, de quantas etiquetas foram impressas
                    lblStatus.Text = "Imprimindo... " & vQtdImpressa : Application.DoEvents()
                    vQtdImpressa -= 1

                    '-> Coloca os valores dentro do PDF
                    Dim varItemCodigoProduto As String = grdProdutos.Rows(vCont).Cells("colbCodigoProduto").FormattedValue
                    Dim varItemCodigoBarras As String = grdProdutos.Rows(vCont).Cells("colbCodigoBarras").FormattedValue
                    Dim varItemUReferencia As String = grdProdutos.Rows(vCont).Cells("colbUReferencia").FormattedValue
                    Dim varItemDescricao As String = grdProdutos.Rows(vCont).Cells("colbDescricao").FormattedValue
                    Dim varItemPrecoVenda As String = grdProdutos.Rows(vCont).Cells("colbValorUnitario").FormattedValue
                    ' Installment value is the unit price divided by the number of installments,
                    ' for example 120.00 / 6 = 20.00.
                    Dim varItemParcela As String = cFormat.Moeda(grdProdutos.Rows(vCont).Cells("colbValorUnitario").FormattedValue / txtParcelas.Text, "", -1)

                    varPDF1.JSonObj.AddJSon("CodigoProduto-" & vContImpresso, varItemCodigoProduto)
                    varPDF1.JSonObj.AddJSon("CodigoBarras-" & vContImpresso, varItemCodigoBarras)
                    varPDF1.JSonObj.AddJSon("Referencia-" & vContImpresso, varItemUReferencia)
                    varPDF1.JSonObj.AddJSon("Descricao-" & vContImpresso, varItemDescricao)
                    varPDF1.JSonObj.AddJSon("PrecoVenda-" & vContImpresso, varItemPrecoVenda)
                    varPDF1.JSonObj.AddJSon("Parcela-" & vContImpresso, varItemParcela)
                    varPDF1.JSonObj.AddJSon("TotalParcelas", txtParcelas.Text)  '-> Obs: Não usar no CBaras

                    Try
                        ' Deletes the slot's previous barcode image, so a code that produces no
                        ' barcode does not leave an old one behind. Errors such as a missing file
                        ' are ignored.
                        Kill(Funcoes.App_Path() & "\Relatorios\Produtos\CBarras-" & vContImpresso & ".jpg")
                    Catch ex As Exception
                    End Try

                    If IsNumeric(cFormat.Somente_Numero(varItemCodigoProduto, "")) Then
                        Dim b As New Barcode
                        ' Barcode is encoded from Digito6 of the product code, not the barcode
                        ' column, as Interleaved 2 of 5 at 400x50. It is saved as this slot's jpg,
                        ' followed by a short pause.
                        b.Encode(BarcodeLib.TYPE.Interleaved2of5, cFormat.Digito6(varItemCodigoProduto), 400, 50)
                        b.SaveImage(Funcoes.App_Path() & "\Relatorios\Produtos\CBarras-" & vContImpresso & ".jpg", 0)

                        Call cFuncoes.TempoMilisec(100, True)
                        Application.DoEvents()
                    End If

                    '-> Fecha o relatório atual
                    If vContImpresso = varColunas Then
                        varPDF1.HTMLMascara = Funcoes.App_Path() & "\Relatorios\Produtos\PDF3P-Etiquetas.html"
                        varPDF1.Imprime_HTML("")
                        If chkVisualizar.Checked Then
                            varPDF1.PDFOpen(varPDF1.HTMLMascara, True)
                            vContImpresso = 0
                            Exit For
                        Else
                            '-> Chama a Impressão
                            varPDF1.PDFPrint(varPDF1.HTMLMascara, True, varImpressora)
                            Application.DoEvents()

                            '-> Configuração
                            Call cFuncoes.TempoMilisec(txtTempo.Text * 1, False)

                            '-> Passa o Valor de Acumulação para 1
                            varPDF1 = New cPDF() : vContImpresso = 0
                            varPaginaPendente = False

                        End If
                    Else
                        '-> Imprimiu Novamente
                        varPaginaPendente = True
                    End If

                    vContImpresso += 1

                Next
            End If

            '-> Se estiver visualizar marcado, somente uma página
            If chkVisualizar.Checked And (vContImpresso = varColunas Or vContImpresso = 0) Then
                Exit For
            End If
        Next

        '-> Pede para visualizar a impressão ou saída de impressão
        varPDF1.HTMLMascara = Funcoes.App_Path() & "\Relatorios\Produtos\PDF3P-Etiquetas.html"
        If chkVisualizar.Checked Then
            If vContImpresso > 1 Then
                varPDF1.Imprime_HTML("")
                varPDF1.PDFOpen(varPDF1.HTMLMascara, True)
            End If
        Else
            If varPaginaPendente = True Then
                varPDF1.Imprime_HTML("")
                varPDF1.PDFPrint(varPDF1.HTMLMascara, True, varImpressora)
            End If
        End If

        lblStatus.Visible = False

    End Sub

    Private Function Etiqueta_Colunas() As Integer
        Dim varPDF1 As cPDF = New cPDF()
        varPDF1.HTMLMascara = Funcoes.App_Path() & "\Relatorios\Produtos\PDF3P-Etiquetas.html"

        ' Reads "#Colunas" from the template configuration through cPDF.GetConfig; the result is
        ' converted to Integer on return.
        Return varPDF1.GetConfig("#Colunas")

    End Function

    Private Sub grdProdutos_KeyDown(sender As Object, e As KeyEventArgs) Handles grdProdutos.KeyDown
        '-> Tecla DEL, remove item do Grid
        If e.KeyCode = Keys.Delete AndAlso Not grdProdutos.CurrentRow.IsNewRow Then
            grdProdutos.Rows.Remove(grdProdutos.CurrentRow)
        End If

    End Sub

    Private Sub btnAOutros_Click(sender As Object, e As EventArgs) Handles btnAOutros.Click
        ' Loads the current settings into the fields before the settings tab is shown.
        txtTempo.Text = Config_VeltaTia2("Etiquetas-Tempo", "2000", True, False)
        txtParcelas.Text = Config_VeltaTia2("Etiquetas-Parcelas", "6", False, False)

        tabAbas.SelectedTab = TabPage2

    End Sub

    Private Sub btnACadastro_Click(sender As Object, e As EventArgs) Handles btnACadastro.Click
        tabAbas.SelectedTab = TabPage1
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        ' Non-numeric entries are replaced with the defaults before saving, so the numeric
        ' conversions made while printing receive numbers.
        If Not IsNumeric(txtTempo.Text) Then
            txtTempo.Text = "2000"
        End If
        If Not IsNumeric(txtParcelas.Text) Then
            txtParcelas.Text = "6"
        End If

        Config_VeltaTia2("Etiquetas-Tempo", txtTempo.Text, True, True)
        Config_VeltaTia2("Etiquetas-Parcelas", txtParcelas.Text, False, True)

        ShowAlert("Salvo com sucesso!", PNAlertType.Success, "")

    End Sub

#End Region


End Class
