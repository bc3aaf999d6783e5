Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Sales and clients through the program's own forms (default instances) on MariaDB: sale entry
''' (fOperacoesInt), the operations query (fConsultaOperacoes), the dashboard (fBodyVendas), the
''' client record and search (fClientesCad, fConsultaClientes), supplier orders (fPedidosForn,
''' fConsultaPedidos).
''' </summary>
Public Class VendasTests


    Private Shared Sub Produto(vCodigo As String, vDescricao As String, vPreco As String)
        vgADOComLoc.Comando_SQL("Delete from produtos Where CodigoProduto = '" & vCodigo & "'")
        vgADOComLoc.Comando_SQL("Insert into produtos (CodigoProduto, CodigoBarras, Descricao, Unidade, PrecoVenda, TipoItem, EstQuantidade_000001) Values ('" & vCodigo & "', '789" & vCodigo & "', '" & vDescricao & "', 'UN', " & vPreco & ", '00', 10)")
    End Sub



    ' What the user does on leaving a PN_Text (LostFocus2).
    Private Shared Sub Sai(vCampo As PN_Text)
        Dim vCaixa As TextBox = vCampo.Controls.OfType(Of TextBox).First
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vCaixa, {EventArgs.Empty})
    End Sub

    ' Runs vAcao answering every message box with its first button; returns their texts.
    Private Shared Function Respondendo(vAcao As Action) As List(Of String)
        Dim vTextos As New List(Of String)
        Dim vTimer As New Timer With {.Interval = 100}
        AddHandler vTimer.Tick,
            Sub()
                For Each vForm As Form In Application.OpenForms.Cast(Of Form).ToList
                    If Not vForm.GetType.Name.Contains("MessageBox") Then Continue For
                    Dim vCampo As FieldInfo = vForm.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    vTextos.Add(If(IsNothing(vCampo), vForm.Text, CStr(vCampo.GetValue(vForm))))
                    vForm.Controls.OfType(Of Button).First.PerformClick()
                Next
            End Sub
        vTimer.Start()
        Try
            vAcao()
        Finally
            vTimer.Stop()
        End Try
        Return vTextos
    End Function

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
                                    If Not f.Visible OrElse f.cboBandeiras.Items.Count = 0 Then Exit Sub
                                    f.btnConfirmaDin.PerformClick()
                                    ' Not paid after the click: the screen is closed so the test fails instead of waiting.
                                    If f.LblConfirmado.Text = "True" Then f.btnAutoFechar.PerformClick() Else f.Close()
                                End Sub
        vTimer.Start()
        Return vTimer
    End Function

    ' A Pedido of two products with 10% off, paid in cash: header, items, stock out and payment.
    ' A Pedido with no product is refused.
    <Fact>
    Public Sub Venda_DoisProdutosComDesconto_GravaItensEstoqueEPagamento()
        TestDb.Inicia()
        Produto("996001", "Produto Teste A", "10.00")
        Produto("996002", "Produto Teste B", "25.50")
        mBDRaldevel.Config_VeltaTia2("DescontoMaximo", "10", False, True)

        Dim f = Abre(SolviVo.My.MyProject.Forms.fOperacoesInt)
        f.btnAVender.PerformClick()
        Assert.Equal("Pedido", f.LblOperacao.Text)
        Dim vAntes As Integer = CInt(Le("Select count(*) from opinternac").Rows(0)(0))
        f.btnGravar.PerformClick()
        Assert.Equal(vAntes, CInt(Le("Select count(*) from opinternac").Rows(0)(0)))

        Digita(f.txtVendedor, "1")
        Assert.Equal("Administrador", f.lblVendedor.Text)
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "996001")
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "996002")
        DigitaCelula(f.grdProdutos, 1, "colbQuantidade", "2")
        Assert.Equal("61,00", f.lblSubTotal.Text)

        Digita(f.txtDscntPrcnt, "10")
        Assert.Equal("54,90", f.lblTotalLiquido.Text)
        f.cboTele.SelectedIndex = 2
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
        Assert.Equal("996002", vItens.Rows(1)("CodigoProduto"))
        Assert.Equal(45.9D, CDec(vItens.Rows(1)("SubTotal")))
        Assert.Equal(8D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '996002'").Rows(0)(0)))
        Dim vPag = Le("Select CodigoPagamento, Valor from pagamentos Where Id_Referencia = @p0", "OPC-" & vId)
        Assert.Equal(1, vPag.Rows.Count)
        Assert.Equal(54.9D, CDec(vPag.Rows(0)("Valor")))
        ' The delivery fee's receivable stays open; products made outside fProdutosCad raise no task.
        Assert.Equal("00", Le("Select Situacao from contas_rp Where Id_Referencia = @p0 and ValorParcela = 5", "OPC-" & vId).Rows(0)(0))
        Assert.Equal(0, CInt(Le("Select count(*) from tarefa_cartao Where Id_Referencia in (Select Concat('VDI-', Id) from opinternai Where Id_Referencia = @p0)", "OPC-" & vId).Rows(0)(0)))
        f.Close()
    End Sub

    ' A client with a CPF, an address in another state from the CEP look-up and a contact is saved,
    ' then found again by code and by CPF. An invalid CPF is refused.
    <Fact>
    Public Sub Cliente_GravaEAchaDeNovo_RecusaCPFInvalido()
        TestDb.Inicia()
        CepLocal()
        vgADOComLoc.Comando_SQL("Delete from clientes Where CPF = '390.533.447-05' or Nome = 'Cliente CPF Errado'")

        Dim f = Abre(SolviVo.My.MyProject.Forms.fClientesCad)
        Digita(f.txtCPF, "123.456.789-00")
        Sai(f.txtCPF)
        f.txtNome.Text = "Cliente CPF Errado"
        Dim vAvisos = Respondendo(Sub() f.btnGravar.PerformClick())
        Assert.Contains("Erro no CPF ou CNPJ do cliente.", vAvisos)
        Assert.Equal(0, CInt(Le("Select count(*) from clientes Where Nome = 'Cliente CPF Errado'").Rows(0)(0)))

        f.btnDesfazer.PerformClick()
        Digita(f.txtCPF, "39053344705")
        Sai(f.txtCPF)
        Assert.Equal("390.533.447-05", f.txtCPF.Text)
        f.txtNome.Text = "Cliente Vendas Teste"
        Digita(f.txtCEP, "01001000")
        Sai(f.txtCEP)
        Assert.Equal("Praça da Sé", f.txtEndereco.Text)
        Assert.Equal("Sé", f.txtBairro.Text)
        f.txtNumero.Text = "500"
        f.grdContatos.Rows.Add("Maria Teste", "Esposa", "01/02/1980", "(85) 99999-0000", "maria@exemplo.example")
        Respondendo(Sub() f.btnGravar.PerformClick())

        Dim vCli = Le("Select * from clientes Where CPF = '390.533.447-05'")
        Assert.Equal(1, vCli.Rows.Count)
        Dim vCodigo As String = Format(CInt(vCli.Rows(0)("Id")), "000000")
        Assert.Equal(vCodigo, vCli.Rows(0)("Codigo"))
        Assert.Equal("Praça da Sé", vCli.Rows(0)("Endereco"))
        Assert.Equal("São Paulo", vCli.Rows(0)("Municipio"))
        Assert.Equal("Maria Teste", Le("Select Nome from clientes_contatos Where CodigoCliente = @p0", vCli.Rows(0)("Id").ToString).Rows(0)(0))

        Digita(f.txtCodigoCliente, CInt(vCodigo).ToString)
        Sai(f.txtCodigoCliente)
        Assert.Equal("Cliente Vendas Teste", f.txtNome.Text)
        Assert.Equal("Maria Teste", f.grdContatos.Rows(0).Cells("cNome").Value)
        f.btnDesfazer.PerformClick()
        Digita(f.txtCPF, "390.533.447-05")
        Sai(f.txtCPF)
        Assert.Equal(vCodigo, f.txtCodigoCliente.Text)

        ' With its CPF erased the client is saved again: CPF is optional.
        Dim vCaixaCPF As TextBox = f.txtCPF.Controls.OfType(Of TextBox).First
        vCaixaCPF.Text = ""
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vCaixaCPF, {New KeyEventArgs(Keys.Back)})
        Respondendo(Sub() f.btnGravar.PerformClick())
        Assert.Equal("", Le("Select CPF from clientes Where Codigo = @p0", vCodigo).Rows(0)(0).ToString)
        vgADOComLoc.Comando_SQL("Delete from clientes Where Codigo = '" & vCodigo & "'")
        f.Close()
    End Sub

    ' A supplier order with two lines is saved, listed in the order query, loaded for editing and
    ' marked as placed.
    <Fact>
    Public Sub PedidoFornecedor_GravaListaEMudaSituacao()
        TestDb.Inicia()
        Produto("996001", "Produto Teste A", "10.00")
        Produto("996002", "Produto Teste B", "25.50")
        vgADOComLoc.Comando_SQL("Delete from clientes Where Codigo = '000961'")
        vgADOComLoc.Comando_SQL("Insert into clientes (Codigo, Nome, CPF, Ativo) Values ('000961', 'Fornecedor Pedido', '', '1')")
        vgADOComLoc.Comando_SQL("Delete from clientes Where Codigo = '000962' Or CPF = '111.444.777-35' Or Id = 962")
        vgADOComLoc.Comando_SQL("Insert into clientes (Id, Codigo, Nome, CPF, Ativo) Values (962, '000962', 'Fornecedor CPF', '111.444.777-35', '1')")

        Dim f = Abre(SolviVo.My.MyProject.Forms.fPedidosForn)
        Digita(f.txtCodigoForn, "961")
        Assert.Equal("Fornecedor Pedido", f.lblFornecedor.Text)
        ' Another supplier's CPF, typed with a code already filled, brings that supplier.
        Digita(f.txtCPFForn, "11144477735")
        Assert.Equal("000962", f.txtCodigoForn.Text)
        Assert.Equal("Fornecedor CPF", f.lblFornecedor.Text)
        Digita(f.txtCodigoForn, "961")
        Assert.Equal("Fornecedor Pedido", f.lblFornecedor.Text)
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "996001")
        DigitaCelula(f.grdProdutos, 0, "colbQuantidade", "5")
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "996002")
        ' A code that is no product, typed over a line, leaves the line empty and out of the total.
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "999999")
        Assert.Equal("", f.grdProdutos.Rows(1).Cells("colbQuantidade").FormattedValue)
        Assert.Equal("50,00", f.lblSubTotal.Text)
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "996002")
        ' So does a code that is not a number, on that line or on the new line.
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "abc")
        Assert.Equal("", f.grdProdutos.Rows(1).Cells("colbCodigoProduto").FormattedValue)
        Assert.Equal("50,00", f.lblSubTotal.Text)
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "996002")
        DigitaCelula(f.grdProdutos, 2, "colbCodigoProduto", "xyz")
        Assert.Equal("", f.grdProdutos.Rows(2).Cells("colbCodigoProduto").FormattedValue)
        f.btnGravar.PerformClick()

        Dim vPed = Le("Select * from pedfornc Order by Id Desc Limit 1")
        Dim vId As Integer = vPed.Rows(0)("Id")
        Assert.Equal("000961", vPed.Rows(0)("CodigoFornecedor"))
        Assert.Equal("E", vPed.Rows(0)("Situacao"))
        Assert.Equal(75.5D, CDec(vPed.Rows(0)("TotalPedido")))
        Dim vItens = Le("Select * from pedforni Where Id_Referencia = @p0 Order by Item", "PDC-" & vId)
        Assert.Equal(2, vItens.Rows.Count)
        Assert.Equal(5D, CDec(vItens.Rows(0)("Quantidade")))

        Dim c = Abre(SolviVo.My.MyProject.Forms.fConsultaPedidos)
        c.btnAtualizar.PerformClick()
        Dim vLinha = c.grdPedidosC.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("colcId").Value) = vId.ToString)
        c.grdPedidosC.CurrentCell = vLinha.Cells("colcId")
        Assert.Equal("Edição", vLinha.Cells("colcSituacao").FormattedValue)
        Assert.Equal(2, c.grdPedidosI.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        c.btnEditar.PerformClick()
        ' Opened again over itself, the order shows its own two lines once.
        c.btnEditar.PerformClick()
        Assert.Equal(2, f.grdProdutos.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal(5.0, CDbl(f.grdProdutos.Rows(0).Cells("colbQuantidade").FormattedValue))
        Assert.Equal("996002", f.grdProdutos.Rows(1).Cells("colbCodigoProduto").FormattedValue)
        f.grdProdutos.CurrentCell = f.grdProdutos.Rows(0).Cells("colbCodigoProduto")
        Using New Resposta(DialogResult.Yes)
            f.btnExcluirProduto.PerformClick()
        End Using
        f.btnGravar.PerformClick()
        Assert.Equal("996002", Le("Select group_concat(CodigoProduto) from pedforni Where Id_Referencia = @p0", "PDC-" & vId).Rows(0)(0))
        ' A line left empty by a code that is no product drops its stored item as well.
        c.btnEditar.PerformClick()
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "996001")
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "abc")
        f.btnGravar.PerformClick()
        Assert.Equal("996001", Le("Select group_concat(CodigoProduto) from pedforni Where Id_Referencia = @p0", "PDC-" & vId).Rows(0)(0))
        c.btnEfetuado.PerformClick()
        Assert.Equal("A", Le("Select Situacao from pedfornc Where Id = @p0", vId).Rows(0)(0))
        c.Close()
        f.Close()
    End Sub

    ' An operation of seller 001 with one item paid in cash, written as fOperacoesInt writes it.
    Private Shared Function Operacao(vTipo As String, vTotal As String) As Integer
        Produto("996003", "Produto Teste C", vTotal)
        vgADOComLoc.Comando_SQL("Insert into opinternac (CodigoTipoOp, CodigoLoja, CodigoVendedor, CodigoCliente, NomeCliente, DataOperacao, TotalBruto, TotalLiquido, Situacao, PossuiProdutos) Values ('" & vTipo & "', '000001', '001', '', '', Now(), " & vTotal & ", " & vTotal & ", '1', 1)")
        Dim vId As Integer = CInt(Le("Select Max(Id) from opinternac").Rows(0)(0))
        vgADOComLoc.Comando_SQL("Insert into opinternai (Id_Referencia, ProdutoServico, Item, CodigoProduto, DescricaoProduto, Quantidade, ValorUnitario, Subtotal, CodigoVendedor, ItemAdicional) Values ('OPC-" & vId & "', 'P', 1, '996003', 'Produto Teste C', 1, " & vTotal & ", " & vTotal & ", '001', 0)")
        vgADOComLoc.Comando_SQL("Insert into pagamentos (Id_Referencia, TipoES, Caixa, OrigemPagamento, CodigoPagamento, DescricaoPagamento, Valor, DataMovimento) Values ('OPC-" & vId & "', 'E', '001', 'Venda', 'Din', 'Dinheiro', " & vTotal & ", Now())")
        Return vId
    End Function

    ' The operations query lists a Pedido, on opening (type "Todos") and by its type; cancelling it
    ' puts the stock back and reverses the payment.
    <Fact>
    Public Sub ConsultaOperacoes_ListaECancelaPedido()
        TestDb.Inicia()
        Dim vId As Integer = Operacao("VND", "30.00")

        Dim f = Abre(SolviVo.My.MyProject.Forms.fConsultaOperacoes)
        Assert.Contains(f.grdOperacoes.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("cId").Value) = vId.ToString)
        SolviVo.mForms.cCombobox.SetIndex(f.cboTipo, "VND", -1)
        f.btnAtualizar.PerformClick()
        Dim vLinha = f.grdOperacoes.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("cId").Value) = vId.ToString)
        f.grdOperacoes.CurrentCell = vLinha.Cells("cTotalLiquido")
        Assert.Equal("30,00", vLinha.Cells("cTotalLiquido").FormattedValue)
        Assert.True(f.btnCancelar.Enabled)

        Respondendo(Sub() f.btnCancelar.PerformClick())
        Assert.Equal("2", Le("Select Situacao from opinternac Where Id = @p0", vId).Rows(0)(0))
        Assert.Equal(11D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '996003'").Rows(0)(0)))
        Assert.Equal(-30D, CDec(Le("Select Sum(Valor) from pagamentos Where Id_Referencia = @p0 and TipoES = 'S'", "OPC-" & vId).Rows(0)(0)))
        Assert.False(f.grdOperacoes.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells("cId").Value) = vId.ToString))

        ' The payments summary filtered by an internal product group lists that group's sales.
        Operacao("VND", "30.00")
        vgADOComLoc.Comando_SQL("Delete from produtos_grupos Where Codigo = '996'")
        vgADOComLoc.Comando_SQL("Insert into produtos_grupos (Codigo, Descricao) Values ('996', 'Grupo Teste Vendas')")
        vgADOComLoc.Comando_SQL("Update produtos Set Grupo = '996' Where CodigoProduto = '996003'")
        Digita(f.txtGrupoInternoFt, "996")
        Assert.Equal("Grupo Teste Vendas", f.lblGrupoInternoFt.Text)
        f.btnAPagamentos.PerformClick()
        Assert.True(CDec(f.lblTotalPagamentos.Text) >= 30D)
        f.Close()
    End Sub

    ' The sales dashboard shows this user's reserve sales and the day's goal of each seller.
    <Fact>
    Public Sub PainelVendas_MostraReservasEMetas()
        TestDb.Inicia()
        Operacao("VDR", "40.00")
        Dim vQtd As Integer = CInt(Le("Select count(*) from opinternac Where CodigoTipoOp = 'VDR' and CodigoVendedor = '001' and Situacao = '1'").Rows(0)(0))
        Dim vInicio As New Date(Date.Now.Year, Date.Now.Month, 1)
        vgADOComLoc.Comando_SQL("Delete from vendametavendedor Where Id_Referencia in (Select Id from vendametageral Where Data = '" & cFormat.DataMySQL(vInicio) & "')")
        vgADOComLoc.Comando_SQL("Delete from vendametageral Where Data = '" & cFormat.DataMySQL(vInicio) & "'")
        vgADOComLoc.Comando_SQL("Insert into vendametageral (Data, Valor) Values ('" & cFormat.DataMySQL(vInicio) & "', 3000)")
        vgADOComLoc.Comando_SQL("Insert into vendametavendedor (Id_Referencia, IdVendedor, MetaDiaria, Participacao) Values ((Select Max(Id) from vendametageral), '1', 100, 100)")

        Dim p = Abre(SolviVo.My.MyProject.Forms.fPrincipal)
        p.btnMVendas.PerformClick()
        For i = 1 To 20
            Application.DoEvents()
        Next
        Dim f = SolviVo.My.MyProject.Forms.fBodyVendas
        Assert.Equal(vQtd.ToString, f.lblQtdCondicional.Text)
        Assert.True(f.grdVendaDiario.Rows.Cast(Of DataGridViewRow).Any(Function(r) CStr(r.Cells("colmMetaDiaria").FormattedValue) = "100,00"))

        ' A seller without OpInternas.Consultar opens the page too.
        Le("Delete from usuarios Where Codigo = '902'")
        Le("Insert into usuarios (Codigo, Nome, Senha, Administrador, Vendedor, Ativo) Values ('902', 'Vendedor Painel', @p0, '0', '1', '1')", cFuncoes.Cripto("902"))
        Dim vAdmin = MUsuarios.vgUsuario
        MUsuarios.vgUsuario = cUsuario.LoginCodigo("902", "902", vgADOComLoc)
        Try
            p.btnMVendas.PerformClick()
        Finally
            MUsuarios.vgUsuario = vAdmin
        End Try
        Assert.True(f.grdVendaDiario.Rows.Count > 0)
        f.Close()
    End Sub

    ' The client search finds a client by name; its list is printed to PDF and exported to Excel.
    <Fact>
    Public Sub ConsultaClientes_AchaImprimeEExporta()
        TestDb.Inicia()
        vgADOComLoc.Comando_SQL("Delete from clientes Where Codigo = '000971'")
        vgADOComLoc.Comando_SQL("Insert into clientes (Codigo, Nome, CPF, Telefone, Ativo) Values ('000971', 'Cliente Pesquisa Vendas', '', '(85) 3333-1111', '1')")
        Dim vInicio As Date = Date.Now.AddSeconds(-1)

        Dim f = Abre(SolviVo.My.MyProject.Forms.fConsultaClientes)
        f.txtNome.Text = "Pesquisa Vendas"
        f.btnAtualizar.PerformClick()
        Assert.Equal(1, f.grdClientes.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Assert.Equal("000971", f.grdClientes.Rows(0).Cells("cCodigo").FormattedValue)

        f.btnImprimir.PerformClick()
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Clientes", "PDF3-Clientes-SV.PDF")
        Assert.True(IO.File.Exists(vPDF) AndAlso IO.File.GetLastWriteTime(vPDF) >= vInicio)
        Respondendo(Sub() f.btnExcel.PerformClick())
        Assert.True(IO.Directory.GetFiles(IO.Path.Combine(Funcoes.App_Path(), "XLSX"), "CF-*.xlsx").Any(Function(a) IO.File.GetLastWriteTime(a) >= vInicio))
        f.Close()
    End Sub

    ' A reserve sale is saved and printed by Imprimir: it takes the stock out and its slip is written.
    ' Loaded again on the screen where its seller was typed, it shows the seller's name.
    <Fact>
    Public Sub VendaReserva_ImprimirGravaBaixaEstoqueEImprime()
        TestDb.Inicia()
        Produto("996004", "Produto Teste D", "7.00")
        Dim vInicio As Date = Date.Now.AddSeconds(-1)

        Dim f = Abre(SolviVo.My.MyProject.Forms.fOperacoesInt)
        f.btnAReserva.PerformClick()
        Digita(f.txtVendedor, "1")
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "996004")
        DigitaCelula(f.grdProdutos, 0, "colbQuantidade", "3")
        f.btnImprimir.PerformClick()

        Dim vOp = Le("Select * from opinternac Order by Id Desc Limit 1")
        Assert.Equal("VDR", vOp.Rows(0)("CodigoTipoOp"))
        Assert.Equal(21D, CDec(vOp.Rows(0)("TotalLiquido")))
        Assert.Equal(7D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '996004'").Rows(0)(0)))
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Operacoes", "PDF3-VendaReservaA4.PDF")
        Assert.True(IO.File.Exists(vPDF) AndAlso IO.File.GetLastWriteTime(vPDF) >= vInicio)

        ' Loaded again, the reserve sale is reversed: its products go back into stock.
        f.lblIdOp.Text = vOp.Rows(0)("Id").ToString
        f.Procura_Operacao()
        Assert.Equal("Administrador", f.lblVendedor.Text)
        Assert.True(f.btnEstorno.Visible)
        f.btnEstorno.PerformClick()
        Assert.Equal("EST", Le("Select CodigoTipoOp from opinternac Where Id = @p0", vOp.Rows(0)("Id")).Rows(0)(0))
        Assert.Equal(10D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '996004'").Rows(0)(0)))
        f.Close()
    End Sub

    ' An NFC-e of a sale that the tax authority rejects (here for a blank nature of operation) has
    ' the rejection recorded, and no receipt is drawn or printed for it. Mended, it is authorised;
    ' sent again, it gets the duplicate reply (204) with the key on file, and that note is
    ' retrieved and the sale reported authorised.
    <Fact>
    Public Sub NFCe_RejeitadaSemCupom_DuplicadaResgatada()
        TestDb.Inicia()
        For Each vPreparo In {"Relay", "Cadastros"}
            GetType(FiscalTests).GetMethod(vPreparo, BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, Nothing)
        Next
        Dim f = Abre(SolviVo.My.MyProject.Forms.fOperacoesInt)
        f.btnAVender.PerformClick()
        Digita(f.txtVendedor, "1")
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "995001")
        Dim vImprime As MethodInfo = GetType(fOperacoesInt).GetMethod("Imprime_NFCe", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim vNFCe As NFe_VeltaTia = GetType(fOperacoesInt).GetMethod("DFe_PreencheDados", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
        Dim vNaturezaOp As String = vNFCe.NFeIDE.NaturezaOp
        vNFCe.NFeIDE.NaturezaOp = ""
        Dim vId As Integer
        Assert.True(vNFCe.Grava_DFe(vgADOComLoc, vId, "", False))
        Dim vInicio As Date = Date.Now.AddSeconds(-1)

        Assert.False(vImprime.Invoke(f, {vNFCe}))
        Dim vDFe = Le("Select * from dfec Where Id = @p0", vId)
        Assert.Equal("NT", vDFe.Rows(0)("Situacao"))
        Assert.Equal("225", vDFe.Rows(0)("CodigoRetornoSEFAZ"))
        Dim vCupom As String = vNFCe.Conector.Path_DocumentoPDF
        Assert.False(IO.File.Exists(vCupom) AndAlso IO.File.GetLastWriteTime(vCupom) >= vInicio, vCupom)

        vNFCe.NFeIDE.NaturezaOp = vNaturezaOp
        Assert.True(vImprime.Invoke(f, {vNFCe}))
        Dim vChave As String = vNFCe.NFeIDE.ChaveDocumento

        Assert.True(vImprime.Invoke(f, {vNFCe}))
        Assert.Equal("204", vNFCe.Conector.Retorno_Situacao_Codigo)
        Assert.Equal("01", vNFCe.Conector.Retorno_WS_Codigo)
        Assert.Equal(vChave, vNFCe.NFeIDE.ChaveDocumento)
        f.Close()
    End Sub

End Class
