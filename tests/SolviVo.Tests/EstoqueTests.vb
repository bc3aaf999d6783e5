Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Stock, products and purchases: the program's own forms (default instances) and cBDEstoque
''' against MariaDB.
''' </summary>
Public Class EstoqueTests

    ''' <summary>
    ''' Calls a method by name through reflection, public or not, so the tests can run private
    ''' handlers such as Procura_Registro or the TextChangeComplete events that the forms never
    ''' expose. The name alone must pick one instance method. If the name is overloaded, GetMethod
    ''' throws AmbiguousMatchException. If no method has that name, it returns Nothing and Invoke
    ''' fails on it. An exception inside the called method arrives wrapped in
    ''' TargetInvocationException.
    ''' </summary>
    Private Shared Function Executa(vObj As Object, vMetodo As String, ParamArray vArgs() As Object) As Object
        Return vObj.GetType().GetMethod(vMetodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(vObj, vArgs)
    End Function

    ''' <summary>
    ''' Runs any SQL on the program's shared connection and returns ExecuteScalar: the first column
    ''' of the first row, Nothing when there is no row (the Assert.Null checks rely on this), and
    ''' DBNull when that value is NULL. Deletes, updates and even "Start Transaction" go through it
    ''' too, and their result is simply ignored.
    ''' </summary>
    Private Shared Function Le(vSQL As String, ParamArray vValores() As Object) As Object
        vgADOComLoc.OpenBD()
        Dim vCmd As New MySqlCommand(vSQL, vgADOComLoc.vADOComLoc)
        For i = 0 To vValores.Length - 1
            ' Values bind by position: the i-th argument becomes @pi, so the SQL must name its
            ' placeholders after the order of the arguments. AddWithValue takes its type from the
            ' value, so a Date binds as a date and CInt(code) as an integer.
            vCmd.Parameters.AddWithValue("@p" & i, vValores(i))
        Next
        Return vCmd.ExecuteScalar()
    End Function

    ''' <summary>A product of the register, with its stock in both locations.</summary>
    Private Shared Sub NovoProduto(vCodigo As String, vLoja As Double, vDeposito As Double, Optional vCusto As Double = 2)
        ' Removes the product and its whole movement history first, so each run starts from the
        ' stock given here and not from an earlier run's entries.
        Le("Delete from produtos Where CodigoProduto = @p0", vCodigo)
        Le("Delete from produtos_movestoquef Where CodigoProduto = @p0", vCodigo)
        ' The register keeps Id equal to the code (fProdutosCad refuses a product where they differ).
        Le("Delete from produtos Where Id = @p0", CInt(vCodigo))
        ' Shop stock goes to EstQuantidade_000001 and warehouse stock to EstQuantidade_000002. The
        ' cost fills both cost columns, and the barcode is "789" plus the code, the same EAN that
        ' Item writes into the supplier's XML. The placeholders bind as @p0 code, @p1 barcode, @p2
        ' description, @p3 cost, @p4 shop, @p5 warehouse and @p6 Id.
        Le("Insert into produtos (Id, CodigoProduto, CodigoBarras, Descricao, Unidade, TipoItem, Ativo, PrecoVenda, UCusto_NotaFiscalGeral, MCusto_NotaFiscalGeral, EstQuantidade_000001, EstQuantidade_000002) " &
           "Values (@p6, @p0, @p1, @p2, 'UN', '00', 1, 10, @p3, @p3, @p4, @p5)", vCodigo, "789" & vCodigo, "Produto " & vCodigo, vCusto, vLoja, vDeposito, CInt(vCodigo))
    End Sub

    ''' <summary>
    ''' The location is pasted into the column name, so vLoja must be an existing suffix such as
    ''' "000001". A NULL stock comes back as DBNull, and CDbl rejects it, so a read here also proves
    ''' that the column holds a number.
    ''' </summary>
    Private Shared Function Estoque(vCodigo As String, vLoja As String) As Double
        Return CDbl(Le("Select EstQuantidade_" & vLoja & " from produtos Where CodigoProduto = @p0", vCodigo))
    End Function

    ''' <summary>
    ''' Twenty passes of the message loop let the messages queued by the opening be handled before
    ''' the test types into or clicks the form.
    ''' </summary>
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

        ' Trace from 0: "E" 10 gives 10, "S" 3 gives 7, "C" 5 sets 5, and "A" 8 leaves the
        ' register at 5. The arguments are connection, reference, date, location, product,
        ' quantity, type, history and complement, then an optional cost, which only T-2 passes
        ' (2.5).
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-1", Now, "000001", "990001", 10, "E", "Teste", "")
        Assert.Equal(10.0, Estoque("990001", "000001"))
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-2", Now, "000001", "990001", 3, "S", "Teste", "", 2.5)
        Assert.Equal(7.0, Estoque("990001", "000001"))
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-3", Now, "000001", "990001", 5, "C", "Teste", "")
        Assert.Equal(5.0, Estoque("990001", "000001"))
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-4", Now, "000001", "990001", 8, "A", "Teste", "")
        Assert.Equal(5.0, Estoque("990001", "000001"))

        ' The "A" movement keeps the counted 8 in Calc_SaldoEstoque while the register stays at 5.
        ' The cost asserts show that a movement with no cost argument is stored with CustoFiscal
        ' 0.
        Assert.Equal(8.0, CDbl(Le("Select Calc_SaldoEstoque from produtos_movestoquef Where ID_Referencia = 'T-4'")))
        Assert.Equal(2.5, CDbl(Le("Select CustoFiscal from produtos_movestoquef Where ID_Referencia = 'T-2'")))
        Assert.Equal(0.0, CDbl(Le("Select CustoFiscal from produtos_movestoquef Where ID_Referencia = 'T-1'")))
    End Sub

    ' Register a product, correct its count and transfer part of it to the warehouse; a transfer
    ' to the same place is refused.
    <Fact>
    Public Sub ProdutosCad_GravaCorrigeETransfere()
        TestDb.Inicia()
        ' The barcode is cleared beforehand so the save creates a new product and cannot match one
        ' left by a previous run.
        Le("Delete from produtos Where CodigoBarras = '7890000000017'")
        NovoProduto("990017", 0, 0)
        Dim f = SolviVo.My.MyProject.Forms.fProdutosCad
        Abre(f)
        ' A product with a price shown and undone first: the new one has no earlier price.
        f.txtCodigoProduto.Text = "990017"
        ' Loading 990017 (price 10) and then undoing proves that nothing of the loaded product
        ' carries over: PrecoVendaAnterior of the new product is asserted as 0.
        Executa(f, "Procura_Registro")
        f.btnDesfazer.PerformClick()

        f.txtCodigoBarras.Text = "7890000000017"
        f.txtDescricao.Text = "Parafuso de teste"
        f.txtPrecoVenda.Text = "12,50"
        f.btnGravar.PerformClick()
        ' The new product is found by its barcode, since its code is assigned on saving. Le
        ' returns Object, and the assignment converts it to String.
        Dim vCodigo As String = Le("Select CodigoProduto from produtos Where CodigoBarras = '7890000000017'")
        Assert.Equal(6, vCodigo.Length)
        Assert.Equal(0.0, CDbl(Le("Select PrecoVendaAnterior from produtos Where CodigoProduto = @p0", vCodigo)))
        ' Saving also writes a stock movement with reference "Cad-" plus the code and history
        ' "Cadastro".
        Assert.Equal("Cadastro", Le("Select CodigoHistorico from produtos_movestoquef Where ID_Referencia = @p0", "Cad-" & vCodigo))

        f.txtCodigoProduto.Text = vCodigo
        Executa(f, "Procura_Registro")
        Assert.Equal("Parafuso de teste", f.txtDescricao.Text)
        f.btnAEstoque.PerformClick()
        f.btnEAlteracao.PerformClick()
        f.txtECLocal.Text = "000001"
        ' Setting Text does not raise the form's TextChangeComplete event, so the handler is
        ' invoked directly with the text box as its sender, as the look-up after typing would be.
        Executa(f, "txtECLocal_TextChangeComplete", f.txtECLocal, EventArgs.Empty)
        f.txtECEstoqueCont.Text = "20"
        ' A correction to a counted 20 from 0 must set the shop stock to exactly 20.
        f.btnECCorrigir.PerformClick()
        Assert.Equal(20.0, Estoque(vCodigo, "000001"))

        f.txtCodigoProduto.Text = vCodigo
        Executa(f, "Procura_Registro")
        f.btnAEstoque.PerformClick()
        f.btnETransferir.PerformClick()
        f.txtETLocalOrig.Text = "000001"
        Executa(f, "txtETLocalOrig_TextChangeComplete", f.txtETLocalOrig, EventArgs.Empty)
        f.txtETLocalDest.Text = "000001"
        ' Origin and destination are both 000001 here. The transfer is refused, and the stock
        ' stays at 20.
        Executa(f, "txtETLocalDest_TextChangeComplete", f.txtETLocalDest, EventArgs.Empty)
        f.txtETQuantidade.Text = "5"
        f.btnETTransferir.PerformClick()
        Assert.Equal(20.0, Estoque(vCodigo, "000001"))

        ' Only the destination changes; the quantity 5 typed earlier is still in the box. The shop
        ' goes from 20 to 15 and the warehouse from 0 to 5.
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
        ' The month end two months back, with the entry of 10 dated three days before it, so the
        ' movement falls inside that month.
        Dim vMesFim As Date = cFuncoes.Data_MesFim(Date.Today.AddMonths(-2))
        ' Old inventories at both dates are removed so the reads below see only what this
        ' generation writes.
        Le("Delete from produtos_inventario Where DataInventario in (@p0, @p1)", vMesFim, Date.Today)
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-INV", vMesFim.AddDays(-3), vgEmpresaCodigo, "990002", 10, "E", "Compra", "")
        ' The register is set to 7 without a movement. The two inventories must then disagree: 10
        ' rebuilt from movements at the month end, and 7 from the register today.
        Le("Update produtos Set EstQuantidade_" & vgEmpresaCodigo & " = 7 Where CodigoProduto = '990002'")

        Dim f = SolviVo.My.MyProject.Forms.fEstoqueInv
        Abre(f)
        f.btnAGerar.PerformClick()
        f.dtpInventarioGerar.Value = vMesFim
        f.btnGerar.PerformClick()
        f.dtpInventarioGerar.Value = Date.Today
        ' This second generation, run for today's date, is the one asserted to take the register's
        ' 7.
        f.PN_BtnFA4.PerformClick()
        Assert.Equal(10.0, CDbl(Le("Select EstoqueContado from produtos_inventario Where CodigoProduto = '990002' and DataInventario = @p0", vMesFim)))
        Assert.Equal(7.0, CDbl(Le("Select EstoqueContado from produtos_inventario Where CodigoProduto = '990002' and DataInventario = @p0", Date.Today)))

        f.btnAComparativo.PerformClick()
        f.dtInventarioA.Value = vMesFim
        f.dtInventarioB.Value = Date.Today
        f.btnComparativo.PerformClick()
        ' B minus A: 7 − 10 = −3 units. At NovoProduto's default cost of 2, the cost difference is
        ' −3 × 2 = −6.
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
        ' The PDF is deleted first, so the Exists check proves that this run wrote it.
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "PDF3P-Etiquetas.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)
        ' cPDF.PDFPrint copies the sheet into App_Path\PDFs, which cFile.MKDirSub does not create
        ' under a path with a dot in it (this test folder, SolviVo.Tests).
        IO.Directory.CreateDirectory(IO.Path.Combine(Funcoes.App_Path(), "PDFs"))

        Dim f = SolviVo.My.MyProject.Forms.fProdutosEtiquetas
        Abre(f)
        f.Procura_Produto("990004")
        ' Three labels of the one product make up the sheet. With chkVisualizar off, the asserted
        ' outcome is the PDF file together with the bar-code image named CBarras-3.jpg.
        f.grdProdutos.Rows(0).Cells("colbQuantidade").Value = 3
        f.chkVisualizar.Checked = False
        f.btnImprimir.PerformClick()

        Assert.True(IO.File.Exists(vPDF))
        Assert.True(IO.File.Exists(IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "CBarras-3.jpg")))
        f.Close()
    End Sub

    ''' <summary>
    ''' Builds one &lt;det&gt; item of an NF-e. The supplier's code is "F" plus our code, while cEAN
    ''' and cEANTrib repeat the barcode that NovoProduto gives the same code. Amounts are strings
    ''' with a dot as in the XML. The ICMS, PIS and COFINS bases equal the item total, their values
    ''' are 0.00, and only the ICMS rate varies.
    ''' </summary>
    Private Shared Function Item(n As Integer, vCodigo As String, vQtd As String, vUnit As String, vTotal As String, Optional vPICMS As String = "18.00") As String
        Return "<det nItem=""" & n & """><prod><cProd>F" & vCodigo & "</cProd><cEAN>789" & vCodigo & "</cEAN><xProd>ITEM " & vCodigo & "</xProd>" &
               "<NCM>73181500</NCM><CFOP>5102</CFOP><uCom>UN</uCom><qCom>" & vQtd & "</qCom><vUnCom>" & vUnit & "</vUnCom><vProd>" & vTotal & "</vProd>" &
               "<cEANTrib>789" & vCodigo & "</cEANTrib><uTrib>UN</uTrib><qTrib>" & vQtd & "</qTrib><vUnTrib>" & vUnit & "</vUnTrib><indTot>1</indTot></prod>" &
               "<imposto><ICMS><ICMS00><orig>0</orig><CST>00</CST><modBC>3</modBC><vBC>" & vTotal & "</vBC><pICMS>" & vPICMS & "</pICMS><vICMS>0.00</vICMS></ICMS00></ICMS>" &
               "<PIS><PISAliq><CST>01</CST><vBC>" & vTotal & "</vBC><pPIS>0.65</pPIS><vPIS>0.00</vPIS></PISAliq></PIS>" &
               "<COFINS><COFINSAliq><CST>01</CST><vBC>" & vTotal & "</vBC><pCOFINS>3.00</pCOFINS><vCOFINS>0.00</vCOFINS></COFINSAliq></COFINS></imposto></det>"
    End Function

    ''' <summary>A supplier's NF-e of two products (10 x 990005 at 2,50 and 4 x 990006 at 5,00).</summary>
    Private Shared Function NotaCompra(Optional vUF As String = "CE", Optional vPICMS As String = "18.00") As String
        ' A fixed access key: every call writes the same file name and the same protocol key, so a
        ' second import is the same invoice.
        Dim vChave As String = "23261299888777000166550010000047111000047110"
        ' The issue time is an hour ago with its UTC offset, and the single duplicate falls due in
        ' 30 days. The totals are 25.00 + 20.00 = 45.00, matching the two items. vUF sets only the
        ' supplier's state, while the buyer stays in CE.
        Dim vXml As String = "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""4.00"">" &
            "<NFe><infNFe Id=""NFe" & vChave & """ versao=""4.00"">" &
            "<ide><cUF>23</cUF><cNF>00004711</cNF><natOp>VENDA</natOp><mod>55</mod><serie>1</serie><nNF>4711</nNF>" &
            "<dhEmi>" & Format(Date.Now.AddHours(-1), "yyyy-MM-dd\THH:mm:sszzz") & "</dhEmi><tpNF>1</tpNF><idDest>1</idDest><cMunFG>2304400</cMunFG>" &
            "<tpImp>1</tpImp><tpEmis>1</tpEmis><cDV>0</cDV><tpAmb>2</tpAmb><finNFe>1</finNFe><indFinal>0</indFinal><indPres>0</indPres><procEmi>0</procEmi><verProc>1.0</verProc></ide>" &
            "<emit><CNPJ>99888777000166</CNPJ><xNome>FORNECEDOR DE TESTE LTDA</xNome><xFant>FORNECEDOR TESTE</xFant>" &
            "<enderEmit><xLgr>RUA A</xLgr><nro>10</nro><xBairro>CENTRO</xBairro><cMun>2304400</cMun><xMun>Fortaleza</xMun><UF>" & vUF & "</UF><CEP>60000000</CEP></enderEmit>" &
            "<IE>123456789</IE><CRT>3</CRT></emit>" &
            "<dest><CNPJ>11222333000181</CNPJ><xNome>EMPRESA MODELO LTDA</xNome><enderDest><xLgr>RUA PRINCIPAL</xLgr><nro>100</nro><xBairro>CENTRO</xBairro>" &
            "<cMun>2304400</cMun><xMun>Fortaleza</xMun><UF>CE</UF><CEP>60000000</CEP></enderDest><indIEDest>9</indIEDest></dest>" &
            Item(1, "990005", "10.0000", "2.5000", "25.00", vPICMS) & Item(2, "990006", "4.0000", "5.0000", "20.00", vPICMS) &
            "<total><ICMSTot><vBC>45.00</vBC><vICMS>0.00</vICMS><vICMSDeson>0.00</vICMSDeson><vFCP>0.00</vFCP><vBCST>0.00</vBCST><vST>0.00</vST>" &
            "<vFCPST>0.00</vFCPST><vFCPSTRet>0.00</vFCPSTRet><vProd>45.00</vProd><vFrete>0.00</vFrete><vSeg>0.00</vSeg><vDesc>0.00</vDesc><vII>0.00</vII>" &
            "<vIPI>0.00</vIPI><vIPIDevol>0.00</vIPIDevol><vPIS>0.00</vPIS><vCOFINS>0.00</vCOFINS><vOutro>0.00</vOutro><vNF>45.00</vNF></ICMSTot></total>" &
            "<transp><modFrete>9</modFrete></transp>" &
            "<cobr><fat><nFat>4711</nFat><vOrig>45.00</vOrig><vLiq>45.00</vLiq></fat>" &
            "<dup><nDup>001</nDup><dVenc>" & Format(Date.Today.AddDays(30), "yyyy-MM-dd") & "</dVenc><vDup>45.00</vDup></dup></cobr>" &
            "<pag><detPag><tPag>15</tPag><vPag>45.00</vPag></detPag></pag></infNFe></NFe>" &
            "<protNFe versao=""4.00""><infProt><tpAmb>2</tpAmb><verAplic>1</verAplic><chNFe>" & vChave & "</chNFe><dhRecbto>" & Format(Date.Today, "yyyy-MM-dd") & "T10:05:00-03:00</dhRecbto>" &
            "<nProt>123000000004711</nProt><digVal>x</digVal><cStat>100</cStat><xMotivo>Autorizado o uso da NF-e</xMotivo></infProt></protNFe></nfeProc>"
        ' Written to the temp folder under a name built from the key, so each call overwrites the
        ' previous file.
        Dim vArquivo As String = IO.Path.Combine(IO.Path.GetTempPath(), "NFe" & vChave & ".xml")
        IO.File.WriteAllText(vArquivo, vXml)
        Return vArquivo
    End Function

    ''' <summary>The purchase wizard from an XML up to the save: taxes, prices, summary, instalments.</summary>
    Private Shared Sub LancaCompra(f As fComprasAdd, vArquivo As String)
        ' Reads the XML through the form's private Processa_Xml, as choosing the file on screen
        ' would.
        Executa(f, "Processa_Xml", vArquivo)
        mForms.cCombobox.SetIndex(f.cboEntrada, "Compra")
        f.btnProximoInicio.PerformClick()
        ' After a save the products step still shows its tax page; "Voltar" leads back to the list.
        f.btnVoltarT.PerformClick()
        f.btnProximoB.PerformClick()
        f.btnProximoT.PerformClick()
        f.btnProximoF.PerformClick()
        ' Three instalments over the 45,00 are asserted later as three payables that add up to 45.
        f.txtParcelas.Text = "3"
        f.btnGerar.PerformClick()
        ' Index 1 of the payment forms is chosen for the payables.
        f.cboFormaPgto.SelectedIndex = 1
        f.btnGravar.PerformClick()
    End Sub

    ' A supplier's XML of two products: the warehouse stock rises, the invoice and its three
    ' payables are written; the same invoice a second time is refused.
    <Fact>
    Public Sub ComprasAdd_NotaXmlEntraNoEstoqueEGeraContas()
        TestDb.Inicia()
        NovoProduto("990005", 0, 1)
        NovoProduto("990006", 0, 0)
        ' The supplier's record is looked up by the formatted tax number kept in CPF. Its invoices
        ' are deleted, then the supplier itself, so the import registers the supplier afresh and
        ' finds no earlier copy of invoice 4711.
        Dim vFornecedor As Object = Le("Select Codigo from clientes Where CPF = '99.888.777/0001-66'")
        If Not IsNothing(vFornecedor) Then Le("Delete from fiscalc Where CodigoParticipante = @p0", vFornecedor)
        Le("Delete from clientes Where CPF = '99.888.777/0001-66'")
        Dim vArquivo As String = NotaCompra()

        Dim f = SolviVo.My.MyProject.Forms.fComprasAdd
        ' The target location is set before the form opens. The stock asserts show the items
        ' landing in 000002.
        f.vLoja = "000002"
        Abre(f)
        LancaCompra(f, vArquivo)

        ' 990005 started with 1 in the warehouse and 990006 with 0: 1 + 10 = 11 and 0 + 4 = 4.
        Assert.Equal(11.0, Estoque("990005", "000002"))
        Assert.Equal(4.0, Estoque("990006", "000002"))
        vFornecedor = Le("Select Codigo from clientes Where CPF = '99.888.777/0001-66'")
        ' The invoice's Id ties its parts together: items under "NFC-" plus the Id, and payables
        ' under "OFC-" plus the Id.
        Dim vIdNota As Object = Le("Select Id from fiscalc Where CodigoParticipante = @p0 and NumeroNFe = '004711'", vFornecedor)
        Assert.Equal(45.0, CDbl(Le("Select TotalNotaFiscal from fiscalc Where Id = @p0", vIdNota)))
        Assert.Equal(2L, CLng(Le("Select count(*) from fiscali Where Id_Referencia = @p0", "NFC-" & vIdNota)))
        Assert.Equal(3L, CLng(Le("Select count(*) from contas_rp Where Id_Referencia = @p0", "OFC-" & vIdNota)))
        Assert.Equal(45.0, CDbl(Le("Select sum(ValorParcela) from contas_rp Where Id_Referencia = @p0", "OFC-" & vIdNota)))

        ' The same file a second time: there is still one invoice for that supplier and number,
        ' and the stock has not risen again.
        LancaCompra(f, vArquivo)
        Assert.Equal(1L, CLng(Le("Select count(*) from fiscalc Where CodigoParticipante = @p0 and NumeroNFe = '004711'", vFornecedor)))
        Assert.Equal(11.0, Estoque("990005", "000002"))
        f.Close()
    End Sub

    ' A supplier from another state at 4% ICMS, with the state difference on: 13% of the base, per
    ' unit, enters the unit cost once, in the products step and in the price step alike.
    <Fact>
    Public Sub ComprasAdd_DiferencaEstadualEntraUmaVezNoCusto()
        TestDb.Inicia()
        NovoProduto("990005", 0, 1)
        NovoProduto("990006", 0, 0)
        Dim f = SolviVo.My.MyProject.Forms.fComprasAdd
        f.vLoja = "000002"
        Abre(f)
        Executa(f, "Processa_Xml", NotaCompra("SP", "4.00"))
        mForms.cCombobox.SetIndex(f.cboEntrada, "Compra")
        f.btnProximoInicio.PerformClick()
        f.btnVoltarT.PerformClick()
        f.btnProximoB.PerformClick()
        ' The state difference is switched on in the products step, before the tax step runs.
        f.chkDifEstatual.Checked = True
        f.btnProximoT.PerformClick()
        f.btnProximoF.PerformClick()

        ' 10 x 2,50 on a base of 25,00: 13% is 3,25, or 0,33 a unit.
        Assert.Equal(2.83, CDbl(f.grdProdutos.Rows(0).Cells("colbCusto").FormattedValue))
        ' The price grid shows the same 2,83. Had the difference been added a second time, the
        ' cost would be 2,50 + 0,33 + 0,33 = 3,16.
        Assert.Equal(2.83, CDbl(f.grdPrecoVenda.Rows(0).Cells("colfCustoTotal").FormattedValue))
        f.chkDifEstatual.Checked = False
        f.Close()
    End Sub

    ' Stock by group, the group's products in detail and their printout.
    <Fact>
    Public Sub Estoque_PorGrupoDetalheEImpressao()
        TestDb.Inicia()
        ' 990007 holds 3 in the shop and 2 in the warehouse, and its detail row is asserted at 5,
        ' the sum of both.
        NovoProduto("990007", 3, 2)
        NovoProduto("990008", 0, 4)
        Le("Update produtos Set Grupo = '099' Where CodigoProduto in ('990007', '990008')")
        ' A NULL shop stock is the case shown as "-". It must come out as a number after zeroing,
        ' or Estoque would fail to convert it.
        Le("Update produtos Set EstQuantidade_000001 = Null Where CodigoProduto = '990008'")
        Le("Delete from produtos_grupos Where Codigo = '099'")
        ' Group 099 is recreated each run, so its description can be asserted exactly.
        Le("Insert into produtos_grupos (Codigo, Descricao, GMargem) Values ('099', 'Grupo de teste', 30)")
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "PDF3-EstDetalhado.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)

        Dim f = SolviVo.My.MyProject.Forms.fEstoque
        Abre(f)
        f.btnAEstoque.PerformClick()
        Dim vGrupo = f.grdEstoque.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("coleCodGrupo").FormattedValue = "099")
        Assert.Equal("Grupo de teste", vGrupo.Cells("coleGrupo").FormattedValue)
        ' The current cell picks the group that btnDetEstoque details.
        f.grdEstoque.CurrentCell = vGrupo.Cells("coleGrupo")
        f.btnDetEstoque.PerformClick()
        Dim vProduto = f.grdEDetalhado.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("coldCodProd").FormattedValue = "990007")
        Assert.Equal(5.0, CDbl(vProduto.Cells("coldProdEstoque").FormattedValue))

        f.btnImpEstDetalhado.PerformClick()
        Assert.True(IO.File.Exists(vPDF))

        ' Zerar at the shop, where 990008 has no stock ("-"): both end at 0.
        f.btnEVoltar.PerformClick()
        f.txtECLocal.Text = "000001"
        ' The location look-up is run through reflection after typing, as with the
        ' TextChangeComplete handlers.
        Executa(f, "Procura_LocalC")
        f.btnDetEstoque.PerformClick()
        ' The delete click runs inside the Using block of a Resposta built with DialogResult.Yes.
        Using New Resposta(DialogResult.Yes)
            f.btnExcluir.PerformClick()
        End Using
        ' Both products must end at 0 in the shop: 3 for 990007, and NULL for 990008.
        Assert.Equal(0.0, Estoque("990007", "000001") + Estoque("990008", "000001"))
        f.Close()
    End Sub

    ' A write-off from the register lowers the stock, posts its cost to the "Estoque" till and is
    ' listed among fEstoque's write-offs.
    <Fact>
    Public Sub Baixa_LancaNoCaixaEApareceNasBaixas()
        TestDb.Inicia()
        ' 10 in the shop at a unit cost of 3.
        NovoProduto("990009", 10, 0, 3)
        ' Earlier ledger entries for this document number are cleared, so the single read below
        ' finds this run's entry.
        Le("Delete from caixa_demonstrativo Where NumeroDocumento = '990009'")
        Le("Delete from centrocusto Where Codigo = '099'")
        Le("Insert into centrocusto (Codigo, Descricao) Values ('099', 'Centro de teste')")

        ' A product with no cost on record is written off as well, at cost 0.
        NovoProduto("990016", 10, 0)
        ' The cost column is set to NULL, the case that is expected to post a value of 0.
        Le("Update produtos Set UCusto_NotaFiscalGeral = Null Where CodigoProduto = '990016'")
        Le("Delete from caixa_demonstrativo Where NumeroDocumento = '990016'")

        Dim f = SolviVo.My.MyProject.Forms.fProdutosCad
        Abre(f)
        ' Both products go through the same screen steps. Each code field gets its look-up handler
        ' invoked after its text is set.
        For Each vCodigo In {"990009", "990016"}
            f.txtCodigoProduto.Text = vCodigo
            Executa(f, "Procura_Registro")
            f.btnAEstoque.PerformClick()
            f.btnBaixar.PerformClick()
            f.txtEBPlanoContas.Text = "200"
            Executa(f, "txtEBPlanoContas_TextChangeComplete", f.txtEBPlanoContas, EventArgs.Empty)
            f.txtEBCentroCusto.Text = "099"
            Executa(f, "txtEBCentroCusto_TextChangeComplete", f.txtEBCentroCusto, EventArgs.Empty)
            f.txtEBLocal.Text = "000001"
            Executa(f, "txtEBLocal_TextChangeComplete", f.txtEBLocal, EventArgs.Empty)
            f.txtEBQuantidade.Text = "4"
            f.txtEBMotivo.Text = "Avaria"
            f.btnEBBaixar.PerformClick()
        Next
        f.Close()

        ' 10 − 4 = 6 for each product. The ledger value for 990009 is 4 × 3 = 12, with its sign
        ' left unchecked.
        Assert.Equal(6.0, Estoque("990009", "000001"))
        Assert.Equal(12.0, Math.Abs(CDbl(Le("Select Valor from caixa_demonstrativo Where CodigoCaixa = 'Estoque' and NumeroDocumento = '990009'"))))
        Assert.Equal(6.0, Estoque("990016", "000001"))
        Assert.Equal(0.0, CDbl(Le("Select Valor from caixa_demonstrativo Where CodigoCaixa = 'Estoque' and NumeroDocumento = '990016'")))

        Dim e = SolviVo.My.MyProject.Forms.fEstoque
        Abre(e)
        e.btnABaixas.PerformClick()
        ' The write-off must also be listed on fEstoque's write-offs tab.
        Assert.Contains(e.grdBaixas.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("Column1").FormattedValue = "990009")
        e.Close()
    End Sub

    ' Posting the write-offs that have no ledger entry yet: one whose product is no longer in the
    ' register, so it has no cost at all, is posted at 0 and the run goes on to its end.
    <Fact>
    Public Sub Baixas_CorrigeSemCustoLancaZero()
        TestDb.Inicia()
        ' A transaction is opened on the shared connection, and the Rollback in Finally runs
        ' whether the asserts pass or fail.
        Le("Start Transaction")
        Try
            ' With the product out of the register, the movement below has no cost to read.
            Le("Delete from produtos Where CodigoProduto = '990020'")
            ' An "S" movement with history "Baixa" is inserted directly, so it has no ledger entry
            ' yet.
            Le("Insert into produtos_movestoquef (ID_Referencia, DataMovimento, CodigoLoja, CodigoProduto, Quantidade, TipoES, CodigoHistorico, Complemento) " &
               "Values ('T-BXS', Now(), '000001', '990020', 2, 'S', 'Baixa', 'Sem cadastro')")
            ' The newest Id is taken as the row just inserted. Its ledger entry is looked up as
            ' "Mov-" plus that Id.
            Dim vId = Le("Select Max(Id) from produtos_movestoquef")

            Dim f = SolviVo.My.MyProject.Forms.fEstoque
            Abre(f)
            Executa(f, "Corrige_Baixas")
            ' "OK" in lblETotCusto is read here as the run having reached its end.
            Assert.Equal("OK", f.lblETotCusto.Text)
            Assert.Equal(0.0, CDbl(Le("Select Valor from caixa_demonstrativo Where Id_Referencia = @p0", "Mov-" & vId)))
            f.Close()
        Finally
            Le("Rollback")
        End Try
    End Sub

    ' A purchase found by its invoice number, printed, then deleted: its items leave the
    ' warehouse again and its payables are marked cancelled ("80").
    <Fact>
    Public Sub ConsultaCompras_ImprimeEExcluiCompra()
        TestDb.Inicia()
        NovoProduto("990010", 0, 3)
        Le("Delete from fiscalc Where NumeroNFe = '009990'")
        ' A purchase is built by hand, with header, item and payable, so deleting it can be
        ' checked part by part.
        Le("Insert into fiscalc (CodigoLoja, TipoES, TipoOperacao, CodigoParticipante, NomeParticipante, DataEntrada, NumeroNFe, TotalNotaFiscal) " &
           "Values ('000001', 'E', 'Compra', '000999', 'Fornecedor da consulta', Now(), '009990', 30)")
        Dim vId As Object = Le("Select Id from fiscalc Where NumeroNFe = '009990'")
        ' 3 units under "NFC-" plus the invoice Id, matching the 3 that NovoProduto put in the
        ' warehouse.
        Le("Insert into fiscali (Id_Referencia, Item, TipoES, CodigoProduto, Descricao, Quantidade, QuantidadeEmbalagem) Values (@p0, 1, 'E', '990010', 'Produto 990010', 3, 1)", "NFC-" & vId)
        ' One open payable (Situacao "00") under "OFC-" plus the Id, which the deletion must turn
        ' into "80".
        Le("Insert into contas_rp (Id_Referencia, TipoRP, Situacao, ValorParcela, Vencimento) Values (@p0, 'P', '00', 30, Now())", "OFC-" & vId)
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Estoque", "PDF3-Compras.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)

        Dim f = SolviVo.My.MyProject.Forms.fConsultaCompras
        ' Location 000002: after the deletion the warehouse stock drops from 3 to 0.
        f.vLoja = "000002"
        Abre(f)
        f.txtNotaFiscal.Text = "009990"
        f.btnAtualizar.PerformClick()
        Assert.Equal(1, f.grdCompras.Rows.Count)
        f.btnAImprimir.PerformClick()
        Assert.True(IO.File.Exists(vPDF))

        ' ExcluirCompra is called directly with the Id as a string.
        Executa(f, "ExcluirCompra", vId.ToString)
        Assert.Null(Le("Select Id from fiscalc Where NumeroNFe = '009990'"))
        Assert.Equal(0.0, Estoque("990010", "000002"))
        Assert.Equal("80", Le("Select Situacao from contas_rp Where Id_Referencia = @p0", "OFC-" & vId))
        f.Close()
    End Sub

    ' A shortage is included, listed, printed and deleted by ticking its row.
    <Fact>
    Public Sub Faltas_IncluiImprimeEExclui()
        TestDb.Inicia()
        NovoProduto("990011", 0, 0)
        Le("Delete from pedfornfaltas Where CodigoProduto = '990011'")
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "PDF3-Faltas.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)

        Dim f = SolviVo.My.MyProject.Forms.fProdutosFaltas
        Abre(f)
        f.txtProduto.Text = "990011"
        ' The product look-up runs as if the code had been typed, before the quantity is entered.
        Executa(f, "txtProduto_TextChangeComplete", f.txtProduto, EventArgs.Empty)
        f.txtQuantidade.Text = "2"
        f.btnIncluir.PerformClick()
        Assert.Equal(2.0, CDbl(Le("Select Quantidade from pedfornfaltas Where CodigoProduto = '990011'")))

        f.btnImprimir.PerformClick()
        Assert.True(IO.File.Exists(vPDF))

        Dim vLinha = f.grdProdutos.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("colpCodigo").FormattedValue = "990011")
        ' Deletion works on ticked rows, so the product's row is found and ticked first.
        vLinha.Cells("colpSel").Value = True
        f.btnExcluir.PerformClick()
        Assert.Null(Le("Select Id from pedfornfaltas Where CodigoProduto = '990011'"))
        f.Close()
    End Sub

    ' The product look-up finds by description, shows fractional stock as stock and hands the
    ' chosen code back.
    <Fact>
    Public Sub ConsultaProdutos_AchaEDevolveOCodigo()
        TestDb.Inicia()
        ' 0,4 in the shop and 0 in the warehouse give a total of 0,4 in cEstTotal.
        NovoProduto("990012", 0.4, 0)
        Le("Update produtos Set Descricao = 'Queijo fracionado de teste' Where CodigoProduto = '990012'")

        Dim f = SolviVo.My.MyProject.Forms.fConsultaProdutos
        ' Shown as its own window instead of through Abre, followed by a single pass of the
        ' message loop.
        f.Show()
        Application.DoEvents()
        f.txtDescricao.Text = "Queijo fracionado de teste"
        f.btnAtualizar.PerformClick()
        Assert.Equal(1, f.grdProdutos.Rows.Count)
        Assert.Equal(0.4, CDbl(f.grdProdutos.Rows(0).Cells("cEstTotal").Value))
        ' With 0,4 in stock, the row must not take the Silver colour.
        Assert.NotEqual(Drawing.Color.Silver, f.grdProdutos.Rows(0).DefaultCellStyle.ForeColor)

        ' The current cell chooses the row handed back by Selecionar. Afterwards the form must be
        ' hidden with the code in lblCodigo.
        f.grdProdutos.CurrentCell = f.grdProdutos.Rows(0).Cells("cDescricao")
        f.btnSelecionar.PerformClick()
        Assert.Equal("990012", f.lblCodigo.Text)
        Assert.False(f.Visible)
    End Sub

    ' Product groups from the register's "+" button: saved, then changed in place; a group
    ' without a description is refused.
    <Fact>
    Public Sub ProdutosGrupos_GravaEAltera()
        TestDb.Inicia()
        Le("Delete from produtos_grupos Where Codigo = '098'")
        Dim vCad = SolviVo.My.MyProject.Forms.fProdutosCad
        Abre(vCad)
        ' The register's "+" button must bring up the default fProdutosGrupos.
        vCad.btnAddGrupo.PerformClick()
        Dim f = SolviVo.My.MyProject.Forms.fProdutosGrupos
        Assert.True(f.Visible)

        f.txtCodigo.Text = "098"
        ' A code without a description is saved: no row must appear.
        f.btnGravar.PerformClick()
        Assert.Null(Le("Select Id from produtos_grupos Where Codigo = '098'"))

        f.txtDescricao.Text = "Ferragens"
        f.txtGMargem.Text = "35"
        f.btnGravar.PerformClick()
        f.txtCodigo.Text = "098"
        f.txtDescricao.Text = "Ferragens"
        f.txtGMargem.Text = "40"
        ' A second save of code 098 with a margin of 40 must update the row, leaving one row with
        ' GMargem 40.
        f.btnGravar.PerformClick()
        Assert.Equal(1L, CLng(Le("Select count(*) from produtos_grupos Where Codigo = '098'")))
        Assert.Equal(40.0, CDbl(Le("Select GMargem from produtos_grupos Where Codigo = '098'")))
        f.Close()
        vCad.Close()
    End Sub

    ' fPrincipal's Estoque button docks the stock menu and body page; the menu opens the stock query.
    <Fact>
    Public Sub Menu_EstoqueAbreMenuCorpoEConsulta()
        TestDb.Inicia()
        Dim p = SolviVo.My.MyProject.Forms.fPrincipal
        Abre(p)
        p.btnMEstoque.PerformClick()
        Application.DoEvents()
        ' Docking is checked by parent: the menu sits in pnlMenuL and the body page in pnlBody.
        Assert.Same(p.pnlMenuL, SolviVo.My.MyProject.Forms.ml_Estoque.Parent)
        Assert.Same(p.pnlBody, SolviVo.My.MyProject.Forms.fBodyEstoque.Parent)

        SolviVo.My.MyProject.Forms.ml_Estoque.btnLAConsEstoque.PerformClick()
        Application.DoEvents()
        Assert.True(SolviVo.My.MyProject.Forms.fEstoque.Visible)
        SolviVo.My.MyProject.Forms.fEstoque.Close()
    End Sub

    ' A product's movements, the negative-stock list and the promotions, each printed.
    <Fact>
    Public Sub Estoque_MovimentosNegativosEPromocoes()
        TestDb.Inicia()
        ' The shop stock starts at −2. The entry of 3 brings it to 1, the balance asserted on the
        ' first movement row.
        NovoProduto("990013", -2, 0)
        Le("Update produtos Set PrecoPromocao = 8, DataEntradaPromocao = Now() Where CodigoProduto = '990013'")
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-MOV", Now, "000001", "990013", 3, "E", "Compra", "Teste de movimento")
        Dim vPasta As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos")
        ' The three PDFs are deleted first, so each Exists check proves this run wrote the file.
        For Each vPDF In {"PDF3-EstoqueMovimentacao.PDF", "PDF3-EstNegativos.PDF", "PDF2-Promocao.PDF"}
            If IO.File.Exists(IO.Path.Combine(vPasta, vPDF)) Then IO.File.Delete(IO.Path.Combine(vPasta, vPDF))
        Next

        Dim f = SolviVo.My.MyProject.Forms.fEstoque
        Abre(f)
        f.btnAMovimentacao.PerformClick()
        f.txtCodigoProduto.Text = "990013"
        Executa(f, "txtCodigoProduto_TextChangeComplete", f.txtCodigoProduto, EventArgs.Empty)
        f.btnAtualizarMov.PerformClick()
        Assert.Equal("Teste de movimento", f.grdMovimentos.Rows(0).Cells("colmComplemento").FormattedValue)
        Assert.Equal(1.0, CDbl(f.grdMovimentos.Rows(0).Cells("colmSaldo").FormattedValue))
        f.btnImpMov.PerformClick()
        Assert.True(IO.File.Exists(IO.Path.Combine(vPasta, "PDF3-EstoqueMovimentacao.PDF")))

        ' The entry raised the stock to 1, so it is put back to −2 to make the product show in the
        ' negatives list.
        Le("Update produtos Set EstQuantidade_000001 = -2 Where CodigoProduto = '990013'")
        f.btnANegativos.PerformClick()
        Assert.Contains(f.grdNegativos.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("DataGridViewTextBoxColumn1").FormattedValue = "990013")
        f.btnImpNegativos.PerformClick()
        Assert.True(IO.File.Exists(IO.Path.Combine(vPasta, "PDF3-EstNegativos.PDF")))

        f.btnAPromo.PerformClick()
        Assert.Contains(f.grdPromocoes.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("colPCodigo").FormattedValue = "990013")
        f.btnImprimir.PerformClick()
        Assert.True(IO.File.Exists(IO.Path.Combine(vPasta, "PDF2-Promocao.PDF")))
        f.Close()
    End Sub

    ' With Raldevel.Compativel = 1 the register opens as fProdutosS21, which saves a product
    ' active (Ativo 1), with its barcode between bars and its tax group.
    <Fact>
    Public Sub ProdutosS21_CompativelGravaProduto()
        TestDb.Inicia()
        ' The S21 screen stores the barcode between bars, so that is the form the clean-up and
        ' reads must match.
        Le("Delete from produtos Where CodigoBarras = '|7890000000024|'")
        Le("Delete from configpn Where N_Terminal = '*' and Codigo = 'Raldevel.Compativel'")
        ' The setting is written for terminal "*". Opening the register must then bring up
        ' fProdutosS21 instead.
        Le("Insert into configpn (N_Terminal, Codigo, Valor) Values ('*', 'Raldevel.Compativel', '1')")
        Try
            Dim vCad = SolviVo.My.MyProject.Forms.fProdutosCad
            Abre(vCad)
            Dim f = SolviVo.My.MyProject.Forms.fProdutosS21
            ' Extra passes of the message loop give the swap to fProdutosS21 time to show.
            For i = 1 To 20
                Application.DoEvents()
            Next
            Assert.True(f.Visible)

            f.txtCodigoBarras.Text = "7890000000024"
            f.txtDescricao.Text = "Arruela de teste"
            f.txtPrecoVenda.Text = "1,50"
            f.btnGravar.PerformClick()
            Assert.Equal(1, CInt(Le("Select Ativo from produtos Where CodigoBarras = '|7890000000024|'")))
            Assert.Equal("001", Le("Select GrupoF from produtos Where CodigoBarras = '|7890000000024|'"))
            f.Close()
        Finally
            ' The setting is put back to '0' whether the test passes or not, leaving its row in
            ' place.
            Le("Update configpn Set Valor = '0' Where N_Terminal = '*' and Codigo = 'Raldevel.Compativel'")
        End Try
    End Sub

    ' The minimum stock recalculated from the period's sales (10 sold in 10 days, 20 days of
    ' cover gives 20), saved to the register and printed.
    <Fact>
    Public Sub Estoque_MinimoRecalculaGravaEImprime()
        TestDb.Inicia()
        NovoProduto("990014", 3, 0)
        Le("Update produtos Set EstoqueMinimo = 0 Where CodigoProduto = '990014'")
        Le("Delete from opinternai Where CodigoProduto = '990014'")
        ' One sale ("VND") of 10 units today. The item links to the sale through "OPC-" plus the
        ' newest opinternac Id.
        Le("Insert into opinternac (CodigoTipoOp, DataOperacao, CodigoVendedor, CodigoLoja, Situacao) Values ('VND', Now(), '001', '000001', '1')")
        Le("Insert into opinternai (Id_Referencia, CodigoProduto, CodigoVendedor, Quantidade) Values (Concat('OPC-', (Select max(Id) from opinternac)), '990014', '001', 10)")
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "PDF2-EstoqueMinimo.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)

        Dim f = SolviVo.My.MyProject.Forms.fEstoque
        Abre(f)
        f.btnAMinimo.PerformClick()
        f.chkMinimos.Checked = False
        f.btnAbaRecalcular.PerformClick()
        ' From 9 days ago to today is 10 days: 10 sold gives 1 a day, and 20 days of cover gives
        ' 20.
        f.dtMinDataInicio.Value = Date.Today.AddDays(-9)
        f.dtMinDataFinal.Value = Date.Today
        f.txtDiasMin.Text = "20"
        f.btnRecalcular.PerformClick()
        Dim vLinha = f.grdMinimos.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("colbCodigoProduto").FormattedValue = "990014")
        Assert.Equal(20.0, CDbl(vLinha.Cells("colbEstoqueMinimo").FormattedValue))

        f.btnGravar.PerformClick()
        Assert.Equal(20.0, CDbl(Le("Select EstoqueMinimo from produtos Where CodigoProduto = '990014'")))
        f.btnRelMinimo.PerformClick()
        Assert.True(IO.File.Exists(vPDF))
        f.Close()
    End Sub

    ' Products without a sale since the chosen date are listed and printed; one sold since is not.
    <Fact>
    Public Sub Estoque_ParadosListaEImprime()
        TestDb.Inicia()
        NovoProduto("990015", 4, 0)
        NovoProduto("990016", 4, 0)
        ' One unit of 990016 sold today puts it inside the 30-day window, while 990015 has no sale
        ' at all.
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-PAR", Now, "000001", "990016", 1, "S", "Venda", "")
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "Produtos", "PDF3-EstParados.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)

        Dim f = SolviVo.My.MyProject.Forms.fEstoque
        Abre(f)
        ' The date is set before the tab opens and its list is refreshed.
        f.dtpParados.Value = Date.Today.AddDays(-30)
        f.btnAParados.PerformClick()
        f.btnAtuParados.PerformClick()
        Dim vCodigos = f.grdParados.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("DataGridViewTextBoxColumn5").FormattedValue)).ToList()
        Assert.Contains("990015", vCodigos)
        Assert.DoesNotContain("990016", vCodigos)
        f.btnImpParados.PerformClick()
        Assert.True(IO.File.Exists(vPDF))
        f.Close()
    End Sub

    ' Monthly snapshots from the movements: each month end up to last month gets the balance.
    <Fact>
    Public Sub EstoqueInv_FotosMensaisAteOMesPassado()
        TestDb.Inicia()
        NovoProduto("990017", 0, 0)
        ' A movement of 5, with cost 20, on the 10th of the month two months back.
        Dim vMes As Date = Date.Today.AddMonths(-2)
        ' Old snapshots of the product are cleared so the count below sees only this run's.
        Le("Delete from produtos_inventario Where CodigoProduto = '990017'")
        cBDEstoque.Produtos_MovEstoque(vgADOComLoc, "T-PI2", New Date(vMes.Year, vMes.Month, 10), vgEmpresaCodigo, "990017", 5, "E", "Compra", "", 20)

        Dim f = SolviVo.My.MyProject.Forms.fEstoqueInv
        Abre(f)
        f.btnAGerar.PerformClick()
        f.PN_BtnFA3.PerformClick()
        Assert.Equal(5.0, CDbl(Le("Select EstoqueContado from produtos_inventario Where CodigoProduto = '990017' and DataInventario = @p0", cFuncoes.Data_MesFim(vMes))))
        Assert.Equal(5.0, CDbl(Le("Select EstoqueContado from produtos_inventario Where CodigoProduto = '990017' and DataInventario = @p0", cFuncoes.Data_MesFim(Date.Today.AddMonths(-1)))))
        ' Exactly two snapshots: the end of that month and the end of last month, both at 5, and
        ' none for the current month.
        Assert.Equal(2L, CLng(Le("Select count(*) from produtos_inventario Where CodigoProduto = '990017'")))
        f.Close()
    End Sub

End Class
