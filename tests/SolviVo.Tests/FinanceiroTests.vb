Imports SolviVo.mForms

''' <summary>
''' Finance: payables and receivables entry, their queries, the plan of accounts and the dashboard,
''' through the program's default form instances and the real database.
''' </summary>
Public Class FinanceiroTests

    ''' <summary>
    ''' Banco deletes and re-inserts the clients with these two codes before every test, so any bill
    ''' counted under them was made by the running test.
    ''' </summary>
    Private Const Fornecedor As String = "990001"
    Private Const Cliente As String = "990002"

    ''' <summary>
    ''' Starts the test database, then clears both participants' bills and client rows and inserts
    ''' them again as active clients. Every test calls it first; it returns the shared connection
    ''' vgADOComLoc.
    ''' </summary>
    Private Shared Function Banco() As cBancoDados
        TestDb.Inicia()
        Dim vBD As cBancoDados = vgADOComLoc
        ' The bills of both codes are deleted before the clients, so the row counts the tests
        ' assert start from zero.
        vBD.Comando_SQL("Delete from contas_rp where CodigoParticipante in ('" & Fornecedor & "','" & Cliente & "')")
        vBD.Comando_SQL("Delete from clientes where Codigo in ('" & Fornecedor & "','" & Cliente & "')")
        vBD.Comando_SQL("Insert into clientes (Codigo, Nome, CPF, Ativo) values ('" & Fornecedor & "', 'Fornecedor Teste', '', '1'), ('" & Cliente & "', 'Cliente Teste', '', '1')")
        Return vBD
    End Function

    ''' <summary>
    ''' Returns the participant's bills, leaving out rows with Situacao '80'. The order by Parcela
    ''' makes Rows(i) instalment i+1, which the per-instalment asserts rely on.
    ''' </summary>
    Private Shared Function Contas(vBD As cBancoDados, vCodigo As String) As DataTable
        Return vBD.FillTable("Select * from contas_rp where CodigoParticipante = '" & vCodigo & "' and Situacao <> '80' Order by Parcela")
    End Function

    ''' <summary>
    ''' Answers every message box that opens while the job runs (the confirmations the code asks) and
    ''' keeps their texts.
    ''' </summary>
    Private Class Resposta
        Implements IDisposable
        ''' <summary>
        ''' Collects the caption and control texts of each message box answered, and the text of any
        ''' exception the dialog action throws.
        ''' </summary>
        Public Textos As New List(Of String)
        ''' <summary>
        ''' A Windows Forms timer ticks on the UI thread whenever messages are pumped, and a modal
        ''' message box pumps its own loop. That lets the tick answer boxes opened inside a
        ''' PerformClick that has not returned yet.
        ''' </summary>
        Private WithEvents vTimer As New Timer With {.Interval = 100}
        Private ReadOnly vResp As DialogResult
        Private ReadOnly vDialogo As String
        ''' <summary>
        ''' The action is meant to run once. It is cleared before it is called (below), so a tick
        ''' that fires while the action is still pumping messages does not start it again.
        ''' </summary>
        Private vAcao As Action(Of Object)
        Public Sub New(vResposta As DialogResult, Optional vNomeDialogo As String = "", Optional vAcaoDialogo As Action(Of Object) = Nothing)
            vResp = vResposta
            vDialogo = vNomeDialogo
            vAcao = vAcaoDialogo
            ' The timer starts here, so the Resposta must exist before the click that opens the
            ' boxes. Disposing it (the end of the Using) stops the answering.
            vTimer.Start()
        End Sub
        Private Sub vTimer_Tick(sender As Object, e As EventArgs) Handles vTimer.Tick
            ' OpenForms is copied to a list first, because answering a box closes it and would
            ' change the collection during the loop.
            For Each vF As Form In Application.OpenForms.Cast(Of Form).ToList
                ' The user's part in a dialog the job opens (fPagamentos), once it shows.
                If vF.Name = vDialogo AndAlso vF.Visible AndAlso Not IsNothing(vAcao) Then
                    Dim vA = vAcao
                    ' Cleared before the call: the clicks inside the action open further forms and
                    ' pump messages, which can raise Tick again.
                    vAcao = Nothing
                    Try
                        vA(vF)
                    Catch ex As Exception
                        ' The exception is kept as text instead of leaving the Tick handler. The
                        ' receivables test asserts that no kept text contains "Exception".
                        Textos.Add(ex.ToString)
                    End Try
                    ' A dialog still visible after the action is hidden, so the modal call that
                    ' showed it returns and the job goes on.
                    If vF.Visible Then vF.Hide()
                End If
                If vF.GetType.Name.Contains("MessageBox") Then
                    ' Each kept text starts with the box's caption, for example "Aviso: ...". The
                    ' receivables test checks the refusal with StartsWith("Aviso").
                    Textos.Add(vF.Text & ": " & String.Join(" ", vF.Controls.Cast(Of Control).Select(Function(c) c.Text)))
                    ' A box with a Yes or Sim button gets the answer given to the constructor; any
                    ' other box gets OK. Setting DialogResult on the modal form closes it.
                    vF.DialogResult = If(vF.Controls.Cast(Of Control).Any(Function(c) c.Text.Contains("Yes") OrElse c.Text.Contains("Sim")), vResp, DialogResult.OK)
                End If
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            vTimer.Stop()
            vTimer.Dispose()
        End Sub
    End Class

    ' As the user does: opens the form and lets its activation (where it loads) run.
    Private Shared Function Abre(Of T As Form)(f As T) As T
        ' Opens the form the way the menu does, then waits in Espera so the loading done on
        ' activation has run. It returns the same instance so a test can keep using it.
        cForms.openChildForm(f)
        Espera(f)
        Return f
    End Function

    Private Shared Sub Espera(f As Form)
        ' This loop runs at most 60 rounds of 50 ms, about three seconds, and stops early once f
        ' is the active form. If f never becomes active, the test goes on anyway without failing
        ' here.
        For i = 1 To 60
            Application.DoEvents()
            If Form.ActiveForm Is f Then Exit For
            Threading.Thread.Sleep(50)
        Next
        ' A last pass handles the messages posted by the activation itself.
        Application.DoEvents()
    End Sub

    ' Payables entry: 300,00 in three instalments of 30 days, a due date that is no date is refused;
    ' without a supplier nothing is saved.
    <Fact>
    Public Sub ContasPagar_Inclui300EmTresParcelas_RecusaSemFornecedor()
        Dim vBD = Banco()
        Dim f = Abre(SolviVo.My.MyProject.Forms.fContasPagar)
        Try
            f.txtValorTotal.Text = "300,00"
            f.txtParcelas.Text = "3"
            ' Index 0 is the 30-day term: the asserts below expect due dates 30 days apart.
            f.cboPrazo.SelectedIndex = 0
            f.btnGerar.PerformClick()
            ' 300,00 in three instalments gives 100,00 each, and the label sums them back to
            ' 300,00.
            Assert.Equal(3, f.grdContasInc.Rows.Count)
            Assert.Equal("300,00", f.lblTotalParcelado.Text)
            ' Text that is no date, typed into a due-date cell, gives the cell back its previous date.
            Dim vVencimento As String = f.grdContasInc.Rows(0).Cells("cVencimento").FormattedValue
            DigitaCelula(f.grdContasInc, 0, "cVencimento", "amanha")
            Assert.Equal(vVencimento, f.grdContasInc.Rows(0).Cells("cVencimento").FormattedValue)
            ' The first instalment's term stays at 30 days after the refused edit.
            Assert.Equal("30", f.grdContasInc.Rows(0).Cells("cPrazo").FormattedValue)
            f.btnGravar.PerformClick()
            ' No supplier was chosen yet, so the save leaves no bill under the supplier's code.
            Assert.Equal(0, Contas(vBD, Fornecedor).Rows.Count)

            f.txtCodigoCliente.Text = Fornecedor
            ' Looks up the typed code and fills lblCliente with the client's name, which the next
            ' line checks.
            f.Procura_ClienteId()
            Assert.Equal("Fornecedor Teste", f.lblCliente.Text)
            f.txtValorTotal.Text = "300,00"
            f.txtParcelas.Text = "3"
            f.cboPrazo.SelectedIndex = 0
            ' The instalments are generated again before the second save.
            f.btnGerar.PerformClick()
            f.btnGravar.PerformClick()

            Dim vT = Contas(vBD, Fornecedor)
            Assert.Equal(3, vT.Rows.Count)
            For i = 0 To 2
                Assert.Equal("P", vT.Rows(i)("TipoRP"))
                Assert.Equal("00", vT.Rows(i)("Situacao"))
                Assert.Equal(100D, CDec(vT.Rows(i)("ValorParcela")))
                Assert.Equal(3, CInt(vT.Rows(i)("TotalParcelas")))
                ' Instalment i+1 falls due 30 × (i+1) days from today: 30, 60 and 90 days for the
                ' three rows.
                Assert.Equal(Date.Today.AddDays(30 * (i + 1)), CDate(vT.Rows(i)("Vencimento")).Date)
            Next
        Finally
            f.Close()
        End Try
    End Sub

    ' Payables entry paid at once (à Vista) from till 001: a bill the database refuses to save
    ' posts no cash payment either; saved with 70,00 typed over the instalment's 80,00, the bill,
    ' the till statement and the cash payment all take 70,00.
    <Fact>
    Public Sub ContasPagar_AVistaNaoGravada_NaoLancaPagamento()
        Dim vBD = Banco()
        ' The trigger is dropped first, so one left behind by an aborted run does not block its
        ' creation.
        Le("Drop trigger if exists contas_rp_teste_falha")
        ' The trigger raises SQLSTATE 45000 on any insert whose NumeroDocumento is 'NF-FALHA'.
        ' This makes the database refuse exactly the first save.
        Le("Create trigger contas_rp_teste_falha Before Insert On contas_rp For Each Row " &
           "If NEW.NumeroDocumento = 'NF-FALHA' Then Signal SQLSTATE '45000' Set MESSAGE_TEXT = 'falha'; End If")
        Dim vPagamentos As String = "Select Count(*) from pagamentos Where OrigemPagamento = 'Pagamento a Vista' and Complemento = 'Fornecedor Teste'"
        ' Banco does not clear pagamentos, so the test compares against the number of matching
        ' payments counted before it runs.
        Dim vAntes As Integer = Le(vPagamentos).Rows(0)(0)
        Dim f = Abre(SolviVo.My.MyProject.Forms.fContasPagar)
        Try
            f.txtCodigoCliente.Text = Fornecedor
            f.Procura_ClienteId()
            f.txtDocumentoOrigem.Text = "NF-FALHA"
            f.txtValorTotal.Text = "80,00"
            ' Index 4 is the pay-at-once (à Vista) term named in the test's header.
            f.cboPrazo.SelectedIndex = 4
            ' Calls the protected OnKeyDown through reflection, so the combo's KeyDown handlers
            ' run as if the user pressed Enter.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.cboPrazo, {New KeyEventArgs(Keys.Enter)})
            Digita(f.txtCaixaInc, "001")
            ' Pay-at-once gives a single instalment.
            Assert.Equal(1, f.grdContasInc.Rows.Count)
            f.btnGravar.PerformClick()
            Assert.Equal(0, Contas(vBD, Fornecedor).Rows.Count)
            ' The refused bill posts no cash payment: the count is unchanged.
            Assert.Equal(vAntes, CInt(Le(vPagamentos).Rows(0)(0)))

            ' A new document number no longer matches the trigger, so this save goes through.
            f.txtDocumentoOrigem.Text = "NF-23"
            ' 70,00 is typed over the instalment's 80,00; the bill, the till and the payment must
            ' all take the typed value.
            DigitaCelula(f.grdContasInc, 0, "cValor", "70,00")
            f.btnGravar.PerformClick()
            Dim vConta = Contas(vBD, Fornecedor).Rows(0)
            ' Paid at once, the bill is saved as '90', the same status the settle test gives a
            ' settled bill.
            Assert.Equal("90", vConta("Situacao"))
            Assert.Equal(70D, CDec(vConta("ValorParcela")))
            ' The till statement row is found by 'CP-' plus the bill's Id. Its value is negative,
            ' -70, because money goes out.
            Assert.Equal(-70D, CDec(Le("Select Valor from caixa_demonstrativo Where ID_Referencia = @p0", "CP-" & vConta("Id").ToString).Rows(0)(0)))
            Assert.Equal(vAntes + 1, CInt(Le(vPagamentos).Rows(0)(0)))
            ' Ordering by Id descending reads the payment just posted, not an older one of an
            ' earlier run.
            Assert.Equal(-70D, CDec(Le("Select Valor from pagamentos Where OrigemPagamento = 'Pagamento a Vista' and Complemento = 'Fornecedor Teste' Order by Id Desc").Rows(0)(0)))
        Finally
            f.Close()
            ' The trigger is dropped in Finally, so it is removed even when an assert above fails.
            Le("Drop trigger if exists contas_rp_teste_falha")
        End Try
    End Sub

    ' Payables query: lists the supplier's bills, refuses a settle date in the future, settles one
    ' (till movement and payment), and fContasPagar undoes it.
    <Fact>
    Public Sub ConsultaPagar_LiquidaUmaParcela_ContasPagarDesfaz()
        Dim vBD = Banco()
        ' i-2 makes the three bills fall due yesterday, today and tomorrow.
        For i = 1 To 3
            Dim vConta As New cContasRP.Conta With {.CodigoLoja = vgEmpresaCodigo, .CodigoParticipante = Fornecedor, .TipoRP = "P",
                .Parcela = i, .TotalParcelas = 3, .Vencimento = Date.Today.AddDays(i - 2), .ValorParcela = 100}
            cContasRP.Grava_Conta(vConta, vBD)
        Next

        Dim f = Abre(SolviVo.My.MyProject.Forms.fConsultaPagar)
        Try
            f.txtNomeCliente.Text = "Fornecedor Teste"
            f.chkCAbertas.Checked = True
            f.chkCPagas.Checked = False
            f.dtVDataInicio.Checked = True
            ' A start date five days back includes all three due dates in the listing.
            f.dtVDataInicio.Value = Date.Today.AddDays(-5)
            f.btnAtualizar.PerformClick()
            Assert.Equal(3, f.grdContas.Rows.Count)
            Assert.Equal("300,00", f.lblTotalValor.Text)

            f.btnMenuH.PerformClick()
            f.btnALiquidar.PerformClick()
            ' Selects row 0, instalment 1 (the one due yesterday).
            f.grdContas.Rows(0).Cells("cSel").Value = True
            f.txtCaixa.Text = "001"
            f.Procura_Caixa()
            ' A settle date of tomorrow is refused: no row reaches '90'.
            f.dtpPagamento.Value = Date.Today.AddDays(1)
            ' Yes answers the confirmations; the refusal box has no Yes button and gets OK.
            Using r As New Resposta(DialogResult.Yes)
                f.btnLiquidar.PerformClick()
                Assert.Equal(0, Contas(vBD, Fornecedor).Select("Situacao = '90'").Length)

                f.dtpPagamento.Value = Date.Today
                f.btnLiquidar.PerformClick()
            End Using
            Dim vT = Contas(vBD, Fornecedor)
            Assert.Equal("90", vT.Rows(0)("Situacao"))
            Assert.Equal("001", vT.Rows(0)("Caixa"))
            Dim vId As String = vT.Rows(0)("Id").ToString
            ' Settling 100,00 of payables leaves -100 in the till statement under 'CP-' plus the
            ' bill's Id.
            Assert.Equal(-100D, CDec(vBD.FillTable("Select Valor from caixa_demonstrativo where ID_Referencia = 'CP-" & vId & "'").Rows(0)(0)))
        Finally
            f.Close()
        End Try

        Dim fp = Abre(SolviVo.My.MyProject.Forms.fContasPagar)
        Try
            fp.txtCodigoCliente.Text = Fornecedor
            fp.Procura_ClienteId()
            fp.chkCAbertas.Checked = True
            ' Both filters are on, so the settled bill is listed beside the open ones.
            fp.chkCPagas.Checked = True
            fp.btnAEditar.PerformClick()
            For Each vLinha As DataGridViewRow In fp.grdContasEd.Rows
                ' Only rows whose status shows '90' are selected for undoing.
                vLinha.Cells("cSel").Value = (vLinha.Cells("colSituacao").FormattedValue = "90")
            Next
            Using r As New Resposta(DialogResult.Yes)
                fp.btnDesfazer.PerformClick()
            End Using
            Dim vT = Contas(vBD, Fornecedor)
            ' After the undo, all three bills are open ('00') again and the settled one has no
            ' payment date.
            Assert.Equal(3, vT.Select("Situacao = '00'").Length)
            Assert.True(IsDBNull(vT.Rows(0)("DataPagamento")))
        Finally
            fp.Close()
        End Try
    End Sub

    ' Payables edit: a cleared plan-of-accounts cell clears the bill's plan; it takes no other plan.
    <Fact>
    Public Sub ContasPagar_PlanoContasApagadoNaGrade_GravaVazio()
        Dim vBD = Banco()
        vBD.Comando_SQL("Delete from caixa_planocontas where Codigo = '990001'")
        ' Plan account 990001 is recreated so the bill below can point at it.
        vBD.Comando_SQL("Insert into caixa_planocontas (Codigo, Descricao, TipoES, Fixa) values ('990001', 'Sub Teste', 'S', '0')")
        cContasRP.Grava_Conta(New cContasRP.Conta With {.CodigoLoja = vgEmpresaCodigo, .CodigoParticipante = Fornecedor, .TipoRP = "P",
            .Parcela = 1, .TotalParcelas = 1, .Vencimento = Date.Today, .ValorParcela = 100, .CPlanoContas = "990001"}, vBD)

        Dim fp = Abre(SolviVo.My.MyProject.Forms.fContasPagar)
        Try
            fp.txtCodigoCliente.Text = Fornecedor
            fp.Procura_ClienteId()
            fp.chkCAbertas.Checked = True
            fp.btnAEditar.PerformClick()
            Assert.Equal("990001", fp.grdContasEd.Rows(0).Cells("colEdCodPC").FormattedValue)
            ' The cell is edited through its editing control as typing would do it; EndEdit
            ' commits the empty text to the grid.
            fp.grdContasEd.CurrentCell = fp.grdContasEd.Rows(0).Cells("colEdPlanoContas")
            fp.grdContasEd.BeginEdit(True)
            fp.grdContasEd.EditingControl.Text = ""
            fp.grdContasEd.EndEdit()
            Using r As New Resposta(DialogResult.Yes)
                fp.btnAlterar.PerformClick()
            End Using
            Assert.Equal("", Contas(vBD, Fornecedor).Rows(0)("CPlanoContas").ToString)
        Finally
            fp.Close()
            ' The test plan account is deleted even if an assert fails; the plan-of-accounts test
            ' deletes codes like '990%' as well.
            vBD.Comando_SQL("Delete from caixa_planocontas where Codigo = '990001'")
        End Try
    End Sub

    ' Receivables entry: instalments "Dia do mês" on day 10; without a charge type chosen, the
    ' "(Indefinida)" one is saved.
    <Fact>
    Public Sub ContasReceber_IncluiParcelasNoDiaDoMes()
        Dim vBD = Banco()
        Dim f = Abre(SolviVo.My.MyProject.Forms.fContasReceber)
        Try
            f.txtCodigoCliente.Text = Cliente
            f.Procura_ClienteId()
            f.btnAIncluir.PerformClick()
            f.txtValorTotal.Text = "100,00"
            f.txtParcelas.Text = "3"
            ' Index 1 is the "Dia do mês" term, which uses the day typed in txtDia.
            f.cboPrazo.SelectedIndex = 1
            f.txtDia.Text = "10"
            f.btnGerar.PerformClick()
            ' 100,00 / 3 rounds to 33,33, and the last instalment takes the rest: 100,00 − 66,66 =
            ' 33,34.
            Assert.Equal({"33,33", "33,33", "33,34"}, f.grdContasInc.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("cValor").Value)).ToArray)
            f.btnGravar.PerformClick()

            Dim vT = Contas(vBD, Cliente)
            Assert.Equal(3, vT.Rows.Count)
            Assert.Equal("R", vT.Rows(0)("TipoRP"))
            Dim vMes = Date.Today.AddMonths(1)
            ' The first instalment falls on day 10 of the next month.
            Assert.Equal(New Date(vMes.Year, vMes.Month, 10), CDate(vT.Rows(0)("Vencimento")).Date)
            Assert.Equal(33.34D, CDec(vT.Rows(2)("ValorParcela")))
        Finally
            f.Close()
        End Try
    End Sub

    ' Receivables query: the dashboard's reserve card shows the open reserve sales alone; its
    ' "vencidas" card opens the query with its dates set, and the query lists the rows the card
    ' counts; Procura_PlanoContas and Procura_Vendedor, called by the other screens, fill their labels.
    <Fact>
    Public Sub ConsultaReceber_DoPainel_ListaAsContasDoCartao()
        Dim vBD = Banco()
        ' An open receivable due three days ago, so the "vencidas" card has at least this row.
        Dim vConta As New cContasRP.Conta With {.CodigoLoja = vgEmpresaCodigo, .CodigoParticipante = Cliente, .TipoRP = "R",
            .Parcela = 1, .TotalParcelas = 1, .Vencimento = Date.Today.AddDays(-3), .ValorParcela = 55.5, .CPlanoContas = "100"}
        cContasRP.Grava_Conta(vConta, vBD)
        ' An open reserve sale and an open Pedido: the "Vendas Reserva" card counts the reserves alone.
        For Each vTipo In {"VDR", "VND"}
            Le("Insert into opinternac (CodigoTipoOp, CodigoLoja, CodigoVendedor, DataOperacao, TotalBruto, TotalLiquido, Situacao, PossuiProdutos) Values (@p0, '000001', '001', Now(), 17.5, 17.5, '1', 1)", vTipo)
            ' Each item points at 'OPC-' plus the largest opinternac Id, which is the operation
            ' inserted just before it.
            Le("Insert into opinternai (Id_Referencia, ProdutoServico, Item, CodigoProduto, Quantidade, ValorUnitario, Subtotal, CodigoVendedor) Values (Concat('OPC-', (Select Max(Id) from opinternac)), 'P', 1, '1', 1, 17.5, 17.5, '001')")
        Next
        ' The expected count and sum are computed with the card's own conditions (VDR, Situacao
        ' '1', with at least one item), because other operations may already be in the database.
        Dim vReservas = Le("Select Count(*), Sum(TotalLiquido) from opinternac Where CodigoTipoOp = 'VDR' and Situacao = '1' and Exists (Select Id from opinternai Where Id_Referencia = Concat('OPC-', opinternac.Id))").Rows(0)

        Dim fb = SolviVo.My.MyProject.Forms.fBodyFinanceiro
        ' fPrincipal's Financeiro button: the dashboard embedded in pnlBody, then refreshed.
        cForms.openChildForm(fb, SolviVo.My.MyProject.Forms.fPrincipal.pnlBody)
        fb.Atualiza_Geral()
        Assert.Equal(vReservas(0).ToString, fb.lblQtdCondicional.Text)
        Assert.Equal(cFormat.Moeda(vReservas(1), "", -1), fb.lblValorCondicional.Text)
        Dim vQtd As Integer = CInt(fb.lblQtdReceberVencidas.Text)
        ' Other overdue receivables in the database can add to the count, so only a floor of one
        ' is checked.
        Assert.True(vQtd >= 1)
        ' The user's click on the card.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(fb.lblQtdReceberVencidas, {EventArgs.Empty})

        Dim f = SolviVo.My.MyProject.Forms.fConsultaReceber
        ' The click opens the default fConsultaReceber instance; Espera lets its activation run
        ' the query.
        Espera(f)
        Try
            ' The query lists as many rows as the card counted.
            Assert.Equal(vQtd, f.grdContas.Rows.Count)
            Assert.Contains(f.grdContas.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("cNomeCliente").Value) = "Cliente Teste")

            f.txtCodigoPC.Text = "100"
            f.Procura_PlanoContas()
            Assert.Equal("Receitas de Vendas", f.lblPlanoContas.Text)
            ' Index 1 is a format that adds a "Total Geral" row, which the next assert finds.
            f.cboFormato.SelectedIndex = 1
            f.btnAtualizar.PerformClick()
            Assert.Contains(f.grdContas.Rows.Cast(Of DataGridViewRow), Function(r) CStr(r.Cells("cNomeCliente").Value) = "Total Geral")
        Finally
            f.Close()
            fb.Close()
        End Try
    End Sub

    ' Plan of accounts: saves an account, the picker finds it, and deleting it takes its
    ' sub-accounts too; Excluir again on the cleared screen deletes nothing.
    <Fact>
    Public Sub PlanoContas_GravaPesquisaEExclui()
        Dim vBD = Banco()
        vBD.Comando_SQL("Delete from caixa_planocontas where Codigo like '990%'")
        Dim f = Abre(SolviVo.My.MyProject.Forms.fPlanoContas)
        Try
            f.txtCodigo.Text = "990"
            ' Looks up code 990, which was just deleted, so the screen starts a new account.
            f.Procura_GrupoFilho()
            f.txtDescricao.Text = "Despesas Teste"
            ' Choosing "S1" saves TipoES 'S', checked two lines down.
            cCombobox.SetIndex(f.cboTipoC, "S1", -1)
            f.btnGravar.PerformClick()
            ' The sub-account is inserted directly, so the delete below must remove a row the
            ' screen never saved.
            vBD.Comando_SQL("Insert into caixa_planocontas (Codigo, Descricao, TipoES, Fixa) values ('990001', 'Sub Teste', 'S', '0')")
            Assert.Equal("S", vBD.FillTable("Select TipoES from caixa_planocontas where Codigo = '990'").Rows(0)(0))

            Dim p = SolviVo.My.MyProject.Forms.fPlanoContasCons
            p.Show()
            Application.DoEvents()
            p.txtPesquisa.Text = "Despesas Teste"
            p.Processa_Pesquisa()
            Assert.Equal("990", p.lblCodigo.Text)
            p.Hide()
            ' The picker is disposed, so a later use of the default instance gets a new form.
            p.Dispose()

            f.txtCodigo.Text = "990"
            f.Procura_GrupoFilho()
            Assert.Equal("Despesas Teste", f.txtDescricao.Text)
            Using r As New Resposta(DialogResult.Yes)
                f.btnExcluir.PerformClick()
            End Using
            ' Deleting 990 also removed 990001: no code like '990%' remains.
            Assert.Equal(0, vBD.FillTable("Select Id from caixa_planocontas where Codigo like '990%'").Rows.Count)

            Dim vContas As Integer = vBD.FillTable("Select Id from caixa_planocontas").Rows.Count
            ' The table must have rows, so an unchanged count after the second Excluir shows that
            ' nothing was deleted.
            Assert.True(vContas > 0)
            Using r As New Resposta(DialogResult.Yes)
                f.btnExcluir.PerformClick()
            End Using
            Assert.Equal(vContas, vBD.FillTable("Select Id from caixa_planocontas").Rows.Count)
        Finally
            f.Close()
        End Try
    End Sub

    ' Receivables settle through the payment dialog (cash in fPagamentos); a settle date in the
    ' future is refused. Without the dialog (CtasRec.PagamentoMFP off), the till entry takes the
    ' increase charged on the account.
    <Fact>
    Public Sub ContasReceber_LiquidaPeloDialogoDePagamento_RecusaDataFutura()
        Dim vBD = Banco()
        Dim vConta As New cContasRP.Conta With {.CodigoLoja = vgEmpresaCodigo, .CodigoParticipante = Cliente, .TipoRP = "R",
            .Parcela = 1, .TotalParcelas = 1, .Vencimento = Date.Today, .ValorParcela = 80}
        cContasRP.Grava_Conta(vConta, vBD)
        ' Reads the current setting (default "1") so that Finally can write it back.
        Dim vMFP As String = mBDRaldevel.Config_VeltaTia2("CtasRec.PagamentoMFP", "1", False, False)

        Dim f = Abre(SolviVo.My.MyProject.Forms.fContasReceber)
        Try
            f.txtCodigoCliente.Text = Cliente
            f.Procura_ClienteId()
            f.btnALiquidar.PerformClick()
            f.grdContasEd.Rows(0).Cells("cSel").Value = True
            f.txtCaixa.Text = "001"
            f.Procura_Caixa()
            f.dtpPagamento.Value = Date.Today.AddDays(1)
            ' A filled lblCaixa shows that Procura_Caixa found till 001.
            Assert.NotEqual("", f.lblCaixa.Text)
            Using r As New Resposta(DialogResult.Yes)
                f.btnLiquidar.PerformClick()
                ' Exactly one box opened, the "Aviso" refusing the future date, so nothing was
                ' confirmed.
                Assert.Single(r.Textos)
                Assert.StartsWith("Aviso", r.Textos(0))
            End Using
            Assert.Equal("00", Contas(vBD, Cliente).Rows(0)("Situacao"))

            f.dtpPagamento.Value = Date.Today
            ' When fPagamentos shows, the action opens its menu if hidden, pays in cash, confirms
            ' and closes it. Resposta then hides the dialog if it is still visible.
            Using r As New Resposta(DialogResult.Yes, "fPagamentos", Sub(vF)
                                                                         Dim fPag As fPagamentos = vF
                                                                         If Not fPag.pnlMenuL.Visible Then fPag.btnMenuH.PerformClick()
                                                                         fPag.btnADinheiro.PerformClick()
                                                                         fPag.btnConfirmaDin.PerformClick()
                                                                         fPag.btnAutoFechar.PerformClick()
                                                                     End Sub)
                f.btnLiquidar.PerformClick()
                Assert.DoesNotContain(r.Textos, Function(t) t.Contains("Exception"))
            End Using
            Dim vT = Contas(vBD, Cliente)
            Assert.Equal("90", vT.Rows(0)("Situacao"))
            Assert.Equal("001", vT.Rows(0)("Caixa"))
            ' The payment is found by 'CR-' plus the receivable's Id; one row of 80,00 with no
            ' origin document is expected.
            Dim vPg = vBD.FillTable("Select CodigoPagamento, Valor, DocumentoOrigem from pagamentos where Id_Referencia = 'CR-" & vT.Rows(0)("Id").ToString & "'")
            Assert.Equal(1, vPg.Rows.Count)
            Assert.Equal(80D, CDec(vPg.Rows(0)("Valor")))
            Assert.Equal("", vPg.Rows(0)("DocumentoOrigem").ToString)

            Dim vConta2 As New cContasRP.Conta With {.CodigoLoja = vgEmpresaCodigo, .CodigoParticipante = Cliente, .TipoRP = "R",
                .Parcela = 1, .TotalParcelas = 1, .Vencimento = Date.Today, .ValorParcela = 50, .Acrescimo = "5"}
            ' A second receivable of 50,00 with an increase of 5.
            cContasRP.Grava_Conta(vConta2, vBD)
            ' Turns the payment dialog off, so settling goes to the till without fPagamentos.
            mBDRaldevel.Config_VeltaTia2("CtasRec.PagamentoMFP", "0", False, True)
            f.btnALiquidar.PerformClick()
            ' Only the new bill is still open; the first one was settled above.
            Assert.Equal(1, f.grdContasEd.Rows.Count)
            f.grdContasEd.Rows(0).Cells("cSel").Value = True
            Using r As New Resposta(DialogResult.Yes)
                f.btnLiquidar.PerformClick()
            End Using
            ' The till takes 50,00 + 5,00 = 55,00, positive for money in. The row is found by the
            ' Id left on vConta2 after Grava_Conta.
            Assert.Equal(55D, CDec(vBD.FillTable("Select Valor from caixa_demonstrativo where ID_Referencia = 'CR-" & vConta2.Id & "'").Rows(0)(0)))
        Finally
            mBDRaldevel.Config_VeltaTia2("CtasRec.PagamentoMFP", vMFP, False, True)
            f.Close()
        End Try
    End Sub

    ' Payables query print (PDF from Relatorios\ContasPagar\PDF2-Consulta.html) and Excel export.
    <Fact>
    Public Sub ConsultaPagar_ImprimeEExportaExcel()
        Dim vBD = Banco()
        Dim vConta As New cContasRP.Conta With {.CodigoLoja = vgEmpresaCodigo, .CodigoParticipante = Fornecedor, .TipoRP = "P",
            .Parcela = 1, .TotalParcelas = 1, .Vencimento = Date.Today, .ValorParcela = 42.5}
        cContasRP.Grava_Conta(vConta, vBD)
        Dim vPDF As String = IO.Path.Combine(Funcoes.App_Path(), "Relatorios", "ContasPagar", "PDF2-Consulta.PDF")
        ' The old PDF is deleted, so its existence afterwards proves this print made it.
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)
        Dim vXLSX As String = IO.Path.Combine(Funcoes.App_Path(), "XLSX")
        ' Counts the existing CP-*.xlsx exports (0 when the folder is missing), so exactly one new
        ' file can be checked.
        Dim vAntes As Integer = If(IO.Directory.Exists(vXLSX), IO.Directory.GetFiles(vXLSX, "CP-*.xlsx").Length, 0)

        Dim f = Abre(SolviVo.My.MyProject.Forms.fConsultaPagar)
        Try
            f.txtNomeCliente.Text = "Fornecedor Teste"
            f.chkCAbertas.Checked = True
            f.btnAtualizar.PerformClick()
            Assert.Equal(1, f.grdContas.Rows.Count)
            ' OK closes whatever boxes the print and the export open.
            Using r As New Resposta(DialogResult.OK)
                f.btnImprimir.PerformClick()
                f.btnMenuH.PerformClick()
                f.btnAExcel.PerformClick()
            End Using
            Assert.True(IO.File.Exists(vPDF))
            Assert.Equal(vAntes + 1, IO.Directory.GetFiles(vXLSX, "CP-*.xlsx").Length)
        Finally
            f.Close()
        End Try
    End Sub

End Class
