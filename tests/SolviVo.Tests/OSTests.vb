Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Service orders and maintenance through the program's own forms (default instances) on MariaDB:
''' billing (fOSAdd), the query with cancellation (fOSConsulta), the dashboard (fBodyOS) and the
''' maintenance screen (fManutencao).
''' </summary>
Public Class OSTests

    Private Shared Function Le(vSql As String, ParamArray vValores() As Object) As DataTable
        Dim vCmd As New MySqlCommand(vSql, vgADOComLoc.vADOComLoc)
        For i = 0 To vValores.Length - 1
            vCmd.Parameters.AddWithValue("@p" & i, vValores(i))
        Next
        Dim vTabela As New DataTable
        Using vAdapter As New MySqlDataAdapter(vCmd)
            vAdapter.Fill(vTabela)
        End Using
        Return vTabela
    End Function

    Private Shared Sub Executa(vSql As String, ParamArray vValores() As Object)
        Dim vCmd As New MySqlCommand(vSql, vgADOComLoc.vADOComLoc)
        For i = 0 To vValores.Length - 1
            vCmd.Parameters.AddWithValue("@p" & i, vValores(i))
        Next
        vCmd.ExecuteNonQuery()
    End Sub

    ' A client, a technician (group Técnicos, so cost centre 003) and two services, one recurring.
    Private Shared Sub Cadastros()
        TestDb.Inicia()
        vgADOComLoc.OpenBD("")
        Executa("Delete from clientes Where Codigo = '000910'")
        Executa("Insert into clientes (Codigo, Nome, CPF, Ativo) Values ('000910', 'Cliente OS', '', '1')")
        Executa("Delete from usuarios Where Codigo = '910'")
        Executa("Insert into usuarios (Codigo, Nome, Grupo, Ativo) Values ('910', 'Tecnico Teste', (Select Id from usu_grupos Where Grupo like 'Técnic%' Limit 1), '1')")
        Executa("Insert into centrocusto (Codigo, Descricao) Select '003', 'Oficina' From Dual Where Not Exists (Select 1 from centrocusto Where Codigo = '003')")
        Executa("Delete from produtos Where CodigoProduto in ('910001', '910002')")
        Executa("Insert into produtos (CodigoProduto, Descricao, PrecoVenda, TipoItem, Recorrencia) Values ('910001', 'Revisão Teste', 60, '09', 30), ('910002', 'Limpeza Teste', 40, '09', NULL)")
    End Sub

    Private Shared Function NovoNumero() As String
        Return CStr(900000000 + (Date.Now.Ticks \ 10000) Mod 99999999)
    End Function

    ' What the user does in a PN_Text: types the text and presses Enter.
    Private Shared Sub Digita(vCampo As PN_Text, vTexto As String)
        Dim vCaixa As TextBox = vCampo.Controls.OfType(Of TextBox).First
        vCaixa.Text = vTexto
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vCaixa, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' What the user does in a grid cell: types the value and leaves the cell. Under Mono a value
    ' typed into the grid's new row reaches the row only after CellEndEdit, so the look-up finds
    ' the cell empty there: the user types it again in the row that this made.
    Private Shared Sub DigitaCelula(vGrade As DataGridView, vLinha As Integer, vColuna As String, vTexto As String)
        Dim vNova As Boolean = vGrade.Rows(vLinha).IsNewRow
        vGrade.CurrentCell = vGrade.Rows(vLinha).Cells(vColuna)
        vGrade.BeginEdit(True)
        vGrade.EditingControl.Text = vTexto
        vGrade.EndEdit()
        If vNova Then DigitaCelula(vGrade, vLinha, vColuna, vTexto)
    End Sub

    ' As the user does: opens the form and lets its activation (where it loads) run.
    Private Shared Function Abre(Of T As Form)(f As T) As T
        SolviVo.mForms.cForms.openChildForm(f)
        For i = 1 To 60
            Application.DoEvents()
            If Form.ActiveForm Is f Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Answers the message boxes that open while a job runs (the confirmations the code asks).
    ''' </summary>
    Private Class Resposta
        Implements IDisposable
        Private WithEvents vTimer As New Timer With {.Interval = 100}
        Private ReadOnly vResp As DialogResult
        Public Sub New(vResposta As DialogResult)
            vResp = vResposta
            vTimer.Start()
        End Sub
        Private Sub vTimer_Tick(sender As Object, e As EventArgs) Handles vTimer.Tick
            For Each vF As Form In Application.OpenForms.Cast(Of Form).ToList
                If vF.GetType.Name.Contains("MessageBox") Then vF.DialogResult = vResp
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            vTimer.Stop()
            vTimer.Dispose()
        End Sub
    End Class

    ' An order of two services billed half by debit card and half in cash. Saving is refused without a
    ' client and with a technician code that is no technician.
    <Fact>
    Public Sub OS_DoisServicos_FaturadaMetadeEmDinheiro()
        Cadastros()
        Dim vOS As String = NovoNumero()
        Dim f = Abre(SolviVo.My.MyProject.Forms.fOSAdd)

        Digita(f.txtOSNum, vOS)
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "910001")
        DigitaCelula(f.grdProdutos, 0, "colbTecnico", "910")
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "910002")
        DigitaCelula(f.grdProdutos, 1, "colbTecnico", "999")
        Assert.Equal("Tecnico Teste", f.grdProdutos.Rows(0).Cells("colbTecnico").FormattedValue)
        Assert.Equal("003", f.grdProdutos.Rows(0).Cells("colbCodCC").FormattedValue)
        Assert.Equal("", f.grdProdutos.Rows(1).Cells("colbTecnico").FormattedValue)
        Assert.Equal("100,00", f.lblTotalLiquido.Text)

        f.btnGravar.PerformClick()
        Digita(f.txtCodigoCliente, "910")
        Assert.Equal("Cliente OS", f.lblCliente.Text)
        f.btnGravar.PerformClick()
        Assert.Equal(0, Le("Select * from osc Where OSNumero = @p0", vOS).Rows.Count)

        DigitaCelula(f.grdProdutos, 1, "colbTecnico", "Tecnico Tes")
        Dim vTimer As New Timer With {.Interval = 300}
        AddHandler vTimer.Tick, Sub()
                                    Dim p = SolviVo.My.MyProject.Forms.fPagamentos
                                    If Not p.Visible Then Exit Sub
                                    vTimer.Stop()
                                    p.btnACartaoD.PerformClick()
                                    p.cboBandeiras.SelectedIndex = 0
                                    p.txtValorCartao.Text = "50,00"
                                    p.btnConfirmaCart.PerformClick()
                                    p.btnADinheiro.PerformClick()
                                    p.txtDinRecebido.Text = "50,00"
                                    p.btnConfirmaDin.PerformClick()
                                    p.btnAutoFechar.PerformClick()
                                End Sub
        vTimer.Start()
        Try
            f.btnFaturar.PerformClick()
        Finally
            vTimer.Stop()
        End Try

        Dim vOsc = Le("Select * from osc Where OSNumero = @p0", vOS)
        Assert.Equal("9", vOsc.Rows(0)("Situacao"))
        Assert.Equal(100D, CDec(vOsc.Rows(0)("ValorTotal")))
        Assert.Equal("000910", vOsc.Rows(0)("ParticipanteId"))
        Dim vOsi = Le("Select * from osi Where Id_Referencia = @p0 Order by Item", "OSC-" & vOS)
        Assert.Equal(2, vOsi.Rows.Count)
        Assert.Equal(2, CInt(vOsi.Rows(1)("Item")))
        Assert.Equal("910", vOsi.Rows(1)("CodigoTecnico"))
        Assert.Equal(40D, CDec(vOsi.Rows(1)("Subtotal")))
        Dim vTarefa = Le("Select LembrarEm from tarefa_cartao Where Id_Referencia = @p0", "OSI-" & vOsi.Rows(0)("Id"))
        Assert.Equal(Date.Today.AddDays(30), CDate(vTarefa.Rows(0)(0)).Date)
        Dim vPag = Le("Select CodigoPagamento, Valor from pagamentos Where Id_Referencia = @p0 And TipoES = 'E' Order by CodigoPagamento", "OSC-" & vOS)
        Assert.Equal(2, vPag.Rows.Count)
        Assert.StartsWith("Crt", vPag.Rows(0)("CodigoPagamento"))
        Assert.Equal("Din", vPag.Rows(1)("CodigoPagamento"))
        Assert.Equal(50D, CDec(vPag.Rows(1)("Valor")))
        f.Close()
    End Sub

End Class
