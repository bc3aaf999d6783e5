Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>
''' Payments, the till and cash, through the program's own forms (default instances) on MariaDB:
''' fPagamentos, fCaixaPagamentos, fDemonstrativoCaixa, the TEF stand-in, ml_Recargas.
''' </summary>
Public Class CaixaTests

    ' Under Xvfb with no window manager no window is activated; the screens that load on Activated
    ' get the event here as a window manager would raise it.
    Private Shared Sub Abre(f As Form)
        f.Show()
        Application.DoEvents()
        If Not Form.ActiveForm Is f Then
            GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub


    Private Shared Function SaldoCaixa(vCaixa As String) As Decimal
        Return CDec(Le("Select Valor from caixas Where CodigoCaixa = @p0", vCaixa).Rows(0)(0))
    End Function

    Private Shared Sub Cliente(vCodigo As String, vNome As String)
        Le("Delete from clientes Where Codigo = @p0", vCodigo)
        Le("Insert into clientes (Codigo, Nome, CPF) Values (@p0, @p1, '')", vCodigo, vNome)
    End Sub

    Private Shared Function AbrePagamentos(vValor As String) As fPagamentos
        ' A fresh default instance: one left open by another screen's test keeps its first load.
        SolviVo.My.MyProject.Forms.fPagamentos = Nothing
        Dim f = SolviVo.My.MyProject.Forms.fPagamentos
        f.vCaixa = "001"
        f.lblValorBruto.Text = vValor
        f.txtDescontoRS.Text = "0,00"
        f.lblValorLiquido.Text = vValor
        f.lblValorReceber.Text = vValor
        f.lblDataPgto.Text = cFormat.Data(Date.Now)
        f.txtCodigoCliente.Text = "000901"
        f.lblOrigPagamento.Text = "Cta.Receber"
        f.lblTipoES.Text = "E"
        f.lblDocOrigem.Text = ""
        f.lblVendedor.Text = ""
        Abre(f)
        Return f
    End Function

    ' A receivable of 100,00: 50,00 in two instalments, then 60,00 cash for the other 50,00 (10,00
    ' change). Grava_PagamentosMFP writes the payments, the till movement and the receivables.
    <Fact>
    Public Sub Pagamento_MetadeDinheiroComTroco_MetadeEmDuasParcelas()
        TestDb.Inicia()
        Cliente("000901", "Cliente Caixa")
        mBDRaldevel.Config_VeltaTia2("Pagamentos.Prazo", "1", False, True)
        Dim vRef As String = "CR-T" & Date.Now.Ticks
        Dim vSaldo As Decimal = SaldoCaixa("001")

        Dim f = AbrePagamentos("100,00")
        f.btnAPrazo.PerformClick()
        f.txtValorTotal.Text = "50,00"
        f.txtParcelas.Text = "2"
        f.btnGerar.PerformClick()
        f.btnConfirmaPrz.PerformClick()
        Assert.Equal("50,00", f.lblValorReceber.Text)

        f.btnADinheiro.PerformClick()
        f.txtDinRecebido.Text = "60,00"
        f.btnConfirmaDin.PerformClick()
        Assert.Equal("10,00", f.lblTroco.Text)
        Assert.Equal("True", f.LblConfirmado.Text)

        f.Grava_PagamentosMFP(vRef)

        Dim vPag = Le("Select CodigoPagamento, Valor, TipoES from pagamentos Where Id_Referencia = @p0 Order by CodigoPagamento", vRef)
        Assert.Equal(2, vPag.Rows.Count)
        Assert.Equal("Din", CStr(vPag.Rows(0)("CodigoPagamento")))
        Assert.Equal(50D, CDec(vPag.Rows(0)("Valor")))
        Assert.Equal("Prz", CStr(vPag.Rows(1)("CodigoPagamento")))
        Assert.Equal(50D, CDec(vPag.Rows(1)("Valor")))
        Dim vContas = Le("Select ValorParcela, Parcela, TotalParcelas, TipoRP from contas_rp Where Id_Referencia = @p0 Order by Parcela", vRef)
        Assert.Equal(2, vContas.Rows.Count)
        Assert.Equal(25D, CDec(vContas.Rows(0)("ValorParcela")))
        Assert.Equal(25D, CDec(vContas.Rows(1)("ValorParcela")))
        Assert.Equal("R", CStr(vContas.Rows(1)("TipoRP")))
        Assert.Equal(50D, CDec(Le("Select Valor from caixa_demonstrativo Where ID_Referencia = @p0", vRef).Rows(0)(0)))
        Assert.Equal(vSaldo + 50D, SaldoCaixa("001"))

        ' Recording the same receivable again replaces the first recording instead of adding to it.
        f.Grava_PagamentosMFP(vRef)
        Assert.Equal(2, CInt(Le("Select Count(*) from pagamentos Where Id_Referencia = @p0", vRef).Rows(0)(0)))
        Assert.Equal(2, CInt(Le("Select Count(*) from contas_rp Where Id_Referencia = @p0 and Situacao = '00'", vRef).Rows(0)(0)))
        Assert.Equal(vSaldo + 50D, SaldoCaixa("001"))
        f.Close()
    End Sub

    ' No change is given on a card: a card payment above what is owed is refused, and three
    ' instalments split the cents onto the last one. With no PIX bank set, PIX is confirmed by hand.
    <Fact>
    Public Sub Pagamento_CartaoAcimaDoDevido_Recusado_ParcelasFechamOTotal()
        TestDb.Inicia()
        Cliente("000901", "Cliente Caixa")
        mBDRaldevel.Config_VeltaTia2("Pagamentos.Prazo", "1", False, True)
        mBDRaldevel.Config_VeltaTia2("Pagamentos.PIX", "1", False, True)
        Dim f = AbrePagamentos("100,00")

        f.btnACartaoC.PerformClick()
        f.cboBandeiras.SelectedIndex = 0
        f.txtValorCartao.Text = "150,00"
        f.btnConfirmaCart.PerformClick()
        Assert.Equal("100,00", f.lblValorReceber.Text)
        Assert.Equal(0, f.grdPgtos.Rows.Count)

        f.btnAPrazo.PerformClick()
        f.txtParcelas.Text = "3"
        f.btnGerar.PerformClick()
        Assert.Equal(3, f.grdContasInc.Rows.Count)
        Assert.Equal("33,34", f.grdContasInc.Rows(2).Cells("cValor").FormattedValue.ToString)
        Assert.Equal("100,00", f.lblTotalParcelado.Text)

        f.btnAPIX.PerformClick()
        f.btnConfirmaPIX.PerformClick()
        Assert.Equal("0,00", f.lblValorReceber.Text)
        Assert.Equal("17", f.grdPgtos.Rows(0).Cells("pcolXML").FormattedValue.ToString)
        Assert.Equal("True", f.LblConfirmado.Text)
        f.btnFechar.PerformClick()
    End Sub

    ' OpenPix, with a stand-in on this machine in place of its address and key: the same charge sent again
    ' goes out in cents once more, 12,34 as 1234 both times, and so does a split charge.
    <Fact>
    Public Sub PIX_OpenPix_mesma_cobranca_enviada_de_novo_em_centavos()
        Dim vSocket As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        vSocket.Start()
        Dim vPorta As Integer = CType(vSocket.LocalEndpoint, Net.IPEndPoint).Port
        vSocket.Stop()
        Dim vValores As New List(Of Decimal)
        Using vServidor As New Net.HttpListener
            vServidor.Prefixes.Add("http://127.0.0.1:" & vPorta & "/")
            vServidor.Start()
            Dim vAtende = Threading.Tasks.Task.Run(
                Sub()
                    For i = 1 To 4
                        Dim vCtx = vServidor.GetContext()
                        Dim vPedido = New IO.StreamReader(vCtx.Request.InputStream).ReadToEnd()
                        Dim vJson = Newtonsoft.Json.Linq.JObject.Parse(vPedido)
                        vValores.Add(CDec(vJson("value")))
                        If vJson("splits") IsNot Nothing Then vValores.Add(CDec(vJson("splits")(0)("value")))
                        Dim vResposta = Text.Encoding.UTF8.GetBytes("{""charge"":{""correlationID"":""T1"",""status"":""ACTIVE"",""value"":1234}}")
                        vCtx.Response.ContentType = "application/json"
                        vCtx.Response.OutputStream.Write(vResposta, 0, vResposta.Length)
                        vCtx.Response.Close()
                    Next
                End Sub)
            Dim vOpenPix As New cPIXOpenPix
            GetType(cPIXOpenPix).GetField("_ApiURL", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(vOpenPix, "http://127.0.0.1:" & vPorta & "/")
            GetType(cPIXOpenPix).GetField("_AppID", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(vOpenPix, "AppIdTeste")
            Dim vPix As New cPIXOpenPix.Pix With {.CorrelationID = "T1", .Value = 12.34D}
            Assert.NotNull(vOpenPix.GerarPix(vPix))
            Assert.NotNull(vOpenPix.GerarPix(vPix))
            Dim vSplit As New cPIXOpenPix.Pix With {.CorrelationID = "T2", .Value = 10D, .Splits = New List(Of cPIXOpenPix.Pix.Split) From {New cPIXOpenPix.Pix.Split With {.PixKey = "chave", .Value = 2.5D}}}
            Assert.NotNull(vOpenPix.GerarPixSplit(vSplit))
            Assert.NotNull(vOpenPix.GerarPixSplit(vSplit))
            Assert.True(vAtende.Wait(10000))
        End Using
        Assert.Equal({1234D, 1234D, 1000D, 250D, 1000D, 250D}, vValores.ToArray)
    End Sub

    ' The card through TEF, once cancelled: the stand-in terminal program approves the amount it was sent.
    <Fact>
    Public Sub Pagamento_TEF_AprovadoPeloTerminal()
        TestDb.Inicia()
        Cliente("000901", "Cliente Caixa")
        mBDRaldevel.Config_VeltaTia2("Pagamentos.TEF", "1", False, True)
        Dim f = AbrePagamentos("42,50")
        Try
            ' Cancelar enables the button again, still checked, so it keeps the checked colour.
            f.btnTEF.PerformClick()
            f.btnACancelar.PerformClick()
            Assert.True(f.btnTEF.Enabled)
            Assert.True(f.btnTEF.PN_Checked)
            Assert.Equal(f.btnTEF.PN_ColorChecked.ToArgb, f.btnTEF.BackColor.ToArgb)

            f.btnTEF.PerformClick()
            f.cboTEFPgto.SelectedIndex = 1
            f.btnConfirmaTEF.PerformClick()
            Assert.Equal("0,00", f.lblValorReceber.Text)
            Assert.Equal("TEF", f.grdPgtos.Rows(0).Cells("pTipo").FormattedValue.ToString)
            Assert.Equal("42,50", f.grdPgtos.Rows(0).Cells("pValor").FormattedValue.ToString)
            Assert.Equal("04", f.grdPgtos.Rows(0).Cells("pcolXML").FormattedValue.ToString)
            Assert.Equal("DEBITO", f.lblTEFCartao.Text)
        Finally
            mBDRaldevel.Config_VeltaTia2("Pagamentos.TEF", "0", False, True)
            f.Close()
            EncerraTEFApp()
        End Try
    End Sub

    ' A sale sent to a named authorizer: the request carries the name and the stand-in approves it.
    ' A second sale on the same object, with the terminal program closed, waits from the placeholder
    ' and its 20 ticks, not from the first sale's reply.
    <Fact>
    Public Sub TEF_Venda_com_autorizador_pelo_nome()
        TestDb.Inicia()
        Dim vTEF As New cTEF
        Try
            Assert.True(vTEF.Liga_TEFApp(0))
            vTEF.Fluxo.Comando = cTEF.TEFComando.Venda
            vTEF.Fluxo.Pagamento = cTEF.TEFPagamento.CARTAO
            vTEF.Fluxo.Cartao = cTEF.TEFCartao.CREDITO
            vTEF.Fluxo.Autorizador = "STONE"
            vTEF.Fluxo.Valor = 10
            vTEF.EnviaFluxo(New Label)
            Assert.Equal("000", vTEF.CodigoRetorno)
            Assert.Equal("STONE", vTEF.Retorno.Autorizador)

            EncerraTEFApp()
            Dim vLabel As New Label
            Dim vTextos As New List(Of String)
            AddHandler vLabel.TextChanged, Sub() vTextos.Add(vLabel.Text)
            vTEF.EnviaFluxo(vLabel)
            Assert.Equal("Aguardando informações -  (20)", vTextos(0))
            Assert.Equal("009", vTEF.CodigoRetorno)
        Finally
            EncerraTEFApp()
        End Try
    End Sub

    ' The stand-in started by cTEF for this test, found by its command line and working folder.
    Private Shared Sub EncerraTEFApp()
        Dim vPasta As String = IO.Path.Combine(App_Path(), "TEF-App")
        For Each vProc As Process In Process.GetProcesses()
            Try
                Dim vLinha As String = IO.File.ReadAllText("/proc/" & vProc.Id & "/cmdline").Replace("\", "/")
                If vLinha.Contains(vPasta & "/Veltatia-TEF.exe") Then vProc.Kill()
            Catch ex As Exception
            End Try
        Next
    End Sub

    ' A withdrawal to the safe (010) and a supply back from it, with both balances read back; a
    ' withdrawal of zero is refused.
    <Fact>
    Public Sub Caixa_RetiradaESuprimento_MovemOsDoisCaixas()
        TestDb.Inicia()
        Dim vSaldo001 As Decimal = SaldoCaixa("001")
        Dim vSaldo010 As Decimal = SaldoCaixa("010")
        SolviVo.My.MyProject.Forms.fCaixaPagamentos = Nothing
        Dim f = SolviVo.My.MyProject.Forms.fCaixaPagamentos
        Abre(f)
        Dim vSeq As Integer = CInt(f.lblSequencia.Text)
        Dim vAntes As Integer = Le("Select Count(*) from pagamentos Where Caixa = '001'").Rows(0)(0)

        f.btnARetirada.PerformClick()
        f.txtRRetirada.Text = "0"
        f.btnRetirar.PerformClick()
        Assert.Equal(vAntes, CInt(Le("Select Count(*) from pagamentos Where Caixa = '001'").Rows(0)(0)))

        f.txtRRetirada.Text = "30,00"
        f.txtRMotivo.Text = "Sangria teste"
        f.btnRetirar.PerformClick()
        Assert.Equal(-30D, CDec(Le("Select Valor from pagamentos Where Caixa = '001' and OrigemPagamento = 'Retirada' and SequenciaCaixa = @p0 Order by Id Desc", vSeq).Rows(0)(0)))
        Assert.Equal(vSaldo001 - 30D, SaldoCaixa("001"))
        Assert.Equal(vSaldo010 + 30D, SaldoCaixa("010"))

        f.btnASuprimento.PerformClick()
        f.txtSSuprimento.Text = "20,00"
        f.btnSuprimento.PerformClick()
        Assert.Equal(20D, CDec(Le("Select Valor from pagamentos Where Caixa = '001' and OrigemPagamento = 'Suprimento' Order by Id Desc").Rows(0)(0)))
        Assert.Equal(vSaldo001 - 10D, SaldoCaixa("001"))
        Assert.Equal(vSaldo010 + 10D, SaldoCaixa("010"))

        ' The session's detail prints with its total.
        f.btnADetalhado.PerformClick()
        f.btnImprimir.PerformClick()
        Using vDoc = PdfSharp.Pdf.IO.PdfReader.Open(IO.Path.Combine(App_Path(), "Relatorios", "Caixa", "PDF3-CaixaPagamentosDet.PDF"), PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Dim vTexto = vDoc.Pages.Cast(Of PdfSharp.Pdf.PdfPage).Select(Function(p) Text.Encoding.GetEncoding(1252).GetString(p.Contents.Elements.GetDictionary(0).Stream.UnfilteredValue))
            Assert.Contains("(" & f.LblTotalSeq.Text & ")", String.Concat(vTexto))
        End Using
        f.Close()
    End Sub

    ' Closing a session: an "Encerramento" of the counted cash in it and an "Abertura" of the
    ' change that starts the next one, which the later payments join.
    <Fact>
    Public Sub Caixa_Encerramento_AbreAProximaSequencia()
        TestDb.Inicia()
        SolviVo.My.MyProject.Forms.fCaixaPagamentos = Nothing
        Dim f = SolviVo.My.MyProject.Forms.fCaixaPagamentos
        Abre(f)
        f.btnASuprimento.PerformClick()
        f.txtSSuprimento.Text = "100,00"
        f.btnSuprimento.PerformClick()
        f.btnAFechamento.PerformClick()
        Dim vSeq As Integer = CInt(f.lblFecSequencia.Text)
        Dim vSistema As String = f.Label12.Text
        Dim vSaldo010 As Decimal = SaldoCaixa("010")

        f.txtValorFisico.Text = "abc"
        f.btnEncerrar.PerformClick()
        Assert.Equal(vSeq, cCaixa.UltimaSequenciaCaixa("001", vgADOComLoc))

        f.txtValorFisico.Text = vSistema
        f.txtTrocoIni.Text = "0,00"
        f.btnEncerrar.PerformClick()
        Assert.True(f.btnSetaOK.Visible)
        Assert.Equal(vSeq + 1, cCaixa.UltimaSequenciaCaixa("001", vgADOComLoc))
        Assert.Equal(1, CInt(Le("Select Count(*) from pagamentos Where Caixa = '001' and OrigemPagamento = 'Encerramento' and SequenciaCaixa = @p0", vSeq).Rows(0)(0)))
        Assert.Equal(0D, CDec(Le("Select Valor from pagamentos Where Caixa = '001' and OrigemPagamento = 'Abertura' and SequenciaCaixa = @p0", vSeq + 1).Rows(0)(0)))
        Assert.Equal(vSaldo010 + CDec(vSistema), SaldoCaixa("010"))
        Assert.Equal(CStr(vSeq + 1), f.lblSequencia.Text)
        f.Close()
    End Sub

    ' A transfer between two tills on the statement screen: the pair of statement entries and the
    ' balances of both, which Recalcular keeps; a transfer onto the same till, with no amount or
    ' with a negative one is refused.
    <Fact>
    Public Sub Demonstrativo_TransferenciaEntreCaixas()
        TestDb.Inicia()
        SolviVo.My.MyProject.Forms.fDemonstrativoCaixa = Nothing
        Dim f = SolviVo.My.MyProject.Forms.fDemonstrativoCaixa
        Abre(f)
        f.chkExclusoes.Checked = True
        f.btnRecalcular.PerformClick()
        Dim vSaldo001 As Decimal = SaldoCaixa("001")
        Dim vSaldo010 As Decimal = SaldoCaixa("010")
        f.btnAOutros.PerformClick()
        f.txtCaixaOrig.Text = "010"
        f.txtCaixaDest.Text = "010"
        f.Procura_Caixa(f.txtCaixaOrig, f.lblCaixaOrig, f.lblSaldoCaixOrig, , f.lblLojaOrigem)
        f.Procura_Caixa(f.txtCaixaDest, f.lblCaixaDest, f.lblSaldoCaixDest, , f.lblLojaDestino)
        f.txtTransfValor.Text = "15,00"
        f.btnTransferir.PerformClick()
        Assert.Equal(vSaldo010, SaldoCaixa("010"))

        f.txtCaixaDest.Text = "001"
        f.Procura_Caixa(f.txtCaixaDest, f.lblCaixaDest, f.lblSaldoCaixDest, , f.lblLojaDestino)
        For Each vValor In {"", "-15,00"}
            f.txtTransfValor.Text = vValor
            f.btnTransferir.PerformClick()
        Next
        Assert.Equal(vSaldo010, SaldoCaixa("010"))
        Assert.Equal(vSaldo001, SaldoCaixa("001"))

        f.txtTransfValor.Text = "15,00"
        f.txtTransfComp.Text = "Troco"
        f.btnTransferir.PerformClick()
        Assert.Equal(vSaldo010 - 15D, SaldoCaixa("010"))
        Assert.Equal(vSaldo001 + 15D, SaldoCaixa("001"))
        Dim vRef As String = Le("Select ID_Referencia from caixa_demonstrativo Where CodigoCaixa = '001' Order by Id Desc").Rows(0)(0)
        Assert.StartsWith("TF-", vRef)
        Assert.Equal(2, CInt(Le("Select Count(*) from caixa_demonstrativo Where ID_Referencia = @p0", vRef).Rows(0)(0)))
        Assert.Equal("", f.txtTransfComp.Text)
        f.Close()
        SolviVo.My.MyProject.Forms.fDemonstrativoCaixa = Nothing
        f = SolviVo.My.MyProject.Forms.fDemonstrativoCaixa
        Abre(f)
        f.chkExclusoes.Checked = True
        f.btnRecalcular.PerformClick()
        Assert.Equal(vSaldo010 - 15D, SaldoCaixa("010"))
        Assert.Equal(vSaldo001 + 15D, SaldoCaixa("001"))
        f.Close()
    End Sub

    ' A transfer whose destination till is gone by the time it is written (removed at another
    ' station after the look-up): nothing stays posted, and the origin keeps its balance.
    <Fact>
    Public Sub Demonstrativo_TransferenciaSemDestino_NadaFicaLancado()
        TestDb.Inicia()
        Le("Delete from caixas Where CodigoCaixa = '078'")
        Le("Insert into caixas (CodigoLoja, CodigoCaixa, Descricao, Valor) Values ('*', '078', 'Caixa Removido', 0)")
        SolviVo.My.MyProject.Forms.fDemonstrativoCaixa = Nothing
        Dim f = SolviVo.My.MyProject.Forms.fDemonstrativoCaixa
        Abre(f)
        Dim vSaldo010 As Decimal = SaldoCaixa("010")
        Dim vPagamentos As String = "Select Count(*) from pagamentos Where OrigemPagamento = 'Transferência' and Complemento like '%(Cx.078)%'"
        Dim vAntes As Integer = Le(vPagamentos).Rows(0)(0)
        Dim vSaida As String = "Select Count(*) from caixa_demonstrativo Where CodigoCaixa = '010' and Complemento like '-> (Cx.078)%'"
        Dim vSaidasAntes As Integer = Le(vSaida).Rows(0)(0)
        f.btnAOutros.PerformClick()
        f.txtCaixaOrig.Text = "010"
        f.txtCaixaDest.Text = "078"
        f.Procura_Caixa(f.txtCaixaOrig, f.lblCaixaOrig, f.lblSaldoCaixOrig, , f.lblLojaOrigem)
        f.Procura_Caixa(f.txtCaixaDest, f.lblCaixaDest, f.lblSaldoCaixDest, , f.lblLojaDestino)
        Le("Delete from caixas Where CodigoCaixa = '078'")
        f.txtTransfValor.Text = "15,00"
        f.btnTransferir.PerformClick()
        Assert.Equal(vSaldo010, SaldoCaixa("010"))
        Assert.Equal(vAntes, CInt(Le(vPagamentos).Rows(0)(0)))
        Assert.Equal(vSaidasAntes, CInt(Le(vSaida).Rows(0)(0)))
        f.Close()
    End Sub

    ' A manual expense on the safe: the paid payable, the cash payment and the statement entry with
    ' the balance, then the statement of that till lists it and prints.
    <Fact>
    Public Sub Demonstrativo_LancamentoManual_NoExtratoEImpresso()
        TestDb.Inicia()
        Cliente("000901", "Cliente Caixa")
        Dim vSaldo010 As Decimal = SaldoCaixa("010")
        SolviVo.My.MyProject.Forms.fDemonstrativoCaixa = Nothing
        Dim f = SolviVo.My.MyProject.Forms.fDemonstrativoCaixa
        Abre(f)
        f.btnIncluir.PerformClick()
        f.btnDesfazer.PerformClick()
        f.txtCodigoCliente.Text = "000901"
        f.Procura_ClienteId()
        f.cboTipoES.SelectedIndex = 1
        f.txtDocumentoAdd.Text = "NF-77"
        f.txtValorAdd.Text = "12,00"
        f.btnGravar.PerformClick()

        Assert.Equal(vSaldo010 - 12D, SaldoCaixa("010"))
        Dim vConta = Le("Select Id, TipoRP, Situacao from contas_rp Where NumeroDocumento = 'NF-77' Order by Id Desc")
        Assert.Equal("P", CStr(vConta.Rows(0)("TipoRP")))
        Assert.Equal("90", CStr(vConta.Rows(0)("Situacao")))
        Dim vRef As String = "CP-" & vConta.Rows(0)("Id").ToString
        Assert.Equal(-12D, CDec(Le("Select Valor from caixa_demonstrativo Where ID_Referencia = @p0 and CodigoCaixa = '010'", vRef).Rows(0)(0)))
        Assert.Equal(-12D, CDec(Le("Select Valor from pagamentos Where Id_Referencia = @p0", vRef).Rows(0)(0)))

        f.txtCaixa.Text = "010"
        f.Procura_Caixa(f.txtCaixa, f.lblCaixa, f.LblSaldoCx)
        f.btnADemonstrativo.PerformClick()
        Assert.Contains(f.grdCaixa.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("colIdReferencia").FormattedValue.ToString = vRef)
        Dim vPDF As String = IO.Path.Combine(App_Path(), "Relatorios", "Caixa", "PDF3-Demonstrativo.PDF")
        If IO.File.Exists(vPDF) Then IO.File.Delete(vPDF)
        f.btnImprimir.PerformClick()
        Assert.True(IO.File.Exists(vPDF))
        f.Close()
    End Sub

    ' A till code used by two stores: an entry posted to this store's till and then reversed
    ' leaves both stores' balances as they were.
    <Fact>
    Public Sub Caixa_EstornoDeMovimento_VoltaOSaldoDoCaixaDaLoja()
        TestDb.Inicia()
        Le("Delete from caixas Where CodigoCaixa = '077'")
        Le("Delete from caixa_demonstrativo Where ID_Referencia = 'TS-077'")
        Le("Insert into caixas (CodigoLoja, CodigoCaixa, Descricao, Valor) Values ('000002', '077', 'Caixa Outra Loja', 200)")
        Le("Insert into caixas (CodigoLoja, CodigoCaixa, Descricao, Valor) Values (@p0, '077', 'Caixa Loja', 100)", vgEmpresaCodigo)
        Dim vMov As New cCaixa.Movimento With {.Id_Referencia = "TS-077", .CodigoCaixa = "077", .TipoES = "E", .Valor = 50, .DataMovimento = Date.Now}
        Assert.True(cCaixa.LancaCaixaDemontrativo(vMov, vgADOComLoc))
        Assert.Equal(150D, CDec(Le("Select Valor from caixas Where CodigoCaixa = '077' and CodigoLoja = @p0", vgEmpresaCodigo).Rows(0)(0)))

        Assert.True(cCaixa.ExcluiCaixaDemontrativo(New cCaixa.Movimento With {.Id_Referencia = "TS-077"}, vgADOComLoc))
        Assert.Equal(100D, CDec(Le("Select Valor from caixas Where CodigoCaixa = '077' and CodigoLoja = @p0", vgEmpresaCodigo).Rows(0)(0)))
        Assert.Equal(200D, CDec(Le("Select Valor from caixas Where CodigoCaixa = '077' and CodigoLoja = '000002'").Rows(0)(0)))
    End Sub

    ' The payments query sums each form of payment over the period, leaving out pre-payments.
    <Fact>
    Public Sub PagamentosCons_ResumoSomaOPeriodo()
        TestDb.Inicia()
        SolviVo.My.MyProject.Forms.fPagamentosCons = Nothing
        Dim f = SolviVo.My.MyProject.Forms.fPagamentosCons
        Abre(f)
        f.cboFOrigemPag.SelectedIndex = 0
        f.txtSequencia.Text = ""
        f.btnAtualizar.PerformClick()
        Dim vTotal = Le("Select Sum(Valor) from pagamentos Where TipoES <> 'P' and DataMovimento >= @p0 and DataMovimento <= @p1",
                        f.dtPDataInicio.Value.Date, f.dtPDataFinal.Value.Date.AddDays(1).AddSeconds(-1)).Rows(0)(0)
        Assert.Equal(cFormat.Moeda(If(IsDBNull(vTotal), 0, vTotal), "", -1), f.lblTotResumo.Text)
        Assert.True(f.grdCaixaResumo.Rows.Count > 0)
        f.Close()
    End Sub

    ' Today's pre-sales on the till's body page, listed on arriving at Caixa.
    <Fact>
    Public Sub BodyCaixa_ListaAsPreVendasDoDia()
        TestDb.Inicia()
        vgADOComLoc.Comando_SQL("Insert into opinternac (CodigoTipoOp, DataOperacao, CodigoVendedor, CodigoCliente, NomeCliente, TotalLiquido, Situacao) Values ('PRE', Now(), '001', '000901', 'Cliente Caixa', 33.5, '1')")
        Dim vId As String = Le("Select Max(Id) from opinternac").Rows(0)(0).ToString
        vgADOComLoc.Comando_SQL("Insert into opinternai (Id_Referencia, CodigoProduto, CodigoVendedor, Subtotal) Values ('OPC-" & vId & "', '000001', '001', 33.5)")
        SolviVo.My.MyProject.Forms.fBodyCaixa = Nothing
        Dim p = SolviVo.My.MyProject.Forms.fPrincipal
        Abre(p)
        p.btnMCaixa.PerformClick()
        Dim f = SolviVo.My.MyProject.Forms.fBodyCaixa
        Assert.Contains(f.grdOperacoes.Rows.Cast(Of DataGridViewRow), Function(r) r.Cells("cId").FormattedValue.ToString = vId)
        f.Close()
    End Sub

    ' The Recargas menu opens its intake screen.
    <Fact>
    Public Sub Recargas_MenuAbreALancamento()
        TestDb.Inicia()
        Dim m = SolviVo.My.MyProject.Forms.ml_Recargas
        m.Show()
        m.btnLRecargas.PerformClick()
        Assert.True(SolviVo.My.MyProject.Forms.fRecargas.Visible)
        SolviVo.My.MyProject.Forms.fRecargas.Close()
        m.Close()
    End Sub

End Class
