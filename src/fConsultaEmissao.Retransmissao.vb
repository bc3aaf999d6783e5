' Retransmits, reloads and reports on the electronic fiscal documents (DF-e) listed in the
' emission grid. A retransmit starts in btnRetransmitir_Click, which checks the selected row, then
' DFe_Retransmite loads the document by its id, validates it, writes its XML, sends it through the
' document's connector and saves the response. DFe_LeBancoDadosxx builds a document object
' directly from the dfec, dfei and dfeVol tables and finishes with PreencheCFOP. Other handlers
' post stock movements, total sales by product group, look up a company location and open a second
' copy. Every query goes through vlADOCom, whose vIDNew flag is True when the last lookup found
' nothing, and text is quoted with SQLTexto.
Imports System.Data.SqlClient
Imports mForms.cCombobox

Imports System.Xml

Imports System.IO


Imports mForms
Imports mFuncoes
Imports mDocumentosEletronicos


Partial Public Class fConsultaEmissao
    Inherits Form

    Public Function DFe_Retransmite(ByVal vID As String) As Boolean
        Dim xDFeNovo As New NFe_VeltaTia
        ' The company is needed while loading (an item without CST takes the product's by its CRT).
        xDFeNovo.vcEmpresaDados = vgEmpresaDados
        ' DFe_LeBancoDados returns a new object that replaces the one created above, so the
        ' company data and issuer are assigned again on the returned instance below.
        xDFeNovo = xDFeNovo.DFe_LeBancoDados(vlADOCom, vID, "", "", "", True)
        xDFeNovo.vcEmpresaDados = vgEmpresaDados
        xDFeNovo.NFeEmitente = vgEmpresaDados

        'Troca chave de Comunicacao
        Dim xChave As String = mBDRaldevel.Config_VeltaTia2("NFe-ChaveAcesso", "", False, False)
        ' The configured access key replaces the connector's communication key before anything is
        ' sent.
        xDFeNovo.Conector.ChaveMigrateComunicacao = xChave


        Dim vMsg As String = ""
        ' A validation failure stops before any XML is written or sent; vMsg carries the reason
        ' shown to the user and is reused by Gera_DFe_XML below.
        If xDFeNovo.Verifica_Dados(vMsg, Nothing) = False Then
            MsgBox(vMsg, vbInformation, "Aviso")
            Return False
        End If

        'Gera XML DFe 
        Call MKDirSub("C:\PNXML", False)
        Dim Xml As XDocument = New XDocument
        lblStatus.Text = "Gerando df-e... "
        ' DoEvents lets the status label repaint before the slower generation step, and the form
        ' stays responsive meanwhile, so later reads of CurrentRow see whatever row is selected at
        ' that moment.
        Application.DoEvents()
        If xDFeNovo.Gera_DFe_XML("C:\PNXML\DFe.xml", vMsg, Xml, True) = False Then
            MsgBox(vMsg, vbInformation, "Aviso")
            Return False
        End If
        ' The key shown in the status line comes from the grid's current row, not from the loaded
        ' document.
        lblStatus.Text = "Enviando df-e... " & grdEmissao.CurrentRow.Cells("colChaveDFe").FormattedValue
        Application.DoEvents()

        'Transmite 
        xDFeNovo.Conector.Envia_DFe(3, Nothing)

        ' Only a web-service code of "00" leads to the situation check. There, situation "100" is
        ' treated as authorised, while any other situation is reported as a rejection with its
        ' code and message.
        If xDFeNovo.Conector.Retorno_WS_Codigo = "00" Then
            'Verifica se foi autorizado
            If xDFeNovo.Conector.Retorno_Situacao_Codigo = "100" Then
                Dim iR As Integer = grdEmissao.CurrentRow.Index
                ' Every column's cell is painted, so the whole row turns dark green; the situation
                ' cell is then set to "Autorizada", which grdEmissao_Botoes reads on the next
                ' selection change.
                For i = 0 To grdEmissao.Columns.Count - 1
                    grdEmissao.Rows.Item(iR).Cells(i).Style.ForeColor = Color.DarkGreen
                Next
                grdEmissao.Rows.Item(iR).Cells("coleSituacao").Value = "Autorizada"
                ShowAlert("DF-e autorizado.", PNAlertType.Success, xDFeNovo.Conector.Retorno_Situacao_Mensagem)
            Else
                'Notas Canceladas/não Conhecidas pela Sefaz passam por aqui.
                ShowAlert("Rejeição : " & xDFeNovo.Conector.Retorno_Situacao_Codigo, PNAlertType.Warning, xDFeNovo.Conector.Retorno_Situacao_Mensagem)
            End If
        Else
            ShowAlert("DF-e atualizado.", PNAlertType.Error, "")
        End If
        ' The response is saved through vgADOComLoc rather than vlADOCom, whatever the outcome of
        ' the send. The function then returns True, so False comes only from a validation or XML
        ' generation failure.
        xDFeNovo.Grava_AtualizacaoSefaz(vgADOComLoc)
        Return True

    End Function

    ''' <summary>
    ''' Fills vrefNFe with a document built from the dfec header joined to clientes, its dfei items
    ''' and dfeVol volumes. It returns False when no header matches, leaving vrefNFe untouched.
    ''' </summary>
    Public Function DFe_LeBancoDadosxx(vNumeroDFe As String, varSerieDFe As String, ByRef vrefNFe As NFe_VeltaTia) As Boolean
        'ler Fatura
        If IsNumeric(vNumeroDFe) Then vNumeroDFe = Format(vNumeroDFe * 1, "000000")

        Dim vWhere As String = ""
        vWhere &= " Where NumeroDFe = " & "'" & SQLTexto(vNumeroDFe) & "' and SerieDFe = '" & SQLTexto(varSerieDFe) & "'"

        Dim xJoin As String = ""
        xJoin &= "Left Join clientes on clientes.id = dfec.ParticipanteId "

        Dim vSQL As String = ""
        vSQL &= "Select dfec.*, clientes.* "
        vSQL &= "From dfec "
        vSQL &= xJoin & vWhere

        Dim xRow As DataRow = vlADOCom.FindRow(vSQL)
        ' vIDNew True means FindRow found no header row for this number and series.
        If vlADOCom.vIDNew = True Then Return False


        'Estiliza DF-e!
        Dim xDFe As New NFe_VeltaTia
        xDFe.NFeIDE._DFeId = xRow("Id").ToString
        xDFe.NFeIDE.NumeroNFe = vNumeroDFe
        xDFe.NFeIDE.SerieNFe = varSerieDFe
        xDFe.NFeIDE.CodigoNF = xRow("CodigoNF").ToString 'Nao utilizado em DFe
        ' The exit date/time is set to the current moment, not read from the row.
        xDFe.NFeIDE.DataHoraSaida = Now

        'Troca chave de Comunicacao
        Dim xChave As String = mBDRaldevel.Config_VeltaTia2("NFe-ChaveAcesso", "", False, False)
        xDFe.Conector.ChaveMigrateComunicacao = xChave

        xDFe.NFeIDE._CodigoOperacao = xRow("CodigoOperacao").ToString
        ' Empty columns fall back to defaults: operation "001", nature "--Venda--" and payment
        ' indicator "0".
        If xDFe.NFeIDE._CodigoOperacao = "" Then xDFe.NFeIDE._CodigoOperacao = "001" 'Padrao Vendas
        xDFe.NFeIDE.NaturezaOp = xRow("NaturezaOperacao").ToString
        If xDFe.NFeIDE.NaturezaOp = "" Then xDFe.NFeIDE.NaturezaOp = "--Venda--"
        xDFe.NFeIDE.IndPagamento = xRow("IndPagamento").ToString
        If xDFe.NFeIDE.IndPagamento = "" Then xDFe.NFeIDE.IndPagamento = "0"
        xDFe.NFeIDE.TipoDoc = xRow("TipoDFe").ToString
        ' The type names NFe and NFCe become model codes "55" and "65"; any other value passes
        ' through unchanged.
        If xDFe.NFeIDE.TipoDoc = "NFe" Then xDFe.NFeIDE.TipoDoc = "55"
        If xDFe.NFeIDE.TipoDoc = "NFCe" Then xDFe.NFeIDE.TipoDoc = "65"
        ' Only "E" maps to TipoES "0"; anything else, including an empty column, becomes "1".
        If xRow("TipoES").ToString = "E" Then xDFe.NFeIDE.TipoES = "0" Else xDFe.NFeIDE.TipoES = "1"


        xDFe.NFeIDE.FinalidadeNFe = "1"
        If xRow("FinalidadeDFe").ToString <> "" Then xDFe.NFeIDE.FinalidadeNFe = xRow("FinalidadeDFe").ToString

        xDFe.NFeIDE.Referencia_Numero = xRow("ReferenciamentoChave").ToString
        ' DataEmissao must hold a date CDate can parse, since an empty value throws here. The date
        ' is reformatted as dd/MM/yyyy and the stored hour text is appended after a space.
        Dim sDataEmissao As String = Format(CDate(xRow("DataEmissao").ToString), "dd/MM/yyyy")
        xDFe.NFeIDE.DataHoraEmissao = sDataEmissao & " " & xRow("HoraEmissao").ToString
        xDFe.NFeIDE.InformacoesComplementares = xRow("Observacao").ToString

        'Emitente/vNFeEmitente deve ser carregada anteriormente!
        xDFe.NFeEmitente = vgEmpresaDados

        Dim nLogoEsquerdo As NFe_VeltaTia.TipoCabechalhoNFCe
        ' When both logo files exist, the centred one wins because it is checked last and
        ' overwrites both the path and the header type. With neither file, the path is left unset.
        If File.Exists(App_Path() & "\Relatorios\imagens\Rel-NFCe.jpg") Then
            xDFe.PathLogoCliente = App_Path() & "\Relatorios\imagens\Rel-NFCe.jpg"
            nLogoEsquerdo = NFe_VeltaTia.TipoCabechalhoNFCe.LogoEsquerdo
        End If
        If File.Exists(App_Path() & "\Relatorios\imagens\Rel-NFCeC.jpg") Then
            xDFe.PathLogoCliente = App_Path() & "\Relatorios\imagens\Rel-NFCeC.jpg"
            nLogoEsquerdo = NFe_VeltaTia.TipoCabechalhoNFCe.LogoCenter
        End If

        'Destinatario
        xDFe.NFeDestinatario.CPF = xRow("CPF").ToString
        xDFe.NFeDestinatario.Nome = xRow("Nome").ToString
        xDFe.NFeDestinatario.Logradouro = xRow("Endereco").ToString
        xDFe.NFeDestinatario.Numero = xRow("Numero").ToString
        xDFe.NFeDestinatario.CEP = xRow("CEP").ToString
        xDFe.NFeDestinatario.Bairro = xRow("Bairro").ToString
        xDFe.NFeDestinatario.CodigoMunicipio = xRow("CodigoMunicipio").ToString
        xDFe.NFeDestinatario.Municipio = xRow("Municipio").ToString
        xDFe.NFeDestinatario.UF = xRow("UF").ToString
        xDFe.NFeDestinatario.ContribuinteICMS = False
        ' The flag stays False for an empty column; otherwise CBool must be able to parse the
        ' stored text, such as "True" or "False".
        If xRow("ContribuinteICMS").ToString <> "" Then xDFe.NFeDestinatario.ContribuinteICMS = CBool(xRow("ContribuinteICMS").ToString)
        xDFe.NFeDestinatario.InscricaoEstadual = xRow("InscricaoEstadual").ToString

        'Produtos
        Dim xID As String = xRow("Id").ToString
        ' Items are linked to the header by Id_Referencia, made of "DFE-" plus the header Id, e.g.
        ' header 42 gives 'DFE-42'.
        Dim xTDB As DataTable = vlADOCom.FillTable("dfei", "Id_Referencia = 'DFE-" & xID & "'")
        For i As Integer = 0 To xTDB.Rows.Count - 1
            Dim xNFeProduto As New NFeProduto
            xNFeProduto.TipoItem = "0"
            xNFeProduto._DFeId = xTDB.Rows(i)("Id").ToString
            xNFeProduto.CodigoProduto = xTDB.Rows(i)("CodigoProduto").ToString
            xNFeProduto.Descricao = xTDB.Rows(i)("Descricao").ToString
            xNFeProduto.CFOP = xTDB.Rows(i)("CFOP").ToString
            xNFeProduto.CST = xTDB.Rows(i)("CST_ICMS").ToString
            xNFeProduto.NCM = xTDB.Rows(i)("NCM").ToString

            ' One query per item fetches the product joined to its ICMS taxation row.
            vWhere = "Where CodigoProduto = '" & SQLTexto(xNFeProduto.CodigoProduto) & "' "
            xJoin = "Left Join tributacaoicms On tributacaoicms.id = produtos.idicms "
            vSQL = "Select * from produtos "
            vSQL &= xJoin & vWhere

            Dim xRowP As DataRow = vlADOCom.FindRow(vSQL)

            ' When the product is found, an empty CST is taken from CSOSN, or from cstICMS when
            ' the company's CRT is "3". The product's NCM_SH then overwrites the item's NCM and
            ' also fills NCMDescricao with the same code.
            If vlADOCom.vIDNew = False And IsNothing(xRowP) = False Then
                If xNFeProduto.CST = "" Then
                    xNFeProduto.CST = xRowP("CSOSN").ToString
                    If vgEmpresaDados.CRT = "3" Then xNFeProduto.CST = xRowP("cstICMS").ToString
                End If
                xNFeProduto.NCM = xRowP("NCM_SH").ToString
                xNFeProduto.NCMDescricao = xRowP("NCM_SH").ToString
            End If
            xNFeProduto.Unidade = xTDB.Rows(i)("Unidade").ToString
            xNFeProduto.Quantidade = xTDB.Rows(i)("Quantidade").ToString
            xNFeProduto.ValorUnitario = xTDB.Rows(i)("ValorUnitario").ToString
            xNFeProduto.ValorTotal = xTDB.Rows(i)("Subtotal").ToString
            xNFeProduto.Desconto = xTDB.Rows(i)("ValorDesconto").ToString

            'ICMS--
            xNFeProduto.ICMS_Normal_BasePerc = xTDB.Rows(i)("Base_ICMS_Normal").ToString
            xNFeProduto.ICMS_Normal_Perc = xTDB.Rows(i)("PICMS_Normal").ToString
            xNFeProduto.ICMS_Normal_ValorICMS = xTDB.Rows(i)("ICMS_Normal").ToString

            xNFeProduto.MVA = xTDB.Rows(i)("MVA").ToString
            xNFeProduto.ICMS_ST_Perc = xTDB.Rows(i)("PICMS_ST").ToString
            xNFeProduto.ICMS_ST_ValorICMS = xTDB.Rows(i)("ICMS_ST").ToString

            'PIS
            xNFeProduto.CSTPIS = xTDB.Rows(i)("CST_PIS").ToString

            xDFe.NFeProdutos.Add(xNFeProduto)
        Next

        ' The header totals are copied as stored; they are not recomputed from the items.
        xDFe.NFeTotalizador.ValorFrete = xRow("ValorFrete").ToString
        xDFe.NFeTotalizador.ValorDesconto = xRow("ValorDesconto").ToString
        xDFe.NFeTotalizador.ValorTotalNota = xRow("TotalNotaFiscal").ToString

        'Carrega Volumes
        Dim xTDBV As DataTable = vlADOCom.FillTable("dfeVol", "Id_Referencia = 'DFE-" & xID & "'")
        For i As Integer = 0 To xTDBV.Rows.Count - 1
            Dim xNFeVolume As New NFeVolume
            xNFeVolume.qVol = xTDBV.Rows(i)("Volumes").ToString
            xNFeVolume.Especie = xTDBV.Rows(i)("Especie").ToString
            xNFeVolume.PesoL = xTDBV.Rows(i)("PesoLiquido").ToString
            xNFeVolume.PesoB = xTDBV.Rows(i)("PesoBruto").ToString

            xDFe.NFeVolumes.Add(xNFeVolume)
        Next
        ' This runs last because it needs the operation code and every item's CST, which are set
        ' above.
        Call PreencheCFOP(xDFe)

        vrefNFe = xDFe
        Return True

    End Function

    ''' <summary>
    ''' For operation "001" only, every item's CFOP is overwritten from the operacoes row; any other
    ''' operation keeps the CFOPs read from the items.
    ''' </summary>
    Private Sub PreencheCFOP(ByRef varDFe As NFe_VeltaTia)
        If varDFe.NFeIDE._CodigoOperacao <> "001" Then Exit Sub

        Dim xRow As DataRow = vlADOCom.FindRow("operacoes", "Codigo = '" & SQLTexto(varDFe.NFeIDE._CodigoOperacao) & "'")
        ' If the operation row is not found, the items keep their CFOPs.
        If vlADOCom.vIDNew = False Then
            'Handler Verifica Tipo de CFOP (ST ou Não)
            Dim xVar As String = "C010,C060,C0500,C0201,C0202,"
            For i = 0 To varDFe.NFeProdutos.Count - 1
                ' Whole codes of the comma list: "060" finds "C060," and takes the ST CFOP, while
                ' "02" or an empty CST finds nothing.
                Dim iAchou As Integer = InStr(xVar, "C" & varDFe.NFeProdutos(i).CST & ",")
                If iAchou <> 0 Then 'st
                    varDFe.NFeProdutos(i).CFOP = xRow("CodigoCFOPST").ToString
                Else
                    varDFe.NFeProdutos(i).CFOP = xRow("CodigoCFOP").ToString
                End If
            Next
        End If

    End Sub


    ''' <summary>
    ''' Three guards run in order: a row must be selected, its issuer CNPJ must equal the active
    ''' company's, and its key must have exactly 44 digits once non-digits are stripped. The button
    ''' is disabled before the key check, and it is enabled again only by grdEmissao_Botoes for a
    ''' row whose situation is "NT".
    ''' </summary>
    Private Sub btnRetransmitir_Click(sender As Object, e As EventArgs) Handles btnRetransmitir.Click
        If IsNothing(grdEmissao.CurrentRow) Then Exit Sub
        If grdEmissao.CurrentRow.Cells("colEmitente").FormattedValue <> vgEmpresaDados.CNPJ Then
            ShowAlert("DF-e de outro CNPJ Emitente.", PNAlertType.Warning, "Troque a empresa ativa.")
            Exit Sub
        End If
        btnRetransmitir.Enabled = False
        Application.DoEvents()
        Dim sChaveAcesso As String = grdEmissao.CurrentRow.Cells("colChaveDFe").FormattedValue
        lblStatus.Text = "Retransmitindo df-e... " & sChaveAcesso
        Application.DoEvents()
        If Somente_Numero(sChaveAcesso, "").Length <> 44 Then
            ShowAlert("Erro na chave.", PNAlertType.Warning, "")
            Exit Sub
        End If

        Dim sTipo As String = grdEmissao.CurrentRow.Cells("coleTipo").FormattedValue
        ' The row's coleId, not the access key, identifies the document that is reloaded; the
        ' Boolean result is not used.
        DFe_Retransmite(grdEmissao.CurrentRow.Cells("coleId").FormattedValue)
        lblStatus.Text = ""
    End Sub
    Private Sub grdEmissao_SelectionChanged(sender As Object, e As EventArgs) Handles grdEmissao.SelectionChanged
        If IsNothing(Me.grdEmissao.CurrentRow) Then Exit Sub
        Dim xCI As Integer = Me.grdEmissao.CurrentRow.Index
        grdEmissao_Botoes(xCI)
    End Sub
    ''' <summary>
    ''' Sets the buttons from the row's situation text: "Autorizada" allows only cancel, "Cancelada"
    ''' allows neither, and "NT" allows only retransmit. Any other text leaves both buttons as they
    ''' were.
    ''' </summary>
    Private Sub grdEmissao_Botoes(ByVal varR As Integer)
        If grdEmissao.Rows(varR).Cells("coleSituacao").FormattedValue = "Autorizada" Then
            btnCancelar.Enabled = True
            btnRetransmitir.Enabled = False
        End If
        If grdEmissao.Rows(varR).Cells("coleSituacao").FormattedValue = "Cancelada" Then
            btnCancelar.Enabled = False
            btnRetransmitir.Enabled = False
        End If
        If grdEmissao.Rows(varR).Cells("coleSituacao").FormattedValue = "NT" Then
            btnCancelar.Enabled = False
            btnRetransmitir.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Switches the main tabs to the first page, then toggles the filter tabs between pages 0 and
    ''' 1.
    ''' </summary>
    Private Sub btnFiltro_Click(sender As Object, e As EventArgs) Handles btnFiltro.Click
        tabAbas.SelectedIndex = 0
        If tabFiltros.SelectedIndex = 1 Then
            tabFiltros.SelectedIndex = 0
        Else
            tabFiltros.SelectedIndex = 1
        End If

    End Sub

    Private Sub btnSegundaVia_Click(sender As Object, e As EventArgs) Handles btnSegundaVia.Click
        If IsNothing(grdEmissao.CurrentRow) Then Exit Sub
        Dim sChave As String = grdEmissao.CurrentRow.Cells("colChaveDFe").FormattedValue
        If sChave = "" Then
            MsgBox("Não foi possível localizar a chave deste documento fiscal.", vbInformation, "Aviso")
            Exit Sub
        End If
        ' Opens the second-copy page in the default browser, passing the access key as a query
        ' parameter.
        Process.Start("Http://www.segundavia.example/DFe?Chave=" & sChave)
    End Sub

    Private Sub btnACFOP_Click(sender As Object, e As EventArgs) Handles btnACFOP.Click
        ' btnAtualizar stays disabled while Preenche_grdCFOP fills the CFOP grid.
        btnAtualizar.Enabled = False
        Call Preenche_grdCFOP()
        btnAtualizar.Enabled = True
    End Sub


    Private Sub btnAGeral_Click(sender As Object, e As EventArgs) Handles btnAGeral.Click
        Me.tabFiltros.SelectedTab = TabPage3
    End Sub

    Private Sub btnAImprimir_Click(sender As Object, e As EventArgs) Handles btnAImprimir.Click
        btnAImprimir.Enabled = False
        Dim xPDF As New cPDF
        ' The form's fields go to the report as JSON and the whole emission grid goes as a table.
        ' The HTML template is rendered with them and opened as a PDF.
        xPDF.JSonObj = cForms.Form2JSon(Me)
        xPDF.DatatableObj.Add(cForms.GridviewToDataTable(Me.grdEmissao, -1))
        xPDF.Imprime_HTML(App_Path() & "\Relatorios\Operacoes\PDF3-DFeEmitidas.html")
        xPDF.PDFOpen(xPDF.HTMLMascara, True)
        btnAImprimir.Enabled = True
    End Sub

    ''' <summary>
    ''' Uses the same issuer and 44-digit key checks as retransmit, then loads the selected document
    ''' by coleId. Each item is searched in produtos_movestoquef by its reference, its product code
    ''' and the document number inside Complemento, and only items with no matching row get a new
    ''' movement.
    ''' </summary>
    Private Sub btnAMovEst_Click(sender As Object, e As EventArgs) Handles btnAMovEst.Click
        If IsNothing(grdEmissao.CurrentRow) Then Exit Sub
        If grdEmissao.CurrentRow.Cells("colEmitente").FormattedValue <> vgEmpresaDados.CNPJ Then
            ShowAlert("DF-e de outro CNPJ Emitente.", PNAlertType.Warning, "Troque a empresa ativa.")
            Exit Sub
        End If

        Dim sChaveAcesso As String = grdEmissao.CurrentRow.Cells("colChaveDFe").FormattedValue
        If Somente_Numero(sChaveAcesso, "").Length <> 44 Then
            ShowAlert("Erro na chave.", PNAlertType.Warning, "")
            Exit Sub
        End If
        Dim vNFeChave As New NFe_Chave(sChaveAcesso)

        'Leitura de DF-e
        Dim sID As String = grdEmissao.CurrentRow.Cells("coleId").FormattedValue

        'Le DFe
        Dim xDFe As New NFe_VeltaTia
        xDFe.vcEmpresaDados = vgEmpresaDados
        xDFe = xDFe.DFe_LeBancoDados(vlADOCom, sID, "", "", "", False)

        'Lança Mov.Estoque periodo--
        For i As Integer = 0 To xDFe.NFeProdutos.Count - 1
            Dim vSQL As String
            vSQL = "Select * from produtos_movestoquef Where ID_Referencia = " & "'DFE-" & SQLTexto(xDFe.NFeProdutos.Item(i)._DFeId) & "' "
            vSQL &= " and CodigoProduto = " & "'" & SQLTexto(xDFe.NFeProdutos.Item(i).CodigoProduto) & "'"
            vSQL &= " and Complemento like '%" & SQLTexto(xDFe.NFeIDE.NumeroNFe) & "%'"

            Dim sTipoMov As String = ""
            ' The movement is an entry "E" when TipoES is "0" or "E"; anything else is an exit
            ' "S".
            If xDFe.NFeIDE.TipoES = "0" Or xDFe.NFeIDE.TipoES = "E" Then sTipoMov = "E" Else sTipoMov = "S"
            Dim xRow As DataRow = vlADOCom.FindRow(vSQL)
            If vlADOCom.vIDNew = True Then
                ' The quantity goes through CDbl and the emission date/time through CDate, so both
                ' must hold parseable text. An alert is shown for each movement added.
                Produtos_MovEstoque(vlADOCom, "DFE-" & xDFe.NFeProdutos.Item(i)._DFeId, CDate(xDFe.NFeIDE.DataHoraEmissao), vgEmpresaCodigo,
                    xDFe.NFeProdutos.Item(i).CodigoProduto, CDbl(xDFe.NFeProdutos.Item(i).Quantidade), sTipoMov, "NF-e", xDFe.NFeIDE.NaturezaOp & " DF-e:" & xDFe.NFeIDE.NumeroNFe, 0)
                ShowAlert("Incluiu mov", PNAlertType.Success, "")
            End If

        Next

    End Sub

    ''' <summary>
    ''' Sets up the shared pGeral search over empresas by ApelidoPasta and shows it modally. The
    ''' chosen code is copied back and resolved before pGeral is disposed, and the Select calls
    ''' afterwards return focus to this form's field.
    ''' </summary>
    Private Sub btnFindECLocal_Click(sender As Object, e As EventArgs) Handles btnFindECLocal.Click
        pGeral.grdAddColumn("Codigo", "Código", 100, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("ApelidoPasta", "Nome", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Local"
        pGeral.vTabela = "empresas"
        pGeral.vCampoLike = "ApelidoPasta"
        cForms.OpenModal(pGeral)
        Me.txtECLocal.Text = pGeral.lblCodigo.Text
        Call Procura_LocalC()
        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()
        Me.txtECLocal.SetFocus()
    End Sub
    Private Sub txtECLocal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtECLocal.TextChangeComplete
        Call Procura_LocalC()
    End Sub

    Private Sub Procura_LocalC()
        ' The code is passed through Digito6 and written back before the lookup. The labels are
        ' cleared first, so a code with no company leaves them empty; the company's CPF column
        ' fills lblCNPJ.
        txtECLocal.Text = Digito6(txtECLocal.Text)
        lblECLocal.Text = ""
        lblCNPJ.Text = ""
        Dim xRow As DataRow = vlADOCom.FindRow("empresas", "Codigo = '" & SQLTexto(txtECLocal.Text) & "'")
        If vlADOCom.vIDNew = False Then
            lblECLocal.Text = xRow("ApelidoPasta").ToString()
            lblCNPJ.Text = xRow("CPF").ToString()
        End If
    End Sub
    Private Sub picIcon_Click(sender As Object, e As EventArgs) Handles picIcon.Click

    End Sub

    Private Sub btnEstorno_Click(sender As Object, e As EventArgs) Handles btnEstorno.Click
        If IsNothing(grdEmissao.CurrentRow) Then Exit Sub
        ' The child form must load the document by id through Procura_DFe before the key is copied
        ' and its btnEstornoClick runs. The reference type is then chosen from the row's type:
        ' NFCe selects "NFC-e" and NFe selects "NF-e".
        openChildForm(fEmissaoNFe)
        fEmissaoNFe.lblIdOp.Text = grdEmissao.CurrentRow.Cells("coleId").FormattedValue
        fEmissaoNFe.Procura_DFe()
        fEmissaoNFe.txtChaveDFe.Text = grdEmissao.CurrentRow.Cells("colChaveDFe").FormattedValue

        fEmissaoNFe.btnEstornoClick()
        If grdEmissao.CurrentRow.Cells("coleTipo").FormattedValue = "NFCe" Then SetIndex(fEmissaoNFe.cboReferenciamento, "NFC-e", -1)
        If grdEmissao.CurrentRow.Cells("coleTipo").FormattedValue = "NFe" Then SetIndex(fEmissaoNFe.cboReferenciamento, "NF-e", -1)
    End Sub

    Private Sub btnAGrupos_Click(sender As Object, e As EventArgs) Handles btnAGrupos.Click
        btnAGrupos.Enabled = False
        Application.DoEvents()
        Call Preenche_grdGrupos()
        btnAGrupos.Enabled = True
    End Sub

    ''' <summary>
    ''' Sums item subtotal, quantity and cost for each product group. Items are joined to their
    ''' header through Id_Referencia = 'DFE-' + dfec.Id and filtered by Config_Where. The inner
    ''' select computes cost as quantity times UCusto_NotaFiscalGeral and the outer one groups, so
    ''' items without a product fall into a null group.
    ''' </summary>
    Private Sub Preenche_grdGrupos()
        tabAbas.SelectedIndex = 0
        Me.tabFiltros.SelectedTab = Me.TabPage6

        Dim sWhere As String = Config_Where()
        sWhere &= " "

        Dim xJoin As String = ""
        xJoin &= "LEFT JOIN produtos ON produtos.CodigoProduto = dfei.CodigoProduto "
        xJoin &= "LEFT JOIN dfec ON dfei.Id_Referencia = CONCAT('DFE-', dfec.Id) "

        Dim xAux As String = ""
        xAux &= "SELECT produtos.Grupo as 'CodigoGrupo', "
        xAux &= "dfei.Subtotal AS 'TotalVendasG2', dfei.quantidade AS 'QtdVendasG2', (dfei.Quantidade * produtos.UCusto_NotaFiscalGeral) AS 'TotCusto2' "
        xAux &= "FROM dfei "
        xAux &= xJoin & sWhere

        Dim vSQL As String
        vSQL = "SELECT CodigoGrupo, SUM(TotalVendasG2) AS TotalVendasG, SUM(TotCusto2) AS TotCusto, SUM(QtdVendasG2) AS QtdVendasG FROM " &
            "(" & xAux
        vSQL &= ") tabVendas GROUP BY CodigoGrupo"

        Application.DoEvents()
        Dim vTDB As DataTable = vlADOCom.FillTable(vSQL)
        ' The grid stays hidden while it is filled and formatted, and the loading label shows
        ' progress instead.
        grdGrupos.Visible = False
        cGridview.Fill(grdGrupos, vTDB, lblCarregando)
        lblCarregando.Visible = True

        Application.DoEvents()
        Dim sGrupoP As String
        ' Group descriptions are looked up with one query per grid row and written into
        ' gCodigoGrupoP.
        For i As Integer = 0 To grdGrupos.Rows.Count - 1
            sGrupoP = grdGrupos.Rows.Item(i).Cells("gCodigoGrupo").FormattedValue
            Dim xRow As DataRow = vlADOCom.FindRow("produtos_grupos", "Codigo = '" & SQLTexto(sGrupoP) & "'")
            If vlADOCom.vIDNew = False And IsNothing(xRow) = False Then
                grdGrupos.Rows.Item(i).Cells("gCodigoGrupoP").Value = xRow("Descricao").ToString
            End If
        Next

        Call Pinta_grdGrupos()

        lblCarregando.Visible = False
        grdGrupos.Visible = True

    End Sub
    ''' <summary>
    ''' The cost label's own text serves as the running total: it starts at "0", each numeric
    ''' gTotCusto cell is added to it, and the sum is formatted as currency at the end. Non-numeric
    ''' cells are skipped in both totals.
    ''' </summary>
    Private Sub Pinta_grdGrupos()
        'Formata itens
        Dim vTotalVenda As Double = 0
        Me.lblTotCustoGrupo.Text = "0"
        For i As Integer = 0 To grdGrupos.Rows.Count - 1
            ' Shows a countdown of the rows still to be formatted.
            Me.lblCarregando.Text = "Formatando..." & grdGrupos.Rows.Count - i
            Application.DoEvents()
            If IsNumeric(grdGrupos.Rows.Item(i).Cells("gTotalVendaP").FormattedValue) Then
                vTotalVenda += grdGrupos.Rows.Item(i).Cells("gTotalVendaP").FormattedValue
            End If
            If IsNumeric(grdGrupos.Rows.Item(i).Cells("gTotCusto").FormattedValue) Then
                lblTotCustoGrupo.Text += (grdGrupos.Rows.Item(i).Cells("gTotCusto").FormattedValue * 1)
            End If
        Next
        lblValorTotalG.Text = Moeda(vTotalVenda, "", -1)
        lblQtdGrupos.Text = "Total de " & grdGrupos.Rows.Count & " grupos, no valor de R$"
        lblTotCustoGrupo.Text = Moeda(lblTotCustoGrupo.Text, "", -1)
    End Sub

    Private Sub btnProdutosGp_Click(sender As Object, e As EventArgs) Handles btnProdutosGp.Click
        If IsNothing(grdGrupos.CurrentRow) Then Exit Sub
        ' Selects the product view and filters it by the current group's code, showing that
        ' group's description.
        btnACProdutos.PN_Checked = True
        txtGrupoInterno.Text = grdGrupos.CurrentRow.Cells("gCodigoGrupo").FormattedValue
        lblGrupoInterno.Text = grdGrupos.CurrentRow.Cells("gCodigoGrupoP").FormattedValue

        Call Preenche_grdProdutos()
    End Sub

    Private Function SQLTexto(ByVal vTexto As String) As String
        ' Doubles backslashes and single quotes so the text can sit inside a single-quoted SQL
        ' literal, e.g. x'y\z becomes x''y\\z.
        Return Replace(Replace(vTexto, "\", "\\"), "'", "''")
    End Function

End Class
