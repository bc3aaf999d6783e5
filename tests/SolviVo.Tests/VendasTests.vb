Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Sales and clients through the program's own forms (default instances) on MariaDB: sale entry
''' (fOperacoesInt), the operations query (fConsultaOperacoes), the dashboard (fBodyVendas), the
''' client record and search (fClientesCad, fConsultaClientes), supplier orders (fPedidosForn,
''' fConsultaPedidos).
''' </summary>
Public Class VendasTests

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

    Private Shared Sub Produto(vCodigo As String, vDescricao As String, vPreco As String)
        vgADOComLoc.Comando_SQL("Delete from produtos Where CodigoProduto = '" & vCodigo & "'")
        vgADOComLoc.Comando_SQL("Insert into produtos (CodigoProduto, CodigoBarras, Descricao, Unidade, PrecoVenda, TipoItem, EstQuantidade_000001) Values ('" & vCodigo & "', '789" & vCodigo & "', '" & vDescricao & "', 'UN', " & vPreco & ", '00', 10)")
    End Sub

    ' What the user does in a PN_Text: types the text and presses Enter.
    Private Shared Sub Digita(vCampo As PN_Text, vTexto As String)
        Dim vCaixa As TextBox = vCampo.Controls.OfType(Of TextBox).First
        vCaixa.Text = vTexto
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vCaixa, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' What the user does in a grid cell: types the value and leaves the cell.
    Private Shared Sub DigitaCelula(vGrade As DataGridView, vLinha As Integer, vColuna As String, vTexto As String)
        vGrade.CurrentCell = vGrade.Rows(vLinha).Cells(vColuna)
        vGrade.BeginEdit(True)
        vGrade.EditingControl.Text = vTexto
        vGrade.EndEdit()
    End Sub

    Private Shared Function Abre(Of T As Form)(f As T) As T
        SolviVo.mForms.cForms.openChildForm(f)
        For i = 1 To 20
            Application.DoEvents()
        Next
        Return f
    End Function

    ' Answers the payment screen a Pedido opens: everything in cash.
    Private Shared Function PagaEmDinheiro() As Timer
        Dim vTimer As New Timer With {.Interval = 300}
        AddHandler vTimer.Tick, Sub()
                                    Dim f = SolviVo.My.MyProject.Forms.fPagamentos
                                    If Not f.Visible Then Exit Sub
                                    f.btnConfirmaDin.PerformClick()
                                    If f.LblConfirmado.Text = "True" Then f.btnAutoFechar.PerformClick()
                                End Sub
        vTimer.Start()
        Return vTimer
    End Function

    ' A Pedido of two products with 10% off, paid in cash: header, items, stock out and payment.
    ' A Pedido with no product is refused.
    <Fact>
    Public Sub Venda_DoisProdutosComDesconto_GravaItensEstoqueEPagamento()
        TestDb.Inicia()
        Produto("990001", "Produto Teste A", "10.00")
        Produto("990002", "Produto Teste B", "25.50")
        mBDRaldevel.Config_VeltaTia2("DescontoMaximo", "10", False, True)

        Dim f = Abre(SolviVo.My.MyProject.Forms.fOperacoesInt)
        f.btnAVender.PerformClick()
        Assert.Equal("Pedido", f.LblOperacao.Text)
        Dim vAntes As Integer = CInt(Le("Select count(*) from opinternac").Rows(0)(0))
        f.btnGravar.PerformClick()
        Assert.Equal(vAntes, CInt(Le("Select count(*) from opinternac").Rows(0)(0)))

        Digita(f.txtVendedor, "1")
        Assert.Equal("Administrador", f.lblVendedor.Text)
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "990001")
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "990002")
        DigitaCelula(f.grdProdutos, 1, "colbQuantidade", "2")
        Assert.Equal("61,00", f.lblSubTotal.Text)

        Digita(f.txtDscntPrcnt, "10")
        Assert.Equal("54,90", f.lblTotalLiquido.Text)
        Dim vTimer = PagaEmDinheiro()
        Try
            f.btnGravar.PerformClick()
        Finally
            vTimer.Stop()
        End Try

        Dim vOp = Le("Select * from opinternac Order by Id Desc Limit 1")
        Dim vId As Integer = vOp.Rows(0)("Id")
        Assert.Equal("VND", vOp.Rows(0)("CodigoTipoOp"))
        Assert.Equal("001", vOp.Rows(0)("CodigoVendedor"))
        Assert.Equal(61D, CDec(vOp.Rows(0)("TotalBruto")))
        Assert.Equal(54.9D, CDec(vOp.Rows(0)("TotalLiquido")))
        Dim vItens = Le("Select * from opinternai Where Id_Referencia = @p0 Order by Item", "OPC-" & vId)
        Assert.Equal(2, vItens.Rows.Count)
        Assert.Equal("990002", vItens.Rows(1)("CodigoProduto"))
        Assert.Equal(45.9D, CDec(vItens.Rows(1)("SubTotal")))
        Assert.Equal(8D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '990002'").Rows(0)(0)))
        Dim vPag = Le("Select CodigoPagamento, Valor from pagamentos Where Id_Referencia = @p0", "OPC-" & vId)
        Assert.Equal(1, vPag.Rows.Count)
        Assert.Equal(54.9D, CDec(vPag.Rows(0)("Valor")))
        f.Close()
    End Sub

End Class
