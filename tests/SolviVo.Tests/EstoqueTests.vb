Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Stock, products and purchases: the program's own forms (default instances) and cBDEstoque
''' against MariaDB.
''' </summary>
Public Class EstoqueTests

    Private Shared Function Executa(vObj As Object, vMetodo As String, ParamArray vArgs() As Object) As Object
        Return vObj.GetType().GetMethod(vMetodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(vObj, vArgs)
    End Function

    Private Shared Function Le(vSQL As String, ParamArray vValores() As Object) As Object
        vgADOComLoc.OpenBD()
        Dim vCmd As New MySqlCommand(vSQL, vgADOComLoc.vADOComLoc)
        For i = 0 To vValores.Length - 1
            vCmd.Parameters.AddWithValue("@p" & i, vValores(i))
        Next
        Return vCmd.ExecuteScalar()
    End Function

    ''' <summary>A product of the register, with its stock in both locations.</summary>
    Private Shared Sub NovoProduto(vCodigo As String, vLoja As Double, vDeposito As Double, Optional vCusto As Double = 2)
        Le("Delete from produtos Where CodigoProduto = @p0", vCodigo)
        Le("Delete from produtos_movestoquef Where CodigoProduto = @p0", vCodigo)
        ' The register keeps Id equal to the code (fProdutosCad refuses a product where they differ).
        Le("Delete from produtos Where Id = @p0", CInt(vCodigo))
        Le("Insert into produtos (Id, CodigoProduto, CodigoBarras, Descricao, Unidade, TipoItem, Ativo, PrecoVenda, UCusto_NotaFiscalGeral, MCusto_NotaFiscalGeral, EstQuantidade_000001, EstQuantidade_000002) " &
           "Values (@p6, @p0, @p1, @p2, 'UN', '00', 1, 10, @p3, @p3, @p4, @p5)", vCodigo, "789" & vCodigo, "Produto " & vCodigo, vCusto, vLoja, vDeposito, CInt(vCodigo))
    End Sub

    Private Shared Function Estoque(vCodigo As String, vLoja As String) As Double
        Return CDbl(Le("Select EstQuantidade_" & vLoja & " from produtos Where CodigoProduto = @p0", vCodigo))
    End Function

    Private Shared Sub Abre(f As Form)
        mForms.cForms.openChildForm(f)
        For i = 1 To 20
            Application.DoEvents()
        Next
    End Sub

    ' The core rule: E adds, S subtracts, C sets the count, A logs the count and leaves the register.
    <Fact>
    Public Sub MovEstoque_EntradaSaidaCorrecaoAcerto()
        TestDb.Inicia()
        NovoProduto("990001", 0, 0)

        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-1", Now, "000001", "990001", 10, "E", "Teste", "")
        Assert.Equal(10.0, Estoque("990001", "000001"))
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-2", Now, "000001", "990001", 3, "S", "Teste", "", 2.5)
        Assert.Equal(7.0, Estoque("990001", "000001"))
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-3", Now, "000001", "990001", 5, "C", "Teste", "")
        Assert.Equal(5.0, Estoque("990001", "000001"))
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-4", Now, "000001", "990001", 8, "A", "Teste", "")
        Assert.Equal(5.0, Estoque("990001", "000001"))

        Assert.Equal(8.0, CDbl(Le("Select Calc_SaldoEstoque from produtos_movestoquef Where ID_Referencia = 'T-4'")))
        Assert.Equal(2.5, CDbl(Le("Select CustoFiscal from produtos_movestoquef Where ID_Referencia = 'T-2'")))
        Assert.Equal(0.0, CDbl(Le("Select CustoFiscal from produtos_movestoquef Where ID_Referencia = 'T-1'")))
    End Sub

    ' Register a product, correct its count and transfer part of it to the warehouse; a transfer
    ' to the same place is refused.
    <Fact>
    Public Sub ProdutosCad_GravaCorrigeETransfere()
        TestDb.Inicia()
        Le("Delete from produtos Where CodigoBarras = '7890000000017'")
        Dim f = SolviVo.My.MyProject.Forms.fProdutosCad
        Abre(f)

        f.txtCodigoBarras.Text = "7890000000017"
        f.txtDescricao.Text = "Parafuso de teste"
        f.txtPrecoVenda.Text = "12,50"
        f.btnGravar.PerformClick()
        Dim vCodigo As String = Le("Select CodigoProduto from produtos Where CodigoBarras = '7890000000017'")
        Assert.Equal(6, vCodigo.Length)
        Assert.Equal("Cadastro", Le("Select CodigoHistorico from produtos_movestoquef Where ID_Referencia = @p0", "Cad-" & vCodigo))

        f.txtCodigoProduto.Text = vCodigo
        Executa(f, "Procura_Registro")
        Assert.Equal("Parafuso de teste", f.txtDescricao.Text)
        f.btnAEstoque.PerformClick()
        f.btnEAlteracao.PerformClick()
        f.txtECLocal.Text = "000001"
        Executa(f, "txtECLocal_TextChangeComplete", f.txtECLocal, EventArgs.Empty)
        f.txtECEstoqueCont.Text = "20"
        f.btnECCorrigir.PerformClick()
        Assert.Equal(20.0, Estoque(vCodigo, "000001"))

        f.txtCodigoProduto.Text = vCodigo
        Executa(f, "Procura_Registro")
        f.btnAEstoque.PerformClick()
        f.btnETransferir.PerformClick()
        f.txtETLocalOrig.Text = "000001"
        Executa(f, "txtETLocalOrig_TextChangeComplete", f.txtETLocalOrig, EventArgs.Empty)
        f.txtETLocalDest.Text = "000001"
        Executa(f, "txtETLocalDest_TextChangeComplete", f.txtETLocalDest, EventArgs.Empty)
        f.txtETQuantidade.Text = "5"
        f.btnETTransferir.PerformClick()
        Assert.Equal(20.0, Estoque(vCodigo, "000001"))

        f.txtETLocalDest.Text = "000002"
        Executa(f, "txtETLocalDest_TextChangeComplete", f.txtETLocalDest, EventArgs.Empty)
        f.btnETTransferir.PerformClick()
        Assert.Equal(15.0, Estoque(vCodigo, "000001"))
        Assert.Equal(5.0, Estoque(vCodigo, "000002"))
        f.Close()
    End Sub

    ' An inventory generated from the movements at a month end, another from the register's
    ' current stock, and the two compared.
    <Fact>
    Public Sub EstoqueInv_GeraEComparaInventarios()
        TestDb.Inicia()
        NovoProduto("990002", 0, 0)
        Dim vMesFim As Date = cFuncoes.Data_MesFim(Date.Today.AddMonths(-2))
        Le("Delete from produtos_inventario Where DataInventario in (@p0, @p1)", vMesFim, Date.Today)
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-INV", vMesFim.AddDays(-3), vgEmpresaCodigo, "990002", 10, "E", "Compra", "")
        Le("Update produtos Set EstQuantidade_" & vgEmpresaCodigo & " = 7 Where CodigoProduto = '990002'")

        Dim f = SolviVo.My.MyProject.Forms.fEstoqueInv
        Abre(f)
        f.btnAGerar.PerformClick()
        f.dtpInventarioGerar.Value = vMesFim
        f.btnGerar.PerformClick()
        f.dtpInventarioGerar.Value = Date.Today
        f.PN_BtnFA4.PerformClick()
        Assert.Equal(10.0, CDbl(Le("Select EstoqueContado from produtos_inventario Where CodigoProduto = '990002' and DataInventario = @p0", vMesFim)))
        Assert.Equal(7.0, CDbl(Le("Select EstoqueContado from produtos_inventario Where CodigoProduto = '990002' and DataInventario = @p0", Date.Today)))

        f.btnAComparativo.PerformClick()
        f.dtInventarioA.Value = vMesFim
        f.dtInventarioB.Value = Date.Today
        f.btnComparativo.PerformClick()
        Dim vLinha = f.grdComparativo.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("colPCodigo").Value = "990002")
        Assert.Equal(-3.0, CDbl(vLinha.Cells("colPQtdD").Value))
        Assert.Equal(-6.0, CDbl(vLinha.Cells("colPCustoD").Value))
        f.Close()
    End Sub

    ' A sheet of three labels with their bar codes, written to PDF beside the template.
    <Fact>
    Public Sub Etiquetas_ImprimeUmaFolha()
        TestDb.Inicia()
        NovoProduto("990004", 1, 0)
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "PDF3P-Etiquetas.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)

        Dim f = SolviVo.My.MyProject.Forms.fProdutosEtiquetas
        Abre(f)
        f.Procura_Produto("990004")
        f.grdProdutos.Rows(0).Cells("colbQuantidade").Value = 3
        f.chkVisualizar.Checked = False
        f.btnImprimir.PerformClick()

        Assert.True(IO.File.Exists(vPDF))
        Assert.True(IO.File.Exists(IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "CBarras-3.jpg")))
        f.Close()
    End Sub

End Class
