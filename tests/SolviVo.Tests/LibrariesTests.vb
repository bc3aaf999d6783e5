Imports System.Drawing
Imports System.IO
Imports System.Reflection

''' <summary>
''' The jobs that go through the outside libraries: the spreadsheet export and import of cExcel
''' (Excel's automation library) and the bar code printed on the product labels (BarcodeLib).
''' </summary>
Public Class LibrariesTests

    ''' <summary>
    ''' The export of the query forms (fConsultaClientes/fConsultaPagar Gera_Excel): title in B2,
    ''' the grid's header on row 5 and its rows below, hidden columns left out, money and dates
    ''' written as such; the .xlsx is read back through cExcel.
    ''' </summary>
    <Fact>
    Public Sub ExportaGridParaPlanilha_ELeDeVolta()
        Dim vArquivo As String = Path.Combine(Path.GetTempPath(), "CF-" & Guid.NewGuid().ToString("N") & ".xlsx")
        Using vForm As New Form, vGrid As New DataGridView With {.AllowUserToAddRows = False}
            vForm.Controls.Add(vGrid)
            vGrid.Columns.Add("Id", "Id")
            vGrid.Columns("Id").Visible = False
            vGrid.Columns.Add("Nome", "Nome")
            vGrid.Columns.Add("Saldo", "Saldo")
            vGrid.Columns("Saldo").DefaultCellStyle.Format = "N2"
            vGrid.Columns.Add("Cadastro", "Cadastro")
            vGrid.Columns("Cadastro").DefaultCellStyle.Format = "d"
            vGrid.Rows.Add(7, "Maria José", 1234.5, #12/14/2026#)
            vGrid.Rows.Add(8, "João", 10, #1/2/2026#)
            Dim vHandle = vForm.Handle

            Dim vExcel As New cExcel(vArquivo)
            vExcel.CellSetValue(2, 2, "Relatório de Clientes / Fornecedores", cExcel.CellProperties.CellFormat.Nenhum)
            vExcel.CellSetProperty(2, 2, New cExcel.CellProperties With {.FontBold = True, .FontSize = 14})
            vExcel.DataGridView2Excel(vGrid, 5, 1)
            vExcel.Save("")
        End Using

        Dim vLido As New cExcel(vArquivo)
        Try
            Assert.Equal("Relatório de Clientes / Fornecedores", vLido.CellGetValue(2, 2))
            Assert.Equal({"Nome", "Saldo", "Cadastro"}, {vLido.CellGetValue(5, 2), vLido.CellGetValue(5, 3), vLido.CellGetValue(5, 4)})
            Assert.Equal("Maria José", vLido.CellGetValue(6, 2))
            Assert.Equal(1234.5, CDbl(vLido.CellGetValue(6, 3)))
            Assert.Equal(#1/2/2026#, CDate(vLido.CellGetValue(7, 4)))
            Assert.Null(vLido.CellGetValue(8, 2))
            Assert.Equal(8, vLido.GetLastRow(2, True, 6))
        Finally
            vLido.Close()
            File.Delete(vArquivo)
        End Try
    End Sub

    ''' <summary>
    ''' The import of fManutencao (cmdExcel): a .csv becomes an .xlsx, and the .xlsx becomes the
    ''' INSERTs and the CREATE TABLE of a table named after the file.
    ''' </summary>
    <Fact>
    Public Sub ImportaCsvPelaPlanilhaParaSql()
        Dim vPasta As String = Path.Combine(Path.GetTempPath(), "xls-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(vPasta)
        Try
            File.WriteAllLines(Path.Combine(vPasta, "produtos_imp.csv"), {"Codigo;Descricao;Preco", "000123;Caneta azul;2,50", "7;Lápis d'água;1"})
            cExcel.CSV2XLSX(Path.Combine(vPasta, "produtos_imp.csv"))
            cExcel.XLS2Sql(Path.Combine(vPasta, "produtos_imp.xlsx"))

            Assert.Equal({"Insert into `produtos_imp` (`Codigo`, `Descricao`, `Preco`) Values ( '123',  'Caneta azul',  '2,5');",
                          "Insert into `produtos_imp` (`Codigo`, `Descricao`, `Preco`) Values ( '7',  'Lápis dágua',  '1');"},
                         File.ReadAllLines(Path.Combine(vPasta, "produtos_imp.sql")))
            Assert.Equal("CREATE TABLE `produtos_imp` ( `Codigo` VARCHAR(750),`Descricao` VARCHAR(750),`Preco` VARCHAR(750))",
                         File.ReadAllText(Path.Combine(vPasta, "produtos_imp-c.sql")).Trim())
        Finally
            Directory.Delete(vPasta, True)
        End Try
    End Sub

    ''' <summary>
    ''' Printing labels (fProdutosEtiquetas, Imprimir) writes each label's bar code, Interleaved
    ''' 2 of 5 of the six-digit product code, to Relatorios\Produtos\CBarras-N.jpg; a reader
    ''' must get the code back from it.
    ''' </summary>
    <Fact>
    Public Sub EtiquetaDeProduto_CodigoDeBarrasLegivel()
        Dim vForm As Form = FormPadrao("fProdutosEtiquetas")
        Dim vGrid As DataGridView = Membro(vForm, "grdProdutos")
        Dim vLinha As DataGridViewRow = vGrid.Rows(vGrid.Rows.Add())
        vLinha.Cells("colbCodigoProduto").Value = "123"
        vLinha.Cells("colbDescricao").Value = "Caneta azul"
        vLinha.Cells("colbValorUnitario").Value = "12,00"
        vLinha.Cells("colbQuantidade").Value = 1
        CType(Membro(vForm, "chkVisualizar"), CheckBox).Checked = False

        vForm.GetType().GetMethod("btnImprimir_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(vForm, {Nothing, EventArgs.Empty})

        Dim vImagem As String = Path.Combine(Path.GetDirectoryName(GetType(cExcel).Assembly.Location), "Relatorios", "Produtos", "CBarras-1.jpg")
        Using vBitmap As New Bitmap(vImagem)
            Dim vLeitor As New ZXing.BarcodeReader()
            vLeitor.Options.PossibleFormats = {ZXing.BarcodeFormat.ITF}
            vLeitor.Options.TryHarder = True
            Assert.Equal("000123", vLeitor.Decode(vBitmap)?.Text)
        End Using
    End Sub

    ''' <summary>The program's default instance of a form (My.Forms), as its menus open it.</summary>
    Private Shared Function FormPadrao(vNome As String) As Form
        Dim vMy As Type = GetType(cExcel).Assembly.GetType("SolviVo.My.MyProject")
        Dim vForms As Object = vMy.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
        Return vForms.GetType().GetProperty(vNome).GetValue(vForms)
    End Function

    ''' <summary>A control or field of a form, which the program declares Friend or Private.</summary>
    Private Shared Function Membro(vObjeto As Object, vNome As String) As Object
        Dim vFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        Dim vPropriedade = vObjeto.GetType().GetProperty(vNome, vFlags)
        If vPropriedade IsNot Nothing Then Return vPropriedade.GetValue(vObjeto)
        Return vObjeto.GetType().GetField(vNome, vFlags).GetValue(vObjeto)
    End Function

End Class
