Imports System.IO

''' <summary>
''' The job that goes through the outside spreadsheet library: the import of cExcel (Excel's
''' automation library).
''' </summary>
Public Class LibrariesTests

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

End Class
