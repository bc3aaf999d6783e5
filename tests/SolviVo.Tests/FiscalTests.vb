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
    ''' Starts the relay stand-in placed beside the program when nothing answers at ws1.example.
    ''' </summary>
    Private Shared Sub Relay()
        If Responde() Then Return
        Process.Start(New ProcessStartInfo("mono", """" & Funcoes.App_Path() & "/SefazRelay/SefazRelay.exe"" 80,81") With {.UseShellExecute = False})
        For i = 1 To 50
            If Responde() Then Return
            Threading.Thread.Sleep(100)
        Next
    End Sub
    Private Shared Function Responde() As Boolean
        Try
            Using vTcp As New Net.Sockets.TcpClient("ws1.example", 80)
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A client with CPF and address (000951), one without CPF (000952), two products.
    ''' </summary>
    Private Shared Sub Cadastros()
        Le("Delete from clientes Where Codigo in ('000951', '000952') or Id in (951, 952)")
        Le("Insert into clientes (Id, Codigo, Nome, CPF, Endereco, Numero, Bairro, CEP, Municipio, CodigoMunicipio, UF, ContribuinteICMS, E_mail, Ativo) Values " &
           "(951, '000951', 'Cliente Fiscal', '529.982.247-25', 'Rua das Notas', '10', 'Centro', '60000-000', 'Fortaleza', '2304400', 'CE', 'False', '', '1')," &
           "(952, '000952', 'Cliente Sem Documento', '', 'Rua Sem Nome', '1', 'Centro', '60000-000', 'Fortaleza', '2304400', 'CE', 'False', '', '1')")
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

    ''' <summary>
    ''' An entry NF-e (a return from the client, TipoES 0) that moves the stock itself, saved and
    ''' authorised through NFe_VeltaTia as fEmissaoNFe does it; returns its dfec Id.
    ''' </summary>
    Private Shared Function EntradaAutorizada(vQuantidade As String) As Integer
        Dim vNFe As New NFe_VeltaTia
        vNFe.vcEmpresaDados = vgEmpresaDados
        vNFe.NFeEmitente = vgEmpresaDados
        vNFe.NFeIDE.NumeroNFe = "+"
        vNFe.NFeIDE.SerieNFe = "001"
        vNFe.NFeIDE.TipoDoc = "55"
        vNFe.NFeIDE.TipoES = "0"
        vNFe.NFeIDE.FinalidadeNFe = "1"
        vNFe.NFeIDE._CodigoOperacao = "003"
        vNFe.NFeIDE._DestinatarioId = "000951"
        vNFe.NFeIDE.NaturezaOp = "Devolução de Venda"
        vNFe.NFeIDE.DataHoraEmissao = CStr(Date.Now)
        vNFe.NFeDestinatario = New NFeDestinatario With {.CPF = "529.982.247-25", .Nome = "Cliente Fiscal", .Logradouro = "Rua das Notas", .Numero = "10",
                                                          .Bairro = "Centro", .Municipio = "Fortaleza", .CodigoMunicipio = "2304400", .UF = "CE", .CEP = "60000-000"}
        vNFe.NFeProdutos.Add(New NFeProduto With {.CodigoProduto = "995001", .Descricao = "Caneta Azul Fiscal", .NCM = "96081000", .CST = "0102", .CFOP = "1202",
                                                 .Quantidade = vQuantidade, .ValorUnitario = "2,50", .ValorTotal = CStr(CDbl(vQuantidade) * 2.5)})
        vNFe.NFeTotalizador.ValorTotalNota = CStr(CDbl(vQuantidade) * 2.5)
        Dim vId As Integer
        Assert.True(vNFe.Grava_DFe(vgADOComLoc, vId, "", True))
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

    ' An NF-e of two products to a made-up client: saved, numbered, authorised by the relay and
    ' drawn on the DANFE with its products, total and access key.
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
        Dim vDANFE = System.IO.Directory.GetFiles(Funcoes.App_Path() & "/PNConector/Conector/Arquivos", "NFe-" & vNumero & "-*.pdf", System.IO.SearchOption.AllDirectories)
        Assert.Single(vDANFE)
        Dim vTexto As String = TextoPDF(vDANFE(0))
        ' The DANFE writes its text word by word.
        For Each vPalavra In {"Caneta", "Azul", "Caderno", "96", "Folhas", "2,50", "12,90", "22,90"}
            Assert.Contains("(" & vPalavra & ")", vTexto)
        Next
        Assert.Contains("(" & vChave & ")", vTexto)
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
        Dim vId As Integer = EntradaAutorizada("3")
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

        Respondendo(Sub() f.btnCancelar.PerformClick())
        Assert.Equal("02", Le("Select Situacao from dfec Where Id = @p0", vId))
        Assert.Equal(100D, CDec(Le("Select EstQuantidade_000001 from produtos Where CodigoProduto = '995001'")))

        f.btnSituacao.PerformClick()
        Assert.Equal("101", Le("Select CodigoRetornoSEFAZ from dfec Where Id = @p0", vId))
    End Sub

End Class
