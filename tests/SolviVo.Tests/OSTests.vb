Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Service orders and maintenance through the program's own forms (default instances) on MariaDB:
''' billing (fOSAdd), the query with cancellation (fOSConsulta), the dashboard (fBodyOS) and the
''' maintenance screen (fManutencao).
''' </summary>
Public Class OSTests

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
        ' Delete on the empty row removes nothing; back on a service line, that line can be removed.
        DigitaCelula(f.grdProdutos, 2, "colbCodigoProduto", "910002")
        f.grdProdutos.CurrentCell = f.grdProdutos.Rows(3).Cells("colbCodigoProduto")
        f.btnExcluirProduto.PerformClick()
        f.grdProdutos.CurrentCell = f.grdProdutos.Rows(2).Cells("colbCodigoProduto")
        Using New Resposta(DialogResult.Yes)
            f.btnExcluirProduto.PerformClick()
        End Using
        Assert.Equal(3, f.grdProdutos.Rows.Count)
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
                                    If Not p.Visible OrElse p.cboBandeiras.Items.Count = 0 Then Exit Sub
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

    ' A billed order (50,00 in cash, 30,00 on account, 20,00 by debit card) found by its billing date
    ' and cancelled: the number and items carry the cancel mark, each payment gets its reversal (the
    ' card's with its debit mark), the cash leaves till 001 and the receivable is cancelled.
    <Fact>
    Public Sub OS_Faturada_EncontradaECancelada()
        Cadastros()
        Dim vOS As String = NovoNumero()
        Dim vRef As String = "OSC-" & vOS
        Executa("Insert into osc (OSNumero, DataInclusao, DataFaturamento, ParticipanteId, Situacao, ValorTotal) Values (@p0, Now(), Now(), '000910', '9', 100)", vOS)
        Executa("Insert into osi (Id_Referencia, Item, CodigoProduto, Descricao, CodigoTecnico, CodCentroCusto, Subtotal) Values (@p0, 1, '910001', 'Revisão Teste', '910', '003', 60), (@p0, 2, '910002', 'Limpeza Teste', '910', '003', 40)", vRef)
        Executa("Insert into pagamentos (Id_Referencia, Caixa, TipoES, OrigemPagamento, DataMovimento, CodigoPagamento, DescricaoPagamento, Valor) Values (@p0, '001', 'E', 'OS', Now(), 'Din', 'Dinheiro', 50), (@p0, '001', 'E', 'OS', Now(), 'Prz', 'A prazo', 30), (@p0, '001', 'E', 'OS', Now(), 'Crt01', 'Débito - Visa', 20)", vRef)
        Executa("Insert into contas_rp (Id_Referencia, CodigoParticipante, TipoRP, Parcela, TotalParcelas, Vencimento, Situacao, ValorParcela) Values (@p0, '000910', 'R', 1, 1, CurDate() + Interval 30 Day, '00', 30)", vRef)
        Dim vSaidas As Integer = Le("Select * from caixa_demonstrativo Where ID_Referencia = @p0", vRef).Rows.Count

        Dim f = Abre(SolviVo.My.MyProject.Forms.fOSConsulta)
        f.dtFatDataInicio.Checked = True
        f.dtFatDataFinal.Checked = True
        f.btnAtualizar.PerformClick()
        Dim vLinha = f.grdOperacoes.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("colOS").FormattedValue) = vOS)
        f.grdOperacoes.CurrentCell = vLinha.Cells("colOS")
        Assert.Equal(2, f.grdProdutos.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Using New Resposta(DialogResult.Yes)
            f.btnCancelar.PerformClick()
        End Using

        Dim vOsc = Le("Select * from osc Where OSNumero like @p0", vOS & "-Can%")
        Assert.Equal("8", vOsc.Rows(0)("Situacao"))
        Assert.Equal(2, Le("Select * from osi Where Id_Referencia = @p0", "OSC-" & vOsc.Rows(0)("OSNumero")).Rows.Count)
        Dim vEstornos = Le("Select CodigoPagamento, TipoCD, Valor from pagamentos Where Id_Referencia = @p0 And TipoES = 'S' Order by CodigoPagamento", vRef)
        Assert.Equal(3, vEstornos.Rows.Count)
        Assert.Equal("D", vEstornos.Rows(0)("TipoCD").ToString)
        Assert.Equal(-50D, CDec(vEstornos.Rows(1)("Valor")))
        Dim vCaixa = Le("Select CodigoCaixa, TipoES from caixa_demonstrativo Where ID_Referencia = @p0", vRef)
        Assert.Equal(vSaidas + 1, vCaixa.Rows.Count)
        Assert.Equal("001", vCaixa.Rows(vCaixa.Rows.Count - 1)("CodigoCaixa"))
        Assert.Equal("80", Le("Select Situacao from contas_rp Where Id_Referencia = @p0", vRef).Rows(0)(0))
        Dim vCan = f.grdOperacoes.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("cId").FormattedValue) = CStr(vOsc.Rows(0)("Id")))
        Assert.Equal("Can", vCan.Cells("cSituacao").FormattedValue)
        ' Selected, the cancelled order shows its own number and its own two items.
        f.grdOperacoes.CurrentCell = vCan.Cells("colOS")
        Assert.Equal(vOS, vCan.Cells("colOS").FormattedValue)
        Assert.Equal(2, f.grdProdutos.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        f.Close()
    End Sub

    ' The dashboard: orders billed this month by cost centre (count, total, average ticket), by
    ' technician, and the services of one technician; a cancelled order is left out.
    <Fact>
    Public Sub OS_Painel_PorCentroDeCustoTecnicoEServico()
        Cadastros()
        Executa("Delete from usuarios Where Codigo = '911'")
        Executa("Insert into usuarios (Codigo, Nome, Ativo) Values ('911', 'Tecnico Painel', '1')")
        Executa("Delete from centrocusto Where Codigo = '913'")
        Executa("Insert into centrocusto (Codigo, Descricao) Values ('913', 'Centro Painel')")
        Executa("Delete from osi Where CodCentroCusto = '913'")
        For Each vPar In {({"9", "100"}), ({"9", "200"}), ({"8", "500"})}
            Dim vOS As String = NovoNumero() & vPar(1)
            Executa("Insert into osc (OSNumero, DataInclusao, DataFaturamento, ParticipanteId, Situacao, ValorTotal) Values (@p0, Now(), Now(), '000910', @p1, @p2)", vOS, vPar(0), vPar(1))
            Executa("Insert into osi (Id_Referencia, Item, CodigoProduto, Descricao, CodigoTecnico, CodCentroCusto, Subtotal) Values (@p0, 1, '910001', 'Revisão Teste', '911', '913', @p1)", "OSC-" & vOS, vPar(1))
        Next

        Dim f = Abre(SolviVo.My.MyProject.Forms.fBodyOS)
        f.Atualiza_Geral()
        Dim vCC = f.grdCentroCusto.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("colCCId").FormattedValue) = "913")
        Assert.Equal("Centro Painel", vCC.Cells("colCCCentroCusto").FormattedValue)
        Assert.Equal("2", CStr(vCC.Cells("colCCQuantidade").FormattedValue))
        Assert.Equal("300,00", vCC.Cells("colCCValorTotal").FormattedValue)
        Assert.Equal("150,00", vCC.Cells("colmTicketM").FormattedValue)

        Dim vTec = f.grdTecnicos.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells("ccolCodTec").FormattedValue) = "911")
        f.grdTecnicos.CurrentCell = vTec.Cells("ccolNomeTec")
        f.btnFiltroTecnico.PerformClick()
        Assert.Equal("Tecnico", f.btnFiltroTecnico.Text)
        Dim vServicos = f.grdServicos.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).ToList
        Assert.Single(vServicos)
        Assert.Equal("2", CStr(vServicos(0).Cells("DataGridViewTextBoxColumn8").FormattedValue))
        f.Close()
    End Sub

    ' The daily technician code is computed when the screen opens; the receivables migration
    ' (_ctareceber into contas_rp) refuses a wrong code and imports the open entries with the right one.
    <Fact>
    Public Sub Manutencao_MigraReceber_SoComACodigoDoDia()
        Cadastros()
        Executa("Delete from _ctareceber")
        Executa("Insert into _ctareceber (Pago, CodigoCliente, DataFatura, DocumentoOrigem, Vencimento, VencimentoIND, Valor, CodigoHistorico, CentroCusto, Observacao) Values " &
                "('N', '000910', '05/01/2027', 'DOC-1', '10/02/2027', '10022027', '150,50', '101', '003', 'Migrada'), " &
                "('S', '000910', '05/01/2027', 'DOC-2', '10/01/2027', '10012027', '99,00', '101', '003', 'Paga')")
        Dim vId As String = CStr(Le("Select Id from _ctareceber Where Pago = 'N'").Rows(0)(0))
        Executa("Delete from contas_rp Where Id_Referencia like 'IMP-%'")

        Dim f = Abre(SolviVo.My.MyProject.Forms.fManutencao)
        Assert.True(IsNumeric(f.LblSenha.Text))
        Using New Resposta(DialogResult.Yes)
            f.btnAMigracao.PerformClick()
        End Using
        f.chkTecnico.Checked = True
        f.PN_Tab1.SelectedTab = f.TabPage4
        Application.DoEvents()
        f.txtSenha.Text = "0"
        f.btnMigReceber.PerformClick()
        Assert.Equal(0, Le("Select * from contas_rp Where Id_Referencia like 'IMP-%'").Rows.Count)

        f.txtSenha.Text = f.LblSenha.Text
        f.btnMigReceber.PerformClick()
        Dim vConta = Le("Select * from contas_rp Where Id_Referencia like 'IMP-%'")
        Assert.Equal(1, vConta.Rows.Count)
        Assert.Equal("IMP-" & vId, vConta.Rows(0)("Id_Referencia"))
        Assert.Equal("R", vConta.Rows(0)("TipoRP"))
        Assert.Equal(150.5D, CDec(vConta.Rows(0)("ValorParcela")))
        Assert.Equal(New Date(2027, 2, 10), CDate(vConta.Rows(0)("Vencimento")))
        f.Close()
    End Sub

    ' The stock spreadsheet under "Estoque.xlsx" (PN_BtnFA20): name, code, bar code and initial cost
    ' per row; a row whose bar code is no EAN-13 is not imported. Here the Windows path
    ' C:\Color\Estoque.xlsx is the folder C:/Color under the working folder.
    <Fact>
    Public Sub Manutencao_PlanilhaEstoque_ImportaProdutos()
        TestDb.Inicia()
        Dim vArquivo As String = "C:/Color/Estoque.xlsx"
        IO.File.Delete(vArquivo)
        Executa("Delete from produtos Where CodigoProduto in ('920001', '920002', '920003')")
        Dim vPlanilha As New cExcel(vArquivo)
        vPlanilha.CellSetValue(1, 1, "Nome") : vPlanilha.CellSetValue(1, 2, "Codigo") : vPlanilha.CellSetValue(1, 3, "EAN") : vPlanilha.CellSetValue(1, 8, "Custo")
        For Each vLinha In {({"2", "Parafuso Planilha", "920001", "7891234567895", "12,50"}), ({"3", "Porca Planilha", "920002", "123", "1,00"}), ({"4", "Arruela Planilha", "920003", "7890000000017", "0,75"})}
            vPlanilha.CellSetValue(CInt(vLinha(0)), 1, vLinha(1))
            vPlanilha.CellSetValue(CInt(vLinha(0)), 2, vLinha(2))
            vPlanilha.CellSetValue(CInt(vLinha(0)), 3, "'" & vLinha(3))
            vPlanilha.CellSetValue(CInt(vLinha(0)), 8, vLinha(4))
        Next
        vPlanilha.Save()
        vPlanilha.Close()
        Try
            Dim f = Abre(SolviVo.My.MyProject.Forms.fManutencao)
            Using New Resposta(DialogResult.Yes)
                f.btnImportar.PerformClick()
            End Using
            f.PN_BtnFA20.PerformClick()

            Dim vProdutos = Le("Select CodigoProduto, CodigoBarras, Descricao, CustoInicial from produtos Where CodigoProduto in ('920001', '920002', '920003') Order by CodigoProduto")
            Assert.Equal(2, vProdutos.Rows.Count)
            Assert.Equal("7891234567895", vProdutos.Rows(0)("CodigoBarras"))
            Assert.Equal("Parafuso Planilha", vProdutos.Rows(0)("Descricao"))
            Assert.Equal(12.5D, CDec(vProdutos.Rows(0)("CustoInicial")))
            Assert.Equal("920003", vProdutos.Rows(1)("CodigoProduto"))
            f.Close()
        Finally
            IO.File.Delete(vArquivo)
        End Try
    End Sub

End Class
