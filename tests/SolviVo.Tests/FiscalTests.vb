Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports PdfSharp.Pdf
Imports PdfSharp.Pdf.IO

''' <summary>
''' Fiscal documents through the program's own forms (default instances) on MariaDB: fEmissaoNFe,
''' fConsultaEmissao and NFe_VeltaTia, sent to the SEFAZ relay stand-in (stubs/SefazRelay), which
''' the hosts file puts at ws1..ws4.example on this machine.
''' </summary>
Public Class FiscalTests

    Private Shared Function Le(vSQL As String, ParamArray vValores() As Object) As Object
        vgADOComLoc.OpenBD()
        Dim vCmd As New MySqlCommand(vSQL, vgADOComLoc.vADOComLoc)
        For i = 0 To vValores.Length - 1
            vCmd.Parameters.AddWithValue("@p" & i, vValores(i))
        Next
        Return vCmd.ExecuteScalar()
    End Function

    Private Shared Function Executa(vObj As Object, vMetodo As String, ParamArray vArgs() As Object) As Object
        Return vObj.GetType().GetMethod(vMetodo, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(vObj, vArgs)
    End Function

    Private Shared Sub Abre(f As Form)
        mForms.cForms.openChildForm(f)
        For i = 1 To 20
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Runs vAcao answering every message box with its first button (Yes or OK) and paying the
    ''' sale's payment screen in cash; returns the texts of the message boxes.
    ''' </summary>
    Private Shared Function Respondendo(vAcao As Action) As List(Of String)
        Dim vTextos As New List(Of String)
        Dim vTimer As New Timer With {.Interval = 200}
        AddHandler vTimer.Tick,
            Sub()
                For Each vForm As Form In Application.OpenForms.Cast(Of Form).ToList
                    If vForm.GetType.Name.Contains("MessageBox") Then
                        Dim vCampo As FieldInfo = vForm.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        vTextos.Add(If(IsNothing(vCampo), vForm.Text, CStr(vCampo.GetValue(vForm))))
                        vForm.Controls.OfType(Of Button).First.PerformClick()
                    ElseIf TypeOf vForm Is fPagamentos AndAlso vForm.Visible Then
                        Dim vPagamentos = CType(vForm, fPagamentos)
                        If vPagamentos.btnAutoFechar.Visible Then vPagamentos.btnAutoFechar.PerformClick() Else vPagamentos.btnConfirmaDin.PerformClick()
                    End If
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

    ''' <summary>
    ''' Starts the relay stand-in placed beside the program when nothing answers at ws1.example
    ''' (the hosts file puts ws1..ws4.example on this machine).
    ''' </summary>
    Private Shared Sub Relay()
        If Responde("ws1.example", 80) Then Return
        ' A relay of its own, with an empty record of what it authorised.
        Dim vInicio As New ProcessStartInfo("mono", """" & Funcoes.App_Path() & "/SefazRelay/SefazRelay.exe"" 80,81") With {.UseShellExecute = False}
        vInicio.EnvironmentVariables("SEFAZRELAY_DADOS") = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "SefazRelay-" & Date.Now.Ticks)
        Dim vRelay As Process = Process.Start(vInicio)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Not vRelay.HasExited Then vRelay.Kill()
        For i = 1 To 50
            If Responde("ws1.example", 80) Then Return
            Threading.Thread.Sleep(100)
        Next
    End Sub

    ' A relay left running keeps the documents of an earlier run, whose database started the
    ' numbers again: each run issues in a series of its own.
    Private Shared ReadOnly vSerie As String = Format(100 + CInt((Date.Now.Ticks \ 10000000) Mod 800), "000")

    ''' <summary>
    ''' A client with CPF and address (000951), one without CPF (000952), two products; the
    ''' series of this run for NF-e and NFC-e (the screens read it when they are made).
    ''' </summary>
    Private Shared Sub Cadastros()
        If mBDRaldevel.Config_VeltaTia2("NFe.Serie", "001", False, False) <> vSerie Then
            mBDRaldevel.Config_VeltaTia2("NFe.Serie", vSerie, False, True)
            mBDRaldevel.Config_VeltaTia2("NFCe.Serie", vSerie, True, True)
            SolviVo.My.MyProject.Forms.fEmissaoNFe = Nothing
            SolviVo.My.MyProject.Forms.fOperacoesInt = Nothing
        End If
        Le("Delete from clientes Where Codigo in ('000951', '000952') or Id in (951, 952)")
        Le("Insert into clientes (Id, Codigo, Nome, CPF, Endereco, Numero, Bairro, CEP, Municipio, CodigoMunicipio, UF, ContribuinteICMS, E_mail, Ativo) Values " &
           "(951, '000951', 'Cliente Fiscal', '529.982.247-25', 'Rua das Notas', '10', 'Centro', '60000-000', 'Fortaleza', '2304400', 'CE', '0', '', '1')," &
           "(952, '000952', 'Cliente Sem Documento', '', 'Rua Sem Nome', '1', 'Centro', '60000-000', 'Fortaleza', '2304400', 'CE', '0', '', '1')")
        Le("Delete from produtos Where CodigoProduto in ('995001', '995002') or Id in (995001, 995002)")
        Le("Insert into produtos (Id, CodigoProduto, CodigoBarras, Descricao, Unidade, TipoItem, Ativo, PrecoVenda, NCM_SH, CSOSN, EstQuantidade_000001) Values " &
           "(995001, '995001', '', 'Caneta Azul Fiscal', 'UN', '00', 1, 2.5, '96081000', '0102', 100)," &
           "(995002, '995002', '', 'Caderno Fiscal 96 Folhas', 'UN', '00', 1, 12.9, '48202000', '0102', 100)")
    End Sub

    Private Shared Sub Produto(f As fEmissaoNFe, vCodigo As String, vQuantidade As String)
        f.grdProdutos.CurrentCell = f.grdProdutos.Rows(f.grdProdutos.Rows.Count - 1).Cells("colbCodigoProduto")
        Dim vLinha As Integer = f.grdProdutos.CurrentRow.Index
        Executa(f, "Procura_Produto", vCodigo)
        f.grdProdutos.Rows(vLinha).Cells("colbQuantidade").Value = vQuantidade
        Executa(f, "Calcula_SubTotalItem", vLinha)
    End Sub



    ''' <summary>
    ''' A new NF-e of the test company to client 000951, as fEmissaoNFe starts one: a sale (TipoES 1)
    ''' or a return from the client (TipoES 0).
    ''' </summary>
    Private Shared Function NovaNFe(vTipoES As String) As NFe_VeltaTia
        Dim vNFe As New NFe_VeltaTia
        vNFe.vcEmpresaDados = vgEmpresaDados
        vNFe.NFeEmitente = vgEmpresaDados
        vNFe.NFeIDE.NumeroNFe = "+"
        vNFe.NFeIDE.SerieNFe = vSerie
        vNFe.NFeIDE.TipoDoc = "55"
        vNFe.NFeIDE.TipoES = vTipoES
        vNFe.NFeIDE.FinalidadeNFe = "1"
        vNFe.NFeIDE._CodigoOperacao = If(vTipoES = "0", "003", "001")
        vNFe.NFeIDE._DestinatarioId = "000951"
        vNFe.NFeDestinatario = New NFeDestinatario With {.CPF = "529.982.247-25", .Nome = "Cliente Fiscal", .Logradouro = "Rua das Notas", .Numero = "10",
                                                          .Bairro = "Centro", .Municipio = "Fortaleza", .CodigoMunicipio = "2304400", .UF = "CE", .CEP = "60000-000"}
        vNFe.NFeIDE.NaturezaOp = If(vTipoES = "0", "Devolução de Venda", "Venda de Mercadorias")
        vNFe.NFeIDE.DataHoraEmissao = CStr(Date.Now)
        Return vNFe
    End Function

    ' An NF-e of one notebook to client 000951, saved and not yet sent; vId takes its dfec Id.
    Private Shared Function CadernoGravado(ByRef vId As Integer) As NFe_VeltaTia
        Dim vNFe As NFe_VeltaTia = NovaNFe("1")
        vNFe.NFeProdutos.Add(New NFeProduto With {.CodigoProduto = "995002", .Descricao = "Caderno Fiscal 96 Folhas", .NCM = "48202000", .CST = "0102", .CFOP = "5102",
                                                 .Quantidade = "1", .ValorUnitario = "12,90", .ValorTotal = "12,90"})
        vNFe.NFeTotalizador.ValorTotalNota = "12,90"
        Assert.True(vNFe.Grava_DFe(vgADOComLoc, vId, "", False))
        Return vNFe
    End Function

    ''' <summary>
    ''' An NF-e of pens to client 000951, saved and authorised through NFe_VeltaTia as fEmissaoNFe
    ''' does it; an entry (a return from the client, TipoES 0) moves the stock itself. Returns its
    ''' dfec Id.
    ''' </summary>
    Private Shared Function Autorizada(vTipoES As String, vQuantidade As String) As Integer
        Dim vNFe As NFe_VeltaTia = NovaNFe(vTipoES)
        vNFe.NFeProdutos.Add(New NFeProduto With {.CodigoProduto = "995001", .Descricao = "Caneta Azul Fiscal", .NCM = "96081000", .CST = "0102", .CFOP = If(vTipoES = "0", "1202", "5102"),
                                                 .Quantidade = vQuantidade, .ValorUnitario = "2,50", .ValorTotal = CStr(CDbl(vQuantidade) * 2.5)})
        vNFe.NFeTotalizador.ValorTotalNota = CStr(CDbl(vQuantidade) * 2.5)
        Dim vId As Integer
        Assert.True(vNFe.Grava_DFe(vgADOComLoc, vId, "", vTipoES = "0"))
        Dim vMensagem As String = "", vXML As New XDocument
        Assert.True(vNFe.Gera_DFe_XML(Funcoes.App_Path() & "\PNXML\DFe.xml", vMensagem, vXML), vMensagem)
        vNFe.Conector.Envia_DFe(3)
        vNFe.Grava_AtualizacaoSefaz(vgADOComLoc)
        Return vId
    End Function

    Private Shared Function TextoPDF(vArquivo As String) As String
        Dim vTexto As New Text.StringBuilder
        Using vDoc As PdfDocument = PdfReader.Open(vArquivo, PdfDocumentOpenMode.Import)
            For Each vPagina As PdfPage In vDoc.Pages
                For i = 0 To vPagina.Contents.Elements.Count - 1
                    vTexto.Append(Text.Encoding.GetEncoding(1252).GetString(vPagina.Contents.Elements.GetDictionary(i).Stream.UnfilteredValue))
                Next
            Next
        End Using
        Return vTexto.ToString
    End Function

    Private Shared Function DigitoOK(vChave As String) As Boolean
        Dim vSoma As Integer = 0, vPeso As Integer = 2
        For i = 42 To 0 Step -1
            vSoma += CInt(vChave.Substring(i, 1)) * vPeso
            vPeso = If(vPeso = 9, 2, vPeso + 1)
        Next
        Return (If(11 - vSoma Mod 11 >= 10, 0, 11 - vSoma Mod 11)).ToString = vChave.Substring(43)
    End Function

    ' An NF-e of two products to a made-up client, 10% off: saved, numbered, authorised by the
    ' relay (whose totals must add up) and drawn on the DANFE with its products, totals and key.
    <Fact>
    Public Sub NFe_DoisProdutos_AutorizadaComDANFE()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim f = SolviVo.My.MyProject.Forms.fEmissaoNFe
        Abre(f)
        f.Limpa_Tela()
        f.txtCodigoCliente.Text = "000951"
        Executa(f, "Procura_DestinatarioCod")
        Produto(f, "995001", "4")
        Produto(f, "995002", "1")
        Assert.Equal("22,90", f.lblTotalLiquido.Text)
        Digita(f.txtDscntPrcnt, "10")
        Assert.Equal("20,61", f.lblTotalLiquido.Text)
        Dim vUltimo As Integer = CInt(Le("Select IfNull(Max(Id), 0) from dfec"))

        Dim vMensagens = Respondendo(Sub() f.btnImprimir.PerformClick())
        Assert.Empty(vMensagens.Skip(1))

        Dim vId As Integer = CInt(Le("Select Max(Id) from dfec Where TipoDFe = 'NFe' and ParticipanteId = '000951'"))
        Assert.True(vId > vUltimo)
        Assert.Equal("00", Le("Select Situacao from dfec Where Id = @p0", vId))
        Assert.Equal(2L, Le("Select Count(*) from dfei Where Id_Referencia = @p0", "DFE-" & vId))
        Dim vChave As String = Le("Select ChaveDFe from dfec Where Id = @p0", vId)
        Assert.Equal(44, vChave.Length)
        Assert.True(DigitoOK(vChave))

        Dim vNumero As String = Le("Select NumeroDFe from dfec Where Id = @p0", vId)
        Dim vDANFE = System.IO.Directory.GetFiles(Funcoes.App_Path() & "/PNConector/Conector/Arquivos", "NFe-" & vNumero & "-" & vSerie & ".pdf", System.IO.SearchOption.AllDirectories)
        Assert.Single(vDANFE)
        Dim vTexto As String = TextoPDF(vDANFE(0))
        ' The DANFE writes its text word by word.
        For Each vPalavra In {"Caneta", "Azul", "Caderno", "96", "Folhas", "2,50", "12,90", "22,90", "20,61"}
            Assert.Contains("(" & vPalavra & ")", vTexto)
        Next
        Assert.Contains("(" & vChave & ")", vTexto)
    End Sub

    ' Twelve products whose descriptions take two lines each fill 24 lines, more than the first
    ' page's 23 only with the last product: the DANFE is one page.
    <Fact>
    Public Sub NFe_DozeProdutosDeDuasLinhas_DANFEDeUmaPagina()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim vNFe As NFe_VeltaTia = NovaNFe("1")
        For i = 1 To 12
            vNFe.NFeProdutos.Add(New NFeProduto With {.CodigoProduto = "995002", .Descricao = "Caderno Fiscal 96 Folhas Capa Dura Espiral Sortido " & i, .NCM = "48202000",
                                                     .CST = "0102", .CFOP = "5102", .Quantidade = "1", .ValorUnitario = "12,90", .ValorTotal = "12,90"})
        Next
        vNFe.NFeTotalizador.ValorTotalNota = "154,80"
        Dim vId As Integer
        Assert.True(vNFe.Grava_DFe(vgADOComLoc, vId, "", False))
        Dim vMensagem As String = "", vXML As New XDocument
        Assert.True(vNFe.Gera_DFe_XML(Funcoes.App_Path() & "\PNXML\DFe.xml", vMensagem, vXML), vMensagem)
        vNFe.Conector.Envia_DFe(3)
        Assert.Equal("100", vNFe.Conector.Retorno_Situacao_Codigo)

        vNFe.LeiaXML()
        vNFe.GeraNFePDF2(Funcoes.App_Path() & "\Relatorios\Fiscal\Nfe-M1.pdf")
        Using vDoc As PdfDocument = PdfReader.Open(vNFe.Conector.Path_DocumentoPDF, PdfDocumentOpenMode.Import)
            Assert.Equal(1, vDoc.PageCount)
        End Using
    End Sub

    ' A client without CPF/CNPJ, and a document without products, are refused before anything is
    ' saved or sent.
    <Fact>
    Public Sub NFe_SemCPFOuSemProdutos_Recusada()
        TestDb.Inicia()
        Cadastros()
        Dim f = SolviVo.My.MyProject.Forms.fEmissaoNFe
        Abre(f)
        Dim vAntes As Long = Le("Select Count(*) from dfec")

        f.Limpa_Tela()
        f.txtCodigoCliente.Text = "000952"
        Executa(f, "Procura_DestinatarioCod")
        Produto(f, "995001", "1")
        Dim vMensagens = Respondendo(Sub() f.btnImprimir.PerformClick())
        Assert.Contains(vMensagens, Function(m) m.Contains("Destinatário sem CPF/CNPJ válido."))

        f.Limpa_Tela()
        f.txtCodigoCliente.Text = "000951"
        Executa(f, "Procura_DestinatarioCod")
        vMensagens = Respondendo(Sub() f.btnImprimir.PerformClick())
        Assert.Contains(vMensagens, Function(m) m.Contains("DF-e sem produtos."))

        Assert.Equal(vAntes, Le("Select Count(*) from dfec"))
    End Sub

    ' The DF-e list shows the document; its status at SEFAZ is consulted, then it is cancelled:
    ' the entry it made in the stock goes out again.
    <Fact>
    Public Sub ConsultaEmissao_ConsultaECancela_EstornaAEntrada()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim vId As Integer = Autorizada("0", "3")
        Assert.Equal(103D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '995001'")))
        Le("Update dfec Set Situacao = null Where Id = @p0", vId)
        Dim vNumero As String = Le("Select NumeroDFe from dfec Where Id = @p0", vId)

        Dim f = SolviVo.My.MyProject.Forms.fConsultaEmissao
        Abre(f)
        f.txtNumDFe.Text = vNumero
        f.btnAtualizar.PerformClick()
        Dim vLinha = f.grdEmissao.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("coleId").FormattedValue.ToString = vId.ToString)
        f.grdEmissao.CurrentCell = vLinha.Cells("coleNumeroDFe")

        f.btnSituacao.PerformClick()
        Assert.Equal("00", Le("Select Situacao from dfec Where Id = @p0", vId))
        Assert.Equal("100", Le("Select CodigoRetornoSEFAZ from dfec Where Id = @p0", vId))

        ' Listed again, the authorised row can be cancelled.
        f.btnAtualizar.PerformClick()
        f.grdEmissao.CurrentCell = f.grdEmissao.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("coleId").FormattedValue.ToString = vId.ToString).Cells("coleNumeroDFe")
        Assert.True(f.btnCancelar.Enabled)
        Respondendo(Sub() f.btnCancelar.PerformClick())
        Assert.Equal("02", Le("Select Situacao from dfec Where Id = @p0", vId))
        Assert.Equal(100D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '995001'")))

        f.btnSituacao.PerformClick()
        Assert.Equal("101", Le("Select CodigoRetornoSEFAZ from dfec Where Id = @p0", vId))
    End Sub

    ' A sale's NF-e moved no stock: the technician (user 000, the only one who sees the button)
    ' posts its exit with "Check Estoque", once however often it is pressed.
    <Fact>
    Public Sub ConsultaEmissao_CheckEstoque_LancaSaidaQueFalta()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim vVenda As Integer = Autorizada("1", "2")
        Le("Insert into usuarios (Codigo, Nome, Senha, Grupo, Ativo) Select '000', 'Tecnico', Senha, Grupo, '1' From usuarios Where Codigo = '001' and Not Exists (Select 1 From usuarios Where Codigo = '000')")
        Dim vAdmin = MUsuarios.vgUsuario
        MUsuarios.vgUsuario = cUsuario.LoginCodigo("000", TestDb.AdminSenha, vgADOComLoc)
        SolviVo.My.MyProject.Forms.fConsultaEmissao = Nothing
        Try
            Dim f = SolviVo.My.MyProject.Forms.fConsultaEmissao
            Abre(f)
            f.txtNumDFe.Text = Le("Select NumeroDFe from dfec Where Id = @p0", vVenda)
            f.btnAtualizar.PerformClick()
            f.grdEmissao.CurrentCell = f.grdEmissao.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("coleId").FormattedValue.ToString = vVenda.ToString).Cells("coleNumeroDFe")
            f.btnAMovEst.PerformClick()
            f.btnAMovEst.PerformClick()
            f.Close()
        Finally
            MUsuarios.vgUsuario = vAdmin
        End Try
        Assert.Equal(98D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '995001'")))
    End Sub

    ' An NFC-e from the sale screen: the sale is saved and paid, the NFC-e authorised and its roll
    ' receipt drawn with the products and the QR code; past 12 items, in the long layout, with an
    ' item's price and discount of a thousand or more.
    <Fact>
    Public Sub NFCe_DaVenda_AutorizadaComCupom()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim f = SolviVo.My.MyProject.Forms.fOperacoesInt
        Abre(f)
        f.btnAVender.PerformClick()
        Assert.Equal("NFC-e", f.btnImprimir.Text)
        Digita(f.txtVendedor, "1")
        DigitaCelula(f.grdProdutos, 0, "colbCodigoProduto", "995001")
        DigitaCelula(f.grdProdutos, 1, "colbCodigoProduto", "995002")
        DigitaCelula(f.grdProdutos, 1, "colbValorUnitario", "12.900,00")
        DigitaCelula(f.grdProdutos, 1, "colbDesconto", "10")
        For i = 2 To 12
            DigitaCelula(f.grdProdutos, i, "colbCodigoProduto", "995001")
        Next
        Dim vUltimo As Integer = CInt(Le("Select IfNull(Max(Id), 0) from dfec"))

        Dim vMensagens = Respondendo(Sub() f.btnImprimir.PerformClick())

        Dim vId As Integer = CInt(Le("Select IfNull(Max(Id), 0) from dfec Where TipoDFe = 'NFCe'"))
        Assert.True(vId > vUltimo, String.Join(" / ", vMensagens))
        Assert.Equal("00", Le("Select Situacao from dfec Where Id = @p0", vId))
        Assert.StartsWith("OPC-", CStr(Le("Select Id_Referencia from dfec Where Id = @p0", vId)))
        Dim vChave As String = Le("Select ChaveDFe from dfec Where Id = @p0", vId)
        Assert.Equal("65", vChave.Substring(20, 2))
        Assert.True(DigitoOK(vChave))

        Dim vNumero As String = Le("Select NumeroDFe from dfec Where Id = @p0", vId)
        Dim vCupom = System.IO.Directory.GetFiles(Funcoes.App_Path() & "/PNConector/Conector/Arquivos", "NFCe-" & vNumero & "-" & vSerie & ".pdf", System.IO.SearchOption.AllDirectories)
        Assert.Single(vCupom)
        Dim vTexto As String = TextoPDF(vCupom(0))
        For Each vPalavra In {"Caneta", "Caderno", "12.900,00", "1.290,00", "11.610,00", "11.640,00"}
            Assert.Contains(vPalavra, vTexto)
        Next
        Assert.Contains("/Subtype/Image", System.IO.File.ReadAllText(vCupom(0), Text.Encoding.GetEncoding(1252)))
    End Sub

    ' A supplier's authorised NF-e read back for a purchase: issuer, items with their taxes,
    ' instalments, key and protocol.
    <Fact>
    Public Sub LeiaXML_NFeDeFornecedor()
        Dim vArquivo As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "fornecedor-nfe.xml")
        System.IO.File.WriteAllText(vArquivo,
            "<?xml version=""1.0"" encoding=""UTF-8""?><nfeProc xmlns=""http://www.portalfiscal.inf.br/nfe"" versao=""4.00""><NFe xmlns=""http://www.portalfiscal.inf.br/nfe"">" &
            "<infNFe Id=""NFe43261299888777000160550010000012341000012348"" versao=""4.00""><ide><cUF>43</cUF><cNF>00001234</cNF><natOp>Venda</natOp><mod>55</mod><serie>1</serie><nNF>1234</nNF>" &
            "<dhEmi>2026-12-10T09:30:00-03:00</dhEmi><dhSaiEnt>2026-12-10T09:30:00-03:00</dhSaiEnt><tpNF>1</tpNF><idDest>2</idDest><cMunFG>4314902</cMunFG><tpImp>1</tpImp><tpEmis>1</tpEmis><cDV>8</cDV><tpAmb>1</tpAmb><finNFe>1</finNFe></ide>" &
            "<emit><CNPJ>99888777000160</CNPJ><xNome>Fornecedor Sul Ltda</xNome><enderEmit><xLgr>Av. Ipiranga</xLgr><nro>500</nro><xBairro>Azenha</xBairro><cMun>4314902</cMun><xMun>Porto Alegre</xMun><UF>RS</UF><CEP>90160000</CEP></enderEmit><IE>0960000001</IE><CRT>3</CRT></emit>" &
            "<dest><CNPJ>11222333000181</CNPJ><xNome>Empresa Modelo Ltda</xNome><IE>ISENTO</IE></dest>" &
            "<det nItem=""1""><prod><cProd>A-10</cProd><cEAN>SEM GTIN</cEAN><xProd>Papel A4</xProd><NCM>48025610</NCM><CFOP>6102</CFOP><uCom>CX</uCom><qCom>1.5000</qCom><vUnCom>100.0000000000</vUnCom><vProd>150.00</vProd><indTot>1</indTot></prod>" &
            "<imposto><ICMS><ICMS00><orig>0</orig><CST>00</CST><modBC>3</modBC><vBC>150.00</vBC><pICMS>12.0000</pICMS><vICMS>18.00</vICMS></ICMS00></ICMS><IPI><cEnq>999</cEnq><IPITrib><CST>50</CST><vBC>150.00</vBC><pIPI>5.0000</pIPI><vIPI>7.50</vIPI></IPITrib></IPI></imposto></det>" &
            "<total><ICMSTot><vBC>150.00</vBC><vICMS>18.00</vICMS><vICMSDeson>0.00</vICMSDeson><vFCP>0.00</vFCP><vBCST>0.00</vBCST><vST>0.00</vST><vFCPST>0.00</vFCPST><vFCPSTRet>0.00</vFCPSTRet><vProd>150.00</vProd><vFrete>0.00</vFrete><vSeg>0.00</vSeg><vDesc>0.00</vDesc><vII>0.00</vII><vIPI>7.50</vIPI><vIPIDevol>0.00</vIPIDevol><vPIS>0.00</vPIS><vCOFINS>0.00</vCOFINS><vOutro>0.00</vOutro><vNF>157.50</vNF></ICMSTot></total>" &
            "<transp><modFrete>0</modFrete></transp><cobr><fat><nFat>1234</nFat><vOrig>157.50</vOrig><vLiq>157.50</vLiq></fat><dup><nDup>001</nDup><dVenc>2027-01-10</dVenc><vDup>157.50</vDup></dup></cobr>" &
            "<pag><detPag><indPag>1</indPag><tPag>15</tPag><vPag>157.50</vPag></detPag></pag></infNFe></NFe>" &
            "<protNFe versao=""4.00""><infProt><tpAmb>1</tpAmb><verAplic>RS</verAplic><chNFe>43261299888777000160550010000012341000012348</chNFe><dhRecbto>2026-12-10T09:31:00-03:00</dhRecbto><nProt>143260000012345</nProt><cStat>100</cStat><xMotivo>Autorizado o uso da NF-e</xMotivo></infProt></protNFe></nfeProc>")

        Dim vNFe As New NFe_VeltaTia
        Assert.True(vNFe.LeiaXML(vArquivo))
        Assert.Equal("Fornecedor Sul Ltda", vNFe.NFeEmitente.Nome)
        Assert.Equal("001234", vNFe.NFeIDE.NumeroNFe)
        Assert.Equal("43261299888777000160550010000012341000012348", vNFe.NFeIDE.ChaveDocumento)
        Assert.Equal("143260000012345", vNFe.NFeIDE.NumeroProtocolo)
        Assert.Equal(1, vNFe.NFeProdutos.Count)
        Assert.Equal("1,500", vNFe.NFeProdutos(0).Quantidade)
        Assert.Equal("000", vNFe.NFeProdutos(0).CST)
        Assert.Equal("18,00", vNFe.NFeProdutos(0).ICMS_Normal_ValorICMS)
        Assert.Equal("7,50", vNFe.NFeProdutos(0).ValorIPI)
        Assert.Equal("157,50", vNFe.NFeTotalizador.ValorTotalNota)
        Assert.Equal("10/01/2027", vNFe.NFeDuplicatas(0).DataVenc)
        Assert.Equal("Boleto bancário", vNFe.NFePagamentos(0).DescricaoPagamento)
    End Sub

    ' A return from the DF-e list: the sold NF-e opens on the NF-e screen as operation 003 with its
    ' key referenced; the entry NF-e is authorised, puts the goods back in stock and prints the
    ' client's credit voucher.
    <Fact>
    Public Sub Devolucao_DaLista_EntradaComValeCredito()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim vVenda As Integer = Autorizada("1", "2")
        Dim vChaveVenda As String = Le("Select ChaveDFe from dfec Where Id = @p0", vVenda)
        Dim vVale As String = Funcoes.App_Path() & "/Relatorios/Operacoes/PDF3-ValeCredito48.PDF"
        If System.IO.File.Exists(vVale) Then System.IO.File.Delete(vVale)
        ' The pens pay ICMS on their whole value (CSOSN 0101, full base).
        Le("Update produtos Set TipoItem = '04', CSOSN = '0101', idICMS = 1 Where CodigoProduto = '995001'")

        Dim fLista = SolviVo.My.MyProject.Forms.fConsultaEmissao
        Abre(fLista)
        fLista.txtNumDFe.Text = Le("Select NumeroDFe from dfec Where Id = @p0", vVenda)
        fLista.btnAtualizar.PerformClick()
        fLista.grdEmissao.CurrentCell = fLista.grdEmissao.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("coleId").FormattedValue.ToString = vVenda.ToString).Cells("coleNumeroDFe")
        fLista.btnEstorno.PerformClick()

        Dim f = SolviVo.My.MyProject.Forms.fEmissaoNFe
        Assert.Equal("003", f.txtOpFiscal.Text)
        Assert.Equal("000951", f.txtCodigoCliente.Text)
        Assert.Equal("5,00", f.lblTotalLiquido.Text)
        ' The ICMS base is that of the two pens returned.
        Assert.Equal("5,00", f.grdProdutos.Rows(0).Cells("colbBaseICMS").FormattedValue)
        Respondendo(Sub() f.btnImprimir.PerformClick())

        Dim vId As Integer = CInt(Le("Select Max(Id) from dfec"))
        Assert.True(vId > vVenda)
        Assert.Equal("00", Le("Select Situacao from dfec Where Id = @p0", vId))
        Assert.Equal("E", Le("Select TipoES from dfec Where Id = @p0", vId))
        Assert.Equal("4", Le("Select FinalidadeDFe from dfec Where Id = @p0", vId))
        Assert.Equal(vChaveVenda, Le("Select ReferenciamentoChave from dfec Where Id = @p0", vId))
        Assert.Equal(102D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '995001'")))
        Assert.True(System.IO.File.Exists(vVale))
    End Sub

    ' A document that was saved but not sent (NT) is retransmitted from the DF-e list and
    ' authorised with the same key.
    <Fact>
    Public Sub ConsultaEmissao_RetransmiteNaoTransmitida()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim vId As Integer
        Dim vNFe As NFe_VeltaTia = CadernoGravado(vId)
        Le("Update dfec Set Situacao = 'NT' Where Id = @p0", vId)

        Dim f = SolviVo.My.MyProject.Forms.fConsultaEmissao
        Abre(f)
        f.txtNumDFe.Text = vNFe.NFeIDE.NumeroNFe
        f.btnAtualizar.PerformClick()
        f.grdEmissao.CurrentCell = f.grdEmissao.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("coleId").FormattedValue.ToString = vId.ToString).Cells("coleNumeroDFe")
        Assert.True(f.btnRetransmitir.Enabled)
        f.btnRetransmitir.PerformClick()

        Assert.Equal("00", Le("Select Situacao from dfec Where Id = @p0", vId))
        Assert.Equal(vNFe.NFeIDE.ChaveDocumento, Le("Select ChaveDFe from dfec Where Id = @p0", vId))
    End Sub

    ' A day with no document leaves the DF-e list and its groups empty: "2ª Via" and the groups'
    ' "Produtos" then do nothing.
    <Fact>
    Public Sub ConsultaEmissao_ListaVazia_BotoesSemLinha()
        TestDb.Inicia()
        Dim f = SolviVo.My.MyProject.Forms.fConsultaEmissao
        Abre(f)
        Try
            f.dtEDataInicio.Value = New Date(2000, 1, 3)
            f.dtEDataFinal.Value = New Date(2000, 1, 3)
            f.btnAtualizar.PerformClick()
            Assert.Equal(0, f.grdEmissao.Rows.Count)
            f.btnSegundaVia.PerformClick()
            f.btnAGrupos.PerformClick()
            Assert.Equal(0, f.grdGrupos.Rows.Count)
            f.btnProdutosGp.PerformClick()
        Finally
            ' The other tests list today's documents on a new list.
            f.Close()
        End Try
    End Sub

    ' An NF-e sent again after its authorisation gets the duplicate reply (204) with its key, and
    ' that note is retrieved from the relay.
    <Fact>
    Public Sub NFe_Duplicada_Resgatada()
        TestDb.Inicia()
        Relay()
        Cadastros()
        Dim vId As Integer
        Dim vNFe As NFe_VeltaTia = CadernoGravado(vId)
        Dim f = SolviVo.My.MyProject.Forms.fEmissaoNFe
        Abre(f)
        f.Limpa_Tela()
        Executa(f, "Imprime_NFe", vNFe)
        Assert.Equal("100", vNFe.Conector.Retorno_Situacao_Codigo)

        Executa(f, "Imprime_NFe", vNFe)
        Assert.Equal("204", vNFe.Conector.Retorno_Situacao_Codigo)
        Assert.Equal("01", vNFe.Conector.Retorno_WS_Codigo)
    End Sub

    ' A product whose ICMS base is 60% of its value (CST 20, normal regime): the grid shows the
    ' base value and the note carries the base percentage (dfei, pRedBC).
    <Fact>
    Public Sub NFe_BaseReduzida_PercentualDaBaseNaNota()
        TestDb.Inicia()
        Cadastros()
        Le("Delete from tributacaoicms Where Id = 9951")
        Le("Insert into tributacaoicms (Id, DescricaoICMS, cstICMS, BaseICMSTrib, PercICMSTrib) Values (9951, 'Base reduzida', '020', 60, 18)")
        Le("Update produtos Set PrecoVenda = 200, idicms = 9951 Where CodigoProduto = '995002'")
        Dim vCRT As String = vgEmpresaDados.CRT
        vgEmpresaDados.CRT = "3"
        Try
            Dim f = SolviVo.My.MyProject.Forms.fEmissaoNFe
            Abre(f)
            f.Limpa_Tela()
            f.txtCodigoCliente.Text = "000951"
            Executa(f, "Procura_DestinatarioCod")
            Produto(f, "995002", "1")
            Assert.Equal("120,00", f.grdProdutos.Rows(0).Cells("colbBaseICMS").FormattedValue)
            Dim vNFe As NFe_VeltaTia = Executa(f, "DFe_PreencheDados")
            Assert.Equal(60.0, CDbl(vNFe.NFeProdutos(0).ICMS_Normal_BasePerc))
            Assert.Equal("120,00", vNFe.NFeProdutos(0).ICMS_Normal_BaseValor)
            Assert.Equal("21,60", vNFe.NFeProdutos(0).ICMS_Normal_ValorICMS)
        Finally
            vgEmpresaDados.CRT = vCRT
        End Try
    End Sub

    ''' <summary>
    ''' An NFS-e of the test company with vServicos services of 1.234,00 at 5% ISS, drawn by
    ''' GeraNFSePDF; returns the text of its PDF.
    ''' </summary>
    Private Shared Function NFSe(vServicos As Integer) As String
        Dim vNFSe As New NFe_VeltaTia
        vNFSe.NFeEmitente = New NFeEmitente With {.CNPJ = "11.222.333/0001-81", .Nome = "Empresa Modelo Ltda", .Municipio = "Fortaleza", .UF = "CE", .ISSQNPercentual = 5}
        vNFSe.NFeDestinatario = New NFeDestinatario With {.CPF = "529.982.247-25", .Nome = "Cliente Fiscal", .Municipio = "Fortaleza", .UF = "CE"}
        vNFSe.NFeIDE.RPSNumero = "42"
        vNFSe.NFeIDE.RPSSerie = "1"
        vNFSe.NFeIDE.DataHoraEmissao = "2026-12-10T09:30:00"
        For i = 1 To vServicos
            vNFSe.NFeServicos.Add(New NFeServico With {.ValorServico = 1234, .CodigoServicoMun = "0107", .CNAE = "6209100", .Descricao = "Suporte" & i, .DescricaoComplemento = "Mensal" & i})
        Next
        Assert.True(vNFSe.Valide_NFSe(vNFSe))
        vNFSe.Conector.Path_DocumentoPDF = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "NFSe-" & vServicos & ".pdf")
        vNFSe.GeraNFSePDF()
        Return TextoPDF(vNFSe.Conector.Path_DocumentoPDF)
    End Function

    ' The ISS of a service note without retention shows under "ISS", and nothing under "ISS Retido".
    <Fact>
    Public Sub NFSe_ISSNaColunaDoISS()
        Dim vTexto As String = NFSe(1)
        Assert.Contains("(61,70)", vTexto)
    End Sub

    ' The height above the page's foot at which the PDF's text writes vPalavra.
    Private Shared Function Altura(vTexto As String, vPalavra As String) As Double
        Dim vY As Double = 0
        For Each vLinha In vTexto.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim vPartes = vLinha.Trim.Split(" "c)
            If vPartes.Last = "BT" Then vY = 0
            If vPartes.Last = "Td" Then vY += Double.Parse(vPartes(1), Globalization.CultureInfo.InvariantCulture)
            If vLinha.Trim = "(" & vPalavra & ") Tj" Then Return vY
        Next
        Throw New Xunit.Sdk.XunitException(vPalavra & " não está no PDF")
    End Function

    ' Four services, and sixteen: each list stays above the rule that closes its section (430 and
    ' 622 points from the top of an 842-point page).
    <Fact>
    Public Sub NFSe_MuitosServicos_DentroDasSecoes()
        Assert.True(Altura(NFSe(4), "Suporte4") > 842 - 430)
        Dim vTexto As String = NFSe(16)
        Assert.True(Altura(vTexto, "Suporte16") > 842 - 430)
        Assert.True(Altura(vTexto, "Mensal16") > 842 - 622)
    End Sub

    ' The next number is set for series 2 and for series 3 of a store: each series keeps a row
    ' of its own.
    <Fact>
    Public Sub SetProximoNumero_UmaLinhaPorSerie()
        TestDb.Inicia()
        Le("Delete from dfec Where CodigoLoja = '00.000.000/0001-91'")
        Dim vNFe As New NFe_VeltaTia
        Assert.True(vNFe.SetProximoNumero(vgADOComLoc, "00.000.000/0001-91", "55", "000100", "002"))
        Assert.True(vNFe.SetProximoNumero(vgADOComLoc, "00.000.000/0001-91", "55", "000100", "003"))
        Assert.Equal(1L, Le("Select Count(*) from dfec Where CodigoLoja = '00.000.000/0001-91' and SerieDFe = '002' and NumeroDFe = '000100'"))
        Assert.Equal(1L, Le("Select Count(*) from dfec Where CodigoLoja = '00.000.000/0001-91' and SerieDFe = '003' and NumeroDFe = '000100'"))
    End Sub

    ' An access key typed as printed, in groups of four digits, is read by its digits.
    <Fact>
    Public Sub QuebraChave_ComoImpressa()
        Dim vChave As String = "4326 1299 8887 7700 0160 5500 1000 0012 3410 0001 2348"
        Dim vNFe As NFe_VeltaTia = NFe_VeltaTia.DFe_Quebra_Chaxxxxve(vChave)
        Assert.Equal("99888777000160", vNFe.NFeEmitente.CNPJ)
        Assert.Equal("001", vNFe.NFeIDE.SerieNFe)
        Assert.Equal("000001234", vNFe.NFeIDE.NumeroNFe)
        Assert.Equal("00001234", vNFe.NFeIDE.CodigoNF)
        Assert.EndsWith("\Arqs\99888777000160\NFe\202612\NFe\43261299888777000160550010000012341000012348-nfe.xml", vNFe.Path_ACBr)
        vNFe = New NFe_VeltaTia
        NFe_VeltaTia.DFe_Quebra_Chavxxxxe(vNFe, vChave.Replace(" ", "."))
        Assert.Equal("99888777000160", vNFe.NFeEmitente.CNPJ)
        Assert.Equal("000001234", vNFe.NFeIDE.NumeroNFe)
    End Sub

End Class
