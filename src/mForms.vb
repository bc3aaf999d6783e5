Imports System.Runtime.CompilerServices

Namespace mForms

    ''' <summary>
    ''' Abertura e limpeza de telas, e passagem dos campos de uma tela para impressão (cPDF).
    ''' </summary>
    Public Module cForms

        ' Cinza das caixas de resultado (lblCliente, lblPlanoContas...) e das células só leitura.
        Friend ReadOnly frmCorResultado As Color = Color.FromArgb(234, 234, 234)

        ''' <summary>
        ''' Com um painel, a tela entra nele sem borda, ocupando todo o painel (a tela que estava no
        ''' painel é fechada). Sem painel, abre em janela própria, ou vem para a frente se já
        ''' estiver aberta.
        ''' </summary>
        Public Sub openChildForm(ByVal varForm As Form, Optional ByVal varPainel As Control = Nothing)
            If IsNothing(varForm) OrElse varForm.IsDisposed Then Exit Sub

            If IsNothing(varPainel) Then
                If Not varForm.TopLevel Then
                    If Not IsNothing(varForm.Parent) Then varForm.Parent.Controls.Remove(varForm)
                    varForm.TopLevel = True
                End If
                If varForm.Visible Then
                    If varForm.WindowState = FormWindowState.Minimized Then varForm.WindowState = FormWindowState.Normal
                    varForm.BringToFront()
                    varForm.Activate()
                Else
                    varForm.Show()
                    varForm.BringToFront()
                    frmEsperaAtivar(varForm)
                End If
                Exit Sub
            End If

            Dim vAnterior As Form = TryCast(varPainel.Tag, Form)
            If Not IsNothing(vAnterior) AndAlso Not vAnterior Is varForm AndAlso Not vAnterior.IsDisposed Then
                If vAnterior.Parent Is varPainel Then vAnterior.Close()
            End If

            varForm.TopLevel = False
            varForm.FormBorderStyle = FormBorderStyle.None
            varForm.Dock = DockStyle.Fill
            If Not varForm.Parent Is varPainel Then varPainel.Controls.Add(varForm)
            varPainel.Tag = varForm
            varForm.BringToFront()
            varForm.Show()
            ' O Mono não ativa uma tela dentro de painel: o Activated, onde ela carrega, é gerado aqui.
            GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(varForm, New Object() {EventArgs.Empty})
        End Sub

        ''' <summary>
        ''' Mostra a tela como diálogo e só volta quando ela é escondida ou fechada.
        ''' </summary>
        Public Function OpenModal(ByVal varForm As Form) As DialogResult
            If IsNothing(varForm) OrElse varForm.IsDisposed Then Return DialogResult.None
            If Not varForm.TopLevel Then
                If Not IsNothing(varForm.Parent) Then varForm.Parent.Controls.Remove(varForm)
                varForm.TopLevel = True
            End If
            If varForm.Visible Then varForm.Hide()
            ' O Mono deixa desabilitadas as telas de trás quando o diálogo se esconde: volta o que estava habilitado.
            Dim vHabilitadas As New List(Of Form)
            For Each vF As Form In Application.OpenForms
                If vF.Enabled AndAlso Not vF Is varForm Then vHabilitadas.Add(vF)
            Next
            Dim vRet As DialogResult = varForm.ShowDialog()
            For Each vF As Form In vHabilitadas
                If Not vF.IsDisposed Then vF.Enabled = True
            Next
            Return vRet
        End Function

        ''' <summary>
        ''' Como no Windows, a tela aberta já carregou (Activated) quando Show volta: o Mono ativa
        ''' a janela depois, pela fila de mensagens, e quem abriu a tela e logo preenche os filtros
        ''' os veria apagados pela carga atrasada.
        ''' </summary>
        Private Sub frmEsperaAtivar(ByVal varForm As Form)
            Dim vAtivou As Boolean = False
            Dim vAtiva As EventHandler = Sub(s, e) vAtivou = True
            AddHandler varForm.Activated, vAtiva
            Dim vLimite As Date = Now.AddSeconds(3)
            Do While Not vAtivou AndAlso Now < vLimite AndAlso Not varForm.IsDisposed
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            RemoveHandler varForm.Activated, vAtiva
        End Sub

        Private Function frmE_PN_Text(ByVal varControle As Control) As Boolean
            Return varControle.GetType.Name = "PN_Text"
        End Function

        ''' <summary>
        ''' Visibilidade do próprio controle (Visible diz False para tudo enquanto a tela não
        ''' aparece). Lida pelo campo do Mono ou pelo estado interno do .NET Framework.
        ''' </summary>
        Private Function frmVisivelProprio(ByVal varControle As Control) As Boolean
            Const vFlags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Dim vCampo As Reflection.FieldInfo = GetType(Control).GetField("is_visible", vFlags)
            If Not IsNothing(vCampo) Then Return CBool(vCampo.GetValue(varControle))
            Dim vEstado As Reflection.MethodInfo = GetType(Control).GetMethod("GetState", vFlags, Nothing, New Type() {GetType(Integer)}, Nothing)
            If Not IsNothing(vEstado) Then Return CBool(vEstado.Invoke(varControle, New Object() {2}))
            Return varControle.Visible
        End Function

        ''' <summary>
        ''' Label de resultado, com nome iniciado por "lbl" (minúsculo): a caixa onde uma procura
        ''' escreve o que achou (fundo próprio ou borda: lblCliente, lblCaixa, lblID) ou o label
        ''' escondido que guarda um dado da tela (lblIdOp, lblTipoES em fPagamentos, que quem chama
        ''' guarda e repõe). Títulos ("lblTitulo", chave das permissões), rótulos e totais à
        ''' vista ficam.
        ''' </summary>
        Private Function frmE_LabelResultado(ByVal varLabel As Label) As Boolean
            If IsNothing(varLabel.Name) OrElse Not varLabel.Name.StartsWith("lbl", StringComparison.Ordinal) Then Return False
            If varLabel.Name.StartsWith("lblTitulo", StringComparison.OrdinalIgnoreCase) Then Return False
            If Not frmVisivelProprio(varLabel) Then Return True
            If varLabel.BorderStyle <> BorderStyle.None Then Return True
            If varLabel.BackColor.A = 0 OrElse IsNothing(varLabel.Parent) Then Return False
            Return varLabel.BackColor.ToArgb <> varLabel.Parent.BackColor.ToArgb
        End Function

        Private Sub frmLimpaControle(ByVal varControle As Control)
            For Each vC As Control In varControle.Controls
                If frmE_PN_Text(vC) Then
                    Dim vObj As Object = vC
                    vObj.Text = ""
                ElseIf TypeOf vC Is TextBoxBase Then
                    vC.Text = ""
                ElseIf TypeOf vC Is ComboBox Then
                    Dim vCbo As ComboBox = CType(vC, ComboBox)
                    vCbo.SelectedIndex = -1
                    If vCbo.DropDownStyle <> ComboBoxStyle.DropDownList Then vCbo.Text = ""
                ElseIf TypeOf vC Is DataGridView Then
                    Try
                        CType(vC, DataGridView).Rows.Clear()
                    Catch ex As InvalidOperationException
                        ' Grade ligada a um DataSource: as linhas são da fonte.
                    End Try
                ElseIf TypeOf vC Is Label Then
                    If frmE_LabelResultado(CType(vC, Label)) Then vC.Text = ""
                ElseIf vC.HasChildren Then
                    frmLimpaControle(vC)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Esvazia os campos da tela: textos, PN_Text, combos (sem seleção),
        ''' linhas das grades (as caixas de marcar ficam como a tela as pôs) e as caixas de resultado (ver frmE_LabelResultado).
        ''' </summary>
        Public Sub Clear(ByVal varForm As Object)
            Dim vControle As Control = TryCast(varForm, Control)
            If IsNothing(vControle) Then Exit Sub
            frmLimpaControle(vControle)
        End Sub

        ''' <summary>
        ''' Esvazia só o conteúdo das abas (TabPages) da tela; o que está fora das abas fica.
        ''' </summary>
        Public Sub ClearTab(ByVal varForm As Object)
            Dim vControle As Control = TryCast(varForm, Control)
            If IsNothing(vControle) Then Exit Sub
            For Each vC As Control In vControle.Controls
                If TypeOf vC Is TabControl Then
                    For Each vPag As TabPage In CType(vC, TabControl).TabPages
                        frmLimpaControle(vPag)
                    Next
                ElseIf vC.HasChildren AndAlso Not frmE_PN_Text(vC) Then
                    ClearTab(vC)
                End If
            Next
        End Sub

        Private Sub frmCamposJSon(ByVal varControle As Control, ByVal varJSon As cJSon)
            For Each vC As Control In varControle.Controls
                If String.IsNullOrEmpty(vC.Name) Then
                    If vC.HasChildren AndAlso Not TypeOf vC Is DataGridView Then frmCamposJSon(vC, varJSon)
                ElseIf frmE_PN_Text(vC) Then
                    Dim vObj As Object = vC
                    varJSon.AddJSon(vC.Name, CStr(vObj.Text))
                ElseIf TypeOf vC Is TextBoxBase OrElse TypeOf vC Is Label OrElse TypeOf vC Is ComboBox Then
                    varJSon.AddJSon(vC.Name, vC.Text)
                ElseIf TypeOf vC Is CheckBox Then
                    varJSon.AddJSon(vC.Name, If(CType(vC, CheckBox).Checked, "1", "0"))
                ElseIf TypeOf vC Is DateTimePicker Then
                    varJSon.AddJSon(vC.Name, cFormat.Data(CType(vC, DateTimePicker).Value))
                ElseIf TypeOf vC Is NumericUpDown Then
                    varJSon.AddJSon(vC.Name, CType(vC, NumericUpDown).Value.ToString)
                ElseIf vC.HasChildren AndAlso Not TypeOf vC Is DataGridView Then
                    frmCamposJSon(vC, varJSon)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Os campos da tela num cJSon, com o nome do controle como chave e o texto mostrado como
        ''' valor (caixas de marcar "1"/"0", datas dd/MM/yyyy). Um modelo HTML do cPDF os lê com
        ''' id="&amp;txtCliente".
        ''' </summary>
        Public Function Form2JSon(ByVal varForm As Object) As cJSon
            Dim vJSon As New cJSon
            Dim vControle As Control = TryCast(varForm, Control)
            If Not IsNothing(vControle) Then frmCamposJSon(vControle, vJSon)
            Return vJSon
        End Function

        ''' <summary>
        ''' As linhas da grade numa DataTable de textos (o valor formatado de cada célula), para
        ''' cPDF.DatatableObj. Cada coluna se chama como a coluna da grade e também pelo título sem
        ''' acentos; a tabela se chama como a grade. varLinhas = -1 leva todas as linhas; outro
        ''' valor leva só as visíveis.
        ''' </summary>
        Public Function GridviewToDataTable(ByVal varGrid As DataGridView, Optional ByVal varLinhas As Integer = -1) As DataTable
            Dim vTabela As New DataTable(varGrid.Name)
            Dim vMapa As New List(Of KeyValuePair(Of String, Integer))
            For Each vCol As DataGridViewColumn In varGrid.Columns
                If Not vTabela.Columns.Contains(vCol.Name) Then
                    vTabela.Columns.Add(vCol.Name, GetType(String))
                    vMapa.Add(New KeyValuePair(Of String, Integer)(vCol.Name, vCol.Index))
                End If
            Next
            For Each vCol As DataGridViewColumn In varGrid.Columns
                Dim vTitulo As String = cFormat.ASCII_Puro(vCol.HeaderText).Trim
                If vTitulo <> "" AndAlso Not vTabela.Columns.Contains(vTitulo) Then
                    vTabela.Columns.Add(vTitulo, GetType(String))
                    vMapa.Add(New KeyValuePair(Of String, Integer)(vTitulo, vCol.Index))
                End If
            Next

            For Each vLinha As DataGridViewRow In varGrid.Rows
                If vLinha.IsNewRow Then Continue For
                If varLinhas <> -1 AndAlso Not vLinha.Visible Then Continue For
                Dim vNova As DataRow = vTabela.NewRow
                For Each vPar As KeyValuePair(Of String, Integer) In vMapa
                    Dim vValor As Object = vLinha.Cells(vPar.Value).FormattedValue
                    vNova(vPar.Key) = If(IsNothing(vValor) OrElse IsDBNull(vValor), "", CStr(vValor))
                Next
                vTabela.Rows.Add(vNova)
            Next
            Return vTabela
        End Function

        ''' <summary>
        ''' Desenha uma borda de 1 pixel em volta do controle, na hora (não fica: um novo
        ''' desenho do controle a apaga).
        ''' </summary>
        Public Sub DrawBoder(ByVal varControle As Control, ByVal varCor As Color)
            If IsNothing(varControle) OrElse Not varControle.IsHandleCreated Then Exit Sub
            Using vG As Graphics = varControle.CreateGraphics
                Using vCaneta As New Pen(varCor, 1)
                    vG.DrawRectangle(vCaneta, 0, 0, varControle.Width - 1, varControle.Height - 1)
                End Using
            End Using
        End Sub

        ''' <summary>
        ''' Borda fixa: quatro painéis de 1 pixel encostados nas bordas do painel. Chamado de novo,
        ''' só troca a cor.
        ''' </summary>
        Public Sub DrawBoderAddPnl(ByVal varPainel As Control, ByVal varCor As Color)
            If IsNothing(varPainel) Then Exit Sub
            Dim vLados As DockStyle() = {DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right}
            For Each vLado As DockStyle In vLados
                Dim vNome As String = "pnlBorda" & vLado.ToString
                Dim vBorda As Control = Nothing
                If varPainel.Controls.ContainsKey(vNome) Then vBorda = varPainel.Controls(vNome)
                If IsNothing(vBorda) Then
                    vBorda = New Panel With {.Name = vNome, .Dock = vLado, .Size = New Size(1, 1)}
                    varPainel.Controls.Add(vBorda)
                End If
                vBorda.BackColor = varCor
            Next
        End Sub

    End Module

    ''' <summary>
    ''' Item de combo com texto mostrado e valor guardado (AddItem).
    ''' </summary>
    Public Class cComboboxItem
        Public Texto As String
        Public Valor As String

        Public Sub New(ByVal varTexto As String, ByVal varValor As String)
            Texto = varTexto
            Valor = varValor
        End Sub

        Public Overrides Function ToString() As String
            Return Texto
        End Function
    End Class

    ''' <summary>
    ''' Combos com texto e valor. Itens que são só texto (Items.Add, designer) não têm valor.
    ''' </summary>
    Public Module cCombobox

        Private Function cboTexto(ByVal varValor As Object) As String
            If IsNothing(varValor) OrElse IsDBNull(varValor) Then Return ""
            Return varValor.ToString
        End Function

        <Extension>
        Public Sub AddItem(ByVal varCombo As ComboBox, ByVal varTexto As Object, Optional ByVal varValor As Object = "")
            varCombo.Items.Add(New cComboboxItem(cboTexto(varTexto), cboTexto(varValor)))
        End Sub

        ''' <summary>
        ''' Valor do item escolhido ("" sem escolha ou num item só de texto).
        ''' </summary>
        <Extension>
        Public Function GetValue(ByVal varCombo As ComboBox) As String
            Dim vItem As Object = varCombo.SelectedItem
            If IsNothing(vItem) Then Return ""
            If TypeOf vItem Is cComboboxItem Then Return CType(vItem, cComboboxItem).Valor
            Return ""
        End Function

        ''' <summary>
        ''' Texto do item escolhido; sem escolha, o texto digitado no combo.
        ''' </summary>
        <Extension>
        Public Function GetTexto(ByVal varCombo As ComboBox) As String
            Dim vItem As Object = varCombo.SelectedItem
            If IsNothing(vItem) Then Return varCombo.Text.Trim
            If TypeOf vItem Is cComboboxItem Then Return CType(vItem, cComboboxItem).Texto
            Return vItem.ToString.Trim
        End Function

        ''' <summary>
        ''' Escolhe o item pelo valor ou, se nenhum valor bate, pelo texto (sem diferenciar
        ''' maiúsculas nem espaços nas pontas). Sem nenhum, fica no índice padrão (-1 = nenhum).
        ''' Devolve o índice escolhido.
        ''' </summary>
        <Extension>
        Public Function SetIndex(ByVal varCombo As ComboBox, ByVal varValorTexto As Object, Optional ByVal varIndexPadrao As Integer = -1) As Integer
            Dim vProcura As String = cboTexto(varValorTexto).Trim
            Dim vIndex As Integer = -1
            If vProcura <> "" Then
                For i As Integer = 0 To varCombo.Items.Count - 1
                    Dim vItem As cComboboxItem = TryCast(varCombo.Items(i), cComboboxItem)
                    If Not IsNothing(vItem) AndAlso vItem.Valor.Trim = vProcura Then vIndex = i : Exit For
                Next
                If vIndex < 0 Then
                    For i As Integer = 0 To varCombo.Items.Count - 1
                        If String.Equals(cboTexto(varCombo.Items(i)).Trim, vProcura, StringComparison.CurrentCultureIgnoreCase) Then vIndex = i : Exit For
                    Next
                End If
            End If
            If vIndex < 0 Then vIndex = varIndexPadrao
            If vIndex >= varCombo.Items.Count Then vIndex = -1
            varCombo.SelectedIndex = vIndex
            Return vIndex
        End Function

        ''' <summary>
        ''' Acrescenta (sem limpar) um item por linha da tabela.
        ''' </summary>
        <Extension>
        Public Sub Fill(ByVal varCombo As ComboBox, ByVal varTabela As DataTable, ByVal varCampoValor As String, ByVal varCampoTexto As String)
            If IsNothing(varTabela) Then Exit Sub
            For Each vLinha As DataRow In varTabela.Rows
                AddItem(varCombo, vLinha(varCampoTexto), vLinha(varCampoValor))
            Next
        End Sub

    End Module

    ''' <summary>
    ''' Grades (DataGridView) preenchidas a partir de DataTables pelas colunas com DataPropertyName.
    ''' </summary>
    Public Module cGridview

        ''' <summary>
        ''' Troca as linhas da grade pelas da tabela: cada coluna recebe o campo do seu
        ''' DataPropertyName (colunas sem ele ficam vazias). varStatus, quando dado, mostra o
        ''' andamento ("Carregando... 40%").
        ''' </summary>
        <Extension>
        Public Sub Fill(ByVal varGrid As DataGridView, ByVal varTabela As DataTable, Optional ByVal varStatus As Control = Nothing)
            varGrid.Rows.Clear()
            If IsNothing(varTabela) Then Exit Sub

            Dim vCampos(varGrid.Columns.Count - 1) As Integer
            For Each vCol As DataGridViewColumn In varGrid.Columns
                vCampos(vCol.Index) = -1
                If Not String.IsNullOrEmpty(vCol.DataPropertyName) Then vCampos(vCol.Index) = varTabela.Columns.IndexOf(vCol.DataPropertyName)
            Next

            Dim vTotal As Integer = varTabela.Rows.Count
            For r As Integer = 0 To vTotal - 1
                Dim vLinha As DataRow = varTabela.Rows(r)
                Dim vValores(varGrid.Columns.Count - 1) As Object
                For c As Integer = 0 To vCampos.Length - 1
                    If vCampos(c) < 0 Then Continue For
                    vValores(c) = grdValorCelula(varGrid.Columns(c), vLinha(vCampos(c)))
                Next
                varGrid.Rows.Add(vValores)

                If Not IsNothing(varStatus) AndAlso (r Mod 100 = 0) Then
                    varStatus.Text = "Carregando... " & CInt((r + 1) * 100 / vTotal) & "%"
                    varStatus.Refresh()
                End If
            Next
        End Sub

        Private Function grdValorCelula(ByVal varColuna As DataGridViewColumn, ByVal varValor As Object) As Object
            If IsDBNull(varValor) Then Return Nothing
            If TypeOf varColuna Is DataGridViewCheckBoxColumn Then
                Dim vTexto As String = CStr(varValor).Trim.ToUpper
                Return vTexto = "1" OrElse vTexto = "TRUE" OrElse vTexto = "S" OrElse vTexto = "SIM"
            End If
            If TypeOf varColuna Is DataGridViewComboBoxColumn Then
                Dim vTexto As String = CStr(varValor)
                If CType(varColuna, DataGridViewComboBoxColumn).Items.Contains(vTexto) Then Return vTexto
                Return Nothing
            End If
            Return varValor
        End Function

        ''' <summary>
        ''' Pinta de cinza o fundo das células só leitura de uma grade editável.
        ''' </summary>
        <Extension>
        Public Sub PaintReadOnly(ByVal varGrid As DataGridView, Optional ByVal varCor As Object = Nothing)
            If varGrid.ReadOnly Then Exit Sub
            Dim vCor As Color = cForms.frmCorResultado
            If TypeOf varCor Is Color Then vCor = CType(varCor, Color)
            For Each vLinha As DataGridViewRow In varGrid.Rows
                If vLinha.IsNewRow Then Continue For
                For Each vCelula As DataGridViewCell In vLinha.Cells
                    If vCelula.ReadOnly Then
                        vCelula.Style.BackColor = vCor
                    ElseIf vCelula.Style.BackColor.ToArgb = vCor.ToArgb Then
                        vCelula.Style.BackColor = Color.Empty
                    End If
                Next
            Next
        End Sub

        ''' <summary>
        ''' Linha cuja coluna tem o valor. Sem ela: com varAdiciona (padrão) cria a linha com esse
        ''' valor e devolve o índice dela; sem varAdiciona devolve -1.
        ''' </summary>
        <Extension>
        Public Function Find_Row(ByVal varGrid As DataGridView, ByVal varColuna As String, ByVal varValor As Object, Optional ByVal varAdiciona As Boolean = True) As Integer
            Dim vProcura As String = If(IsNothing(varValor) OrElse IsDBNull(varValor), "", CStr(varValor)).Trim
            For Each vLinha As DataGridViewRow In varGrid.Rows
                If vLinha.IsNewRow Then Continue For
                Dim vCel As Object = vLinha.Cells(varColuna).FormattedValue
                Dim vTexto As String = If(IsNothing(vCel) OrElse IsDBNull(vCel), "", CStr(vCel)).Trim
                If vTexto = vProcura Then Return vLinha.Index
            Next
            If Not varAdiciona Then Return -1
            Dim vNova As Integer = varGrid.Rows.Add()
            varGrid.Rows(vNova).Cells(varColuna).Value = varValor
            Return vNova
        End Function

        ''' <summary>
        ''' Alinha cada título como as células da coluna, com o espaçamento dado.
        ''' </summary>
        <Extension>
        Public Sub AlinhaTitulos(ByVal varGrid As DataGridView, ByVal varPadding As Padding)
            For Each vCol As DataGridViewColumn In varGrid.Columns
                Dim vAlinha As DataGridViewContentAlignment = vCol.DefaultCellStyle.Alignment
                If vAlinha = DataGridViewContentAlignment.NotSet Then vAlinha = varGrid.DefaultCellStyle.Alignment
                If vAlinha <> DataGridViewContentAlignment.NotSet Then vCol.HeaderCell.Style.Alignment = vAlinha
                vCol.HeaderCell.Style.Padding = varPadding
            Next
        End Sub

    End Module

End Namespace
