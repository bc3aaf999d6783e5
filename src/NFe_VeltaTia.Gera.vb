Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Verificação, gravação (dfec, dfei, dfeVol) e XML (layout 4.00 da NF-e/NFC-e, o que LeiaXML lê
''' de volta) do documento. A assinatura e a transmissão são do Conector.
''' </summary>
Partial Public Class NFe_VeltaTia

    ''' <summary>
    ''' Every element built by NfeEl goes into this namespace, so the whole infNFe tree shares it
    ''' and a serializer writes it as the default xmlns.
    ''' </summary>
    Private Shared ReadOnly vNsNFe As XNamespace = "http://www.portalfiscal.inf.br/nfe"
    ''' <summary>
    ''' Id_Referencia gravado por Grava_DFe ("OPC-" da venda), de onde vêm os pagamentos do XML.
    ''' </summary>
    Private vIdReferenciaDFe As String = ""

    ''' <summary>
    ''' Nothing, DBNull and any non-numeric text all become 0. The checks and sums below can then
    ''' read fields or database cells without guarding each one. Blank quantities therefore show up
    ''' as "quantidade inválida" rather than as a conversion error.
    ''' </summary>
    Private Shared Function ValorN(varValor As Object) As Double
        If IsNothing(varValor) OrElse IsDBNull(varValor) OrElse Not IsNumeric(varValor) Then Return 0
        Return CDbl(varValor)
    End Function
    ''' <summary>
    ''' Rounds first and then formats with the invariant culture, so the decimal separator is always
    ''' "." whatever the machine locale is. For example, DecX(3.14159, 4) gives "3.1416" and DecX(2)
    ''' gives "2.00".
    ''' </summary>
    Private Shared Function DecX(varValor As Double, Optional varCasas As Integer = 2) As String
        Return Math.Round(varValor, varCasas).ToString("F" & varCasas, CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Wraps XElement creation so callers only give the local name; content may be strings,
    ''' attributes, other elements or arrays of elements, which XElement flattens.
    ''' </summary>
    Private Shared Function NfeEl(varNome As String, ParamArray varConteudo() As Object) As XElement
        Return New XElement(vNsNFe + varNome, varConteudo)
    End Function

#Region "Verifica_Dados"
    ''' <summary>
    ''' Confere o documento antes de gravar ou transmitir. Devolve False com os problemas, um por
    ''' linha, em varMensagem.
    ''' </summary>
    Public Function Verifica_Dados(ByRef varMensagem As String, Optional ByRef varLabel As Label = Nothing) As Boolean
        ' The optional label only shows progress; the result depends solely on the error list
        ' built below.
        If Not IsNothing(varLabel) Then varLabel.Text = "Verificando DF-e..."
        Dim vErros As New List(Of String)

        ' The emitter's CNPJ field is checked with the same CPF/CNPJ routine as the recipient's.
        If Not cFormat.Confere_CPF_CNPJ(NFeEmitente.CNPJ) Then vErros.Add("CNPJ do emitente inválido.")
        If NFeEmitente.Nome = "" Then vErros.Add("Falta o nome do emitente.")
        If NFeEmitente.UF = "" Then vErros.Add("Falta a UF do emitente.")
        ' Only model 55 (NF-e) and model 65 (NFC-e) are accepted; every later branch tests TipoDoc
        ' against these two values.
        If NFeIDE.TipoDoc <> "55" And NFeIDE.TipoDoc <> "65" Then vErros.Add("Modelo de documento inválido : " & NFeIDE.TipoDoc)
        If NFeIDE.NaturezaOp = "" Then vErros.Add("Falta a natureza da operação.")

        ' The recipient document is reduced to digits once. For model 55 a valid CPF/CNPJ, a name
        ' and an address are all required. For other models the consumer document is optional, but
        ' if any digits are present they must validate.
        Dim vDocDest As String = cFormat.Somente_Numero(NFeDestinatario.CPF, "")
        If NFeIDE.TipoDoc = "55" Then
            If vDocDest = "" OrElse Not cFormat.Confere_CPF_CNPJ(NFeDestinatario.CPF) Then vErros.Add("Destinatário sem CPF/CNPJ válido.")
            If NFeDestinatario.Nome = "" Then vErros.Add("Falta o nome do destinatário.")
            If NFeDestinatario.Logradouro = "" Or NFeDestinatario.Municipio = "" Or NFeDestinatario.UF = "" Then vErros.Add("Endereço do destinatário incompleto.")
        ElseIf vDocDest <> "" AndAlso Not cFormat.Confere_CPF_CNPJ(NFeDestinatario.CPF) Then
            vErros.Add("CPF/CNPJ do consumidor inválido.")
        End If
        ' Devolução e ajuste referenciam o documento de origem.
        If NFeIDE.FinalidadeNFe = "4" And cFormat.Somente_Numero(NFeIDE.Referencia_Numero, "").Length <> 44 Then vErros.Add("Falta a chave do documento referenciado.")

        ' An empty item list gives one message and skips the per-item loop entirely.
        If NFeProdutos.Count = 0 Then vErros.Add("DF-e sem produtos.")
        For i As Integer = 0 To NFeProdutos.Count - 1
            Dim vP As NFeProduto = NFeProdutos(i)
            ' Messages number items from 1 and include the product code, e.g. "Item 2 (ABC) : NCM
            ' inválido.", so the user can find the line.
            Dim vItem As String = "Item " & (i + 1) & " (" & vP.CodigoProduto & ") : "
            ' CFOP must have exactly 4 digits and NCM exactly 8 after non-digits are stripped, so
            ' punctuated input such as "5.102" still passes.
            If cFormat.Somente_Numero(vP.CFOP, "").Length <> 4 Then vErros.Add(vItem & "CFOP inválido.")
            If cFormat.Somente_Numero(vP.CST, "") = "" Then vErros.Add(vItem & "falta CST.")
            If cFormat.Somente_Numero(vP.NCM, "").Length <> 8 Then vErros.Add(vItem & "NCM inválido.")
            ' Quantity and unit price must be strictly positive; because ValorN maps text and
            ' blanks to 0, those fail here too.
            If ValorN(vP.Quantidade) <= 0 Then vErros.Add(vItem & "quantidade inválida.")
            If ValorN(vP.ValorUnitario) <= 0 Then vErros.Add(vItem & "valor unitário inválido.")
        Next
        ' The zero-total check runs only when there are items, so an empty document reports just
        ' the missing products.
        If NFeProdutos.Count > 0 And ValorN(NFeTotalizador.ValorTotalNota) <= 0 Then vErros.Add("Valor total da nota zerado.")

        ' Problems are joined one per line; with no problems the message becomes an empty string
        ' and the function returns True.
        varMensagem = String.Join(vbCrLf, vErros)
        Return vErros.Count = 0
    End Function
#End Region

#Region "Grava_DFe"
    ''' <summary>
    ''' Numera o documento (NumeroNFe "+" = maior número da loja, tipo e série mais um, o que leva
    ''' em conta as linhas "Config-PN" do fConfig), grava dfec, dfei e dfeVol e devolve o Id em
    ''' varIdDFe. varNotaMini: o próprio documento movimenta o estoque dos itens.
    ''' </summary>
    Public Function Grava_DFe(ByRef vADOComDFe As cBancoDados, ByRef varIdDFe As Integer, Optional varIdReferencia As String = "", Optional varNotaMini As Boolean = False) As Boolean
        ' Clears the previous message, so after a True return vcMensagem is empty and after a
        ' False return it holds the database's message.
        vcMensagem = ""
        ' TipoDFe is stored as text ("NFCe" for model 65, "NFe" for anything else) and is also
        ' part of the key used for numbering below.
        Dim vTipoDFe As String = If(NFeIDE.TipoDoc = "65", "NFCe", "NFe")
        If NFeIDE.SerieNFe = "" Then NFeIDE.SerieNFe = "1"
        NFeIDE.SerieNFe = cFormat.Digito3(NFeIDE.SerieNFe)
        ' Any code that is not exactly 8 digits is replaced by a random one padded to 8 digits,
        ' e.g. 4521 becomes "00004521".
        If cFormat.Somente_Numero(NFeIDE.CodigoNF, "").Length <> 8 Then NFeIDE.CodigoNF = Format(cFuncoes.Randomize(1, 99999999), "00000000")
        ' A missing emission time becomes the current time. Both the date and the time columns
        ' below are then split from this single value.
        If NFeIDE.DataHoraEmissao = "" Then NFeIDE.DataHoraEmissao = CStr(Date.Now)
        Dim vEmissao As Date = CDate(NFeIDE.DataHoraEmissao)

        ' The connection is opened before the numbering query, because that query runs on
        ' vADOComLoc directly.
        If vADOComDFe.OpenBD("") = False Then
            vcMensagem = vADOComDFe.vMessage
            Return False
        End If
        ' Any non-numeric NumeroNFe, such as "+", asks for the next number in this loja, type and
        ' series. With no earlier rows the scalar is DBNull, ValorN gives 0 and the number becomes
        ' "000001".
        If Not IsNumeric(NFeIDE.NumeroNFe) Then
            Dim vMax As Object
            ' The query is parameterized and filtered by the same three values written to the new
            ' row, so each series keeps its own sequence.
            Using vCmd As New MySqlCommand("Select Max(NumeroDFe) from dfec Where CodigoLoja = @loja and TipoDFe = @tipo and SerieDFe = @serie", vADOComDFe.vADOComLoc)
                vCmd.Parameters.AddWithValue("@loja", NFeEmitente.CNPJ)
                vCmd.Parameters.AddWithValue("@tipo", vTipoDFe)
                vCmd.Parameters.AddWithValue("@serie", NFeIDE.SerieNFe)
                vMax = vCmd.ExecuteScalar()
            End Using
            NFeIDE.NumeroNFe = Format(ValorN(vMax) + 1, "000000")
        End If
        ' A numeric value given by the caller is also normalized to six digits, e.g. "12" becomes
        ' "000012", so the stored NumeroDFe has the same form as the computed ones.
        NFeIDE.NumeroNFe = Format(CDbl(NFeIDE.NumeroNFe), "000000")
        ' The key is generated only after number, series and cNF are final; its result is then
        ' read from NFeIDE.ChaveDocumento for the ChaveDFe column.
        DFe_Gera_Chave()

        Dim vTotalDesconto As Double = 0
        Dim vTotalFrete As Double = 0
        Dim vTotalDespesas As Double = 0
        ' The header discount is the sum of the item discounts, not a value taken from
        ' NFeTotalizador.
        For Each vP As NFeProduto In NFeProdutos
            vTotalDesconto += ValorN(vP.Desconto)
        Next

        Dim vRow As DataRow = vADOComDFe.FindRow("dfec", "+")
        vRow("Id_Referencia") = varIdReferencia
        vRow("CodigoLoja") = NFeEmitente.CNPJ
        vRow("TipoDFe") = vTipoDFe
        vRow("NumeroDFe") = NFeIDE.NumeroNFe
        vRow("SerieDFe") = NFeIDE.SerieNFe
        vRow("CodigoNF") = NFeIDE.CodigoNF
        vRow("ChaveDFe") = NFeIDE.ChaveDocumento
        vRow("DataEmissao") = vEmissao.Date
        vRow("HoraEmissao") = Format(vEmissao, "HH:mm:ss")
        vRow("DataOperacao") = Date.Now
        ' "1" records that this document moves stock itself; it matches the per-item
        ' Produtos_MovEstoque calls made below when varNotaMini is True.
        vRow("GeraMovEstoque") = If(varNotaMini, "1", "0")
        vRow("CodigoOperacao") = NFeIDE._CodigoOperacao
        vRow("NaturezaOperacao") = NFeIDE.NaturezaOp
        vRow("IndPagamento") = NFeIDE.IndPagamento
        ' TipoES "0" is stored as "E" (entry); every other value, including an empty one, is
        ' stored as "S".
        vRow("TipoES") = If(NFeIDE.TipoES = "0", "E", "S")
        vRow("FinalidadeDFe") = NFeIDE.FinalidadeNFe
        vRow("ReferenciamentoChave") = NFeIDE.Referencia_Numero
        vRow("Observacao") = NFeIDE.InformacoesComplementares
        vRow("OperacaoPresencial") = NFeIDE.OperacaoPresencial
        ' O código do cliente tem seis dígitos do seu id (clientes.SetCodigo), então serve para o
        ' filtro por código e para a junção por id.
        vRow("ParticipanteId") = NFeIDE._DestinatarioId
        ' The same recipient id goes into both columns, which the comment above relies on for both
        ' filtering and joining.
        vRow("CodigoDestinatario") = NFeIDE._DestinatarioId
        vRow("ValorFrete") = ValorN(NFeTotalizador.ValorFrete)
        vRow("ValorDespesas") = ValorN(NFeTotalizador.ValorOutrasDespesas)
        vRow("ValorDesconto") = vTotalDesconto
        vRow("TotalNotaFiscal") = ValorN(NFeTotalizador.ValorTotalNota)
        ' If the header write fails, the function returns before any item or volume is written.
        If vADOComDFe.UpdateRow(Nothing) = False Then
            vcMensagem = vADOComDFe.vMessage
            Return False
        End If
        ' The new header id is returned to the caller, kept in NFeIDE and used as "DFE-<id>" to
        ' link items and volumes.
        varIdDFe = vADOComDFe.GetRowID()
        NFeIDE._DFeId = varIdDFe
        ' PagamentosDFe later uses this reference to read the sale's payments when NFePagamentos
        ' is empty.
        vIdReferenciaDFe = varIdReferencia

        For Each vP As NFeProduto In NFeProdutos
            vRow = vADOComDFe.FindRow("dfei", "+")
            ' Items point to their header through Id_Referencia "DFE-" plus the header id, not
            ' through a numeric foreign key.
            vRow("Id_Referencia") = "DFE-" & varIdDFe
            vRow("CodigoProduto") = vP.CodigoProduto
            vRow("Descricao") = vP.Descricao
            vRow("CFOP") = vP.CFOP
            vRow("CST_ICMS") = vP.CST
            vRow("NCM") = vP.NCM
            vRow("Unidade") = vP.Unidade
            vRow("Quantidade") = ValorN(vP.Quantidade)
            vRow("ValorUnitario") = ValorN(vP.ValorUnitario)
            vRow("Subtotal") = ValorN(vP.ValorTotal)
            vRow("ValorDesconto") = ValorN(vP.Desconto)
            Dim vBruto As Double = ValorN(vP.Quantidade) * ValorN(vP.ValorUnitario)
            ' The percentage is taken from quantity times unit price. For example, 2 × 50.00 =
            ' 100.00 with a discount of 5.00 gives 5.00 percent. A zero gross value stores 0 to
            ' avoid dividing by zero.
            vRow("PercDesconto") = If(vBruto > 0, Math.Round(ValorN(vP.Desconto) * 100 / vBruto, 2), 0)
            vRow("ValorFrete") = ValorN(vP.Frete)
            vRow("ValorDespesas") = ValorN(vP.OutrasDespesas)
            vRow("Base_ICMS_Normal") = ValorN(vP.ICMS_Normal_BasePerc)
            vRow("PICMS_Normal") = ValorN(vP.ICMS_Normal_Perc)
            vRow("ICMS_Normal") = ValorN(vP.ICMS_Normal_ValorICMS)
            vRow("MVA") = ValorN(vP.MVA)
            vRow("PICMS_ST") = ValorN(vP.ICMS_ST_Perc)
            vRow("ICMS_ST") = ValorN(vP.ICMS_ST_ValorICMS)
            vRow("CST_PIS") = vP.CSTPIS
            If vADOComDFe.UpdateRow(Nothing) = False Then
                vcMensagem = vADOComDFe.vMessage
                Return False
            End If
            ' Each item keeps its own row id, which becomes the movement reference "DFE-<item id>"
            ' in the stock call.
            vP._DFeId = vADOComDFe.GetRowID()
            If varNotaMini Then
                ' Stock moves in the direction of the document: an entry document ("0") adds stock
                ' and any other value removes it. The description combines the nature of the
                ' operation and the number.
                cBDEstoque.Produtos_MovEstoque(vADOComDFe, "DFE-" & vP._DFeId, Date.Now, mVariaveisG.vgEmpresaCodigo, vP.CodigoProduto, ValorN(vP.Quantidade),
                                               If(NFeIDE.TipoES = "0", "E", "S"), "NF-e", NFeIDE.NaturezaOp & " DF-e:" & NFeIDE.NumeroNFe, 0)
            End If
        Next

        ' Volumes are written after the items, with the same "DFE-<id>" reference.
        For Each vV As NFeVolume In NFeVolumes
            vRow = vADOComDFe.FindRow("dfeVol", "+")
            vRow("Id_Referencia") = "DFE-" & varIdDFe
            vRow("Volumes") = vV.qVol
            vRow("Especie") = vV.Especie
            vRow("PesoLiquido") = vV.PesoL
            vRow("PesoBruto") = vV.PesoB
            vADOComDFe.UpdateRow(Nothing)
        Next
        Return True
    End Function
#End Region

#Region "Gera_DFe_XML"
    ''' <summary>
    ''' Monta o XML do documento (NFe/infNFe), guarda-o em Conector.Doc_PNxml, em varXML e no
    ''' arquivo varPathXML. varValidar False grava o XML mesmo com erros (para conferência) e
    ''' devolve False com eles em varMensagem.
    ''' </summary>
    Public Function Gera_DFe_XML(varPathXML As String, ByRef varMensagem As String, ByRef varXML As XDocument, Optional varValidar As Boolean = True) As Boolean
        ' The message is reset so that a True return leaves it empty.
        varMensagem = ""
        Dim vErros As New List(Of String)
        ' The XML needs a numeric document number, so the caller must number the document first,
        ' as Grava_DFe does, or set NumeroNFe explicitly.
        If Not IsNumeric(NFeIDE.NumeroNFe) Then
            varMensagem = "DF-e sem número."
            Return False
        End If
        ' The same defaults as in Grava_DFe fill the series, cNF and emission time, so a document
        ' that was never saved can still produce a key.
        If NFeIDE.SerieNFe = "" Then NFeIDE.SerieNFe = "1"
        If cFormat.Somente_Numero(NFeIDE.CodigoNF, "").Length <> 8 Then NFeIDE.CodigoNF = Format(cFuncoes.Randomize(1, 99999999), "00000000")
        If NFeIDE.DataHoraEmissao = "" Then NFeIDE.DataHoraEmissao = CStr(Date.Now)
        ' The returned key must have exactly 44 characters. cUF is later cut from its first two
        ' characters and cDV from its last one, so a shorter key stops the whole build here.
        Dim vChave As String = DFe_Gera_Chave()
        If vChave.Length <> 44 Then
            varMensagem = "Erro na chave de acesso : " & vChave
            Return False
        End If
        Dim vModelo As String = NFeIDE.TipoDoc
        Dim vNFCe As Boolean = (vModelo = "65")
        Dim vEmissao As Date = CDate(NFeIDE.DataHoraEmissao)
        ' The exit/entry time falls back to the emission time unless DataHoraSaida parses as a
        ' date.
        Dim vSaida As Date = vEmissao
        If IsDate(NFeIDE.DataHoraSaida) Then vSaida = CDate(NFeIDE.DataHoraSaida)

        '--- Valores dos itens: bruto, desconto e líquido; o desconto geral que ainda não está nos
        ' itens é rateado por eles.
        Dim vQtdItens As Integer = NFeProdutos.Count
        ' VB array bounds are upper indexes, so each array has vQtdItens + 1 slots. The extra last
        ' slot stays 0 and adds nothing to the .Sum totals used below.
        Dim vBruto(vQtdItens), vDesc(vQtdItens), vFrete(vQtdItens), vOutro(vQtdItens) As Double
        For i As Integer = 0 To vQtdItens - 1
            Dim vP As NFeProduto = NFeProdutos(i)
            vBruto(i) = Math.Round(ValorN(vP.Quantidade) * ValorN(vP.ValorUnitario), 2)
            Dim vLiq As Double = ValorN(vP.ValorTotal)
            ' The net value comes from ValorTotal, or from gross minus Desconto when ValorTotal is
            ' zero or missing. The item's discount is then the difference between gross and net.
            If vLiq <= 0 Then vLiq = vBruto(i) - ValorN(vP.Desconto)
            vDesc(i) = Math.Round(vBruto(i) - vLiq, 2)
            ' A net value above the gross value would give a negative discount. In that case gross
            ' is raised to the net value and the discount is 0. For example, 2 × 5.00 with
            ' ValorTotal 12.00 is written as vProd 12.00 with no vDesc.
            If vDesc(i) < 0 Then vBruto(i) = vLiq : vDesc(i) = 0
            vFrete(i) = ValorN(vP.Frete)
            vOutro(i) = ValorN(vP.OutrasDespesas)
        Next
        If vQtdItens > 0 Then
            ' When no item carries freight or other expenses, the document-level amounts are put
            ' entirely on the first item, so the item sums still reach the totals.
            If vFrete.Sum = 0 Then vFrete(0) = ValorN(NFeTotalizador.ValorFrete)
            If vOutro.Sum = 0 Then vOutro(0) = ValorN(NFeTotalizador.ValorOutrasDespesas)
            Dim vIPI As Double = NFeProdutos.Sum(Function(p) ValorN(p.ValorIPI))
            Dim vST As Double = NFeProdutos.Sum(Function(p) ValorN(p.ICMS_ST_ValorICMS))
            ' The sum built from items is compared with the stored total. A positive difference is
            ' treated as a general discount that the items do not yet contain.
            Dim vCalc As Double = vBruto.Sum - vDesc.Sum + vFrete.Sum + vOutro.Sum + vIPI + vST
            Dim vTotalNota As Double = ValorN(NFeTotalizador.ValorTotalNota)
            Dim vRateio As Double = Math.Round(vCalc - vTotalNota, 2)
            Dim vLiquido As Double = vBruto.Sum - vDesc.Sum
            ' The spread happens only when a total exists, the difference is at least a cent and
            ' it is smaller than the net value of the goods. Otherwise the item values are used
            ' unchanged.
            If vTotalNota > 0 And vRateio > 0.009 And vRateio < vLiquido Then
                Dim vResto As Double = vRateio
                For i As Integer = 0 To vQtdItens - 1
                    ' Each item gets its share in proportion to its net value, and the last item
                    ' takes what remains so the shares add up exactly. Example: nets of 60 and 40
                    ' with a difference of 10 give 6.00 and then 4.00.
                    Dim vParte As Double = If(i = vQtdItens - 1, vResto, Math.Round(vRateio * (vBruto(i) - vDesc(i)) / vLiquido, 2))
                    vDesc(i) += vParte
                    vResto -= vParte
                Next
            End If
        End If

        '--- Itens
        Dim vTotBC, vTotICMS, vTotBCST, vTotST, vTotIPI, vTotPIS, vTotCOFINS As Double
        Dim vDets As New List(Of XElement)
        For i As Integer = 0 To vQtdItens - 1
            Dim vP As NFeProduto = NFeProdutos(i)
            Dim vQtd As Double = ValorN(vP.Quantidade)
            Dim vEAN As String = cFormat.Somente_Numero(vP.CodigoBarras, "")
            ' Only barcodes of 8, 12, 13 or 14 digits are kept. Anything else is sent as "SEM
            ' GTIN" in both cEAN and cEANTrib.
            If Not {8, 12, 13, 14}.Contains(vEAN.Length) Then vEAN = "SEM GTIN"
            Dim vProd As XElement = NfeEl("prod",
                NfeEl("cProd", vP.CodigoProduto), NfeEl("cEAN", vEAN), NfeEl("xProd", vP.Descricao),
                NfeEl("NCM", cFormat.Somente_Numero(vP.NCM, "")), NfeEl("CFOP", cFormat.Somente_Numero(vP.CFOP, "")),
                NfeEl("uCom", vP.Unidade), NfeEl("qCom", DecX(vQtd, 4)), NfeEl("vUnCom", DecX(If(vQtd > 0, vBruto(i) / vQtd, 0), 10)),
                NfeEl("vProd", DecX(vBruto(i))), NfeEl("cEANTrib", vEAN), NfeEl("uTrib", vP.Unidade),
                NfeEl("qTrib", DecX(vQtd, 4)), NfeEl("vUnTrib", DecX(If(vQtd > 0, vBruto(i) / vQtd, 0), 10)))
            ' Freight, discount and other expenses are added only when positive, so a zero value
            ' leaves the tag out.
            If vFrete(i) > 0 Then vProd.Add(NfeEl("vFrete", DecX(vFrete(i))))
            If vDesc(i) > 0 Then vProd.Add(NfeEl("vDesc", DecX(vDesc(i))))
            If vOutro(i) > 0 Then vProd.Add(NfeEl("vOutro", DecX(vOutro(i))))
            vProd.Add(NfeEl("indTot", "1"))

            '--- ICMS: CST com 4 dígitos = origem + CSOSN (Simples), com 3 = origem + CST
            Dim vCST As String = cFormat.Somente_Numero(vP.CST, "")
            ' A CST shorter than 3 digits gets a default. For CRT "3" that is "090", meaning
            ' origin 0 and CST 90. Otherwise it is "0900", meaning origin 0 and CSOSN 900.
            If vCST.Length < 3 Then vCST = If(NFeEmitente.CRT = "3", "090", "0900")
            ' The first digit is always the origin. The length of the rest selects the branch:
            ' three digits choose the CSOSN groups and anything else chooses the CST groups.
            Dim vOrig As String = vCST.Substring(0, 1)
            Dim vCod As String = vCST.Substring(1)
            Dim vBC As Double = ValorN(vP.ICMS_Normal_BaseValor)
            Dim vPICMS As Double = ValorN(vP.ICMS_Normal_Perc)
            Dim vVICMS As Double = ValorN(vP.ICMS_Normal_ValorICMS)
            ' Missing values are derived from each other. A value of 18.00 at 18 percent gives a
            ' base of 100.00, and a base of 100.00 at 12 percent with no value gives 12.00.
            If vBC = 0 And vVICMS > 0 And vPICMS > 0 Then vBC = Math.Round(vVICMS * 100 / vPICMS, 2)
            If vVICMS = 0 And vBC > 0 Then vVICMS = Math.Round(vBC * vPICMS / 100, 2)
            Dim vBCST As Double = ValorN(vP.ICMS_ST_BaseValor)
            Dim vVST As Double = ValorN(vP.ICMS_ST_ValorICMS)
            ' These shared arrays hold the own-ICMS and ST child elements, so each group below
            ' lists its tags in the same order.
            Dim vProprio() As Object = {NfeEl("modBC", "3"), NfeEl("vBC", DecX(vBC)), NfeEl("pICMS", DecX(vPICMS, 4)), NfeEl("vICMS", DecX(vVICMS))}
            Dim vSubst() As Object = {NfeEl("modBCST", "4"), NfeEl("pMVAST", DecX(ValorN(vP.MVA), 4)), NfeEl("vBCST", DecX(vBCST)), NfeEl("pICMSST", DecX(ValorN(vP.ICMS_ST_Perc), 4)), NfeEl("vICMSST", DecX(vVST))}
            ' The Simples credit fields are always written as zero in groups 101 and 201.
            Dim vCred() As Object = {NfeEl("pCredSN", "0.0000"), NfeEl("vCredICMSSN", "0.00")}
            Dim vGrupo As XElement
            Dim vComProprio As Boolean = False, vComST As Boolean = False
            ' In the CSOSN branch, codes 300 and 400 share the 102 group and 203 shares the 202
            ' group. Every unlisted code falls to ICMSSN900 with the own-ICMS fields.
            If vCod.Length = 3 Then
                Select Case vCod
                    Case "101" : vGrupo = NfeEl("ICMSSN101", NfeEl("orig", vOrig), NfeEl("CSOSN", vCod), vCred)
                    Case "102", "103", "300", "400" : vGrupo = NfeEl("ICMSSN102", NfeEl("orig", vOrig), NfeEl("CSOSN", vCod))
                    Case "201" : vGrupo = NfeEl("ICMSSN201", NfeEl("orig", vOrig), NfeEl("CSOSN", vCod), vSubst, vCred) : vComST = True
                    Case "202", "203" : vGrupo = NfeEl("ICMSSN202", NfeEl("orig", vOrig), NfeEl("CSOSN", vCod), vSubst) : vComST = True
                    Case "500" : vGrupo = NfeEl("ICMSSN500", NfeEl("orig", vOrig), NfeEl("CSOSN", vCod))
                    Case Else : vGrupo = NfeEl("ICMSSN900", NfeEl("orig", vOrig), NfeEl("CSOSN", vCod), vProprio) : vComProprio = True
                End Select
            Else
                Select Case vCod
                    Case "00" : vGrupo = NfeEl("ICMS00", NfeEl("orig", vOrig), NfeEl("CST", vCod), vProprio) : vComProprio = True
                    Case "10" : vGrupo = NfeEl("ICMS10", NfeEl("orig", vOrig), NfeEl("CST", vCod), vProprio, vSubst) : vComProprio = True : vComST = True
                    ' The reduction is 100 minus the base percentage, never below 0; a base of 60
                    ' percent gives pRedBC 40.0000. Skip(1) drops the modBC already written before
                    ' pRedBC.
                    Case "20" : vGrupo = NfeEl("ICMS20", NfeEl("orig", vOrig), NfeEl("CST", vCod), NfeEl("modBC", "3"), NfeEl("pRedBC", DecX(Math.Max(0, 100 - ValorN(vP.ICMS_Normal_BasePerc)), 4)), vProprio.Skip(1).ToArray) : vComProprio = True
                    ' CST 40, 41 and 50 share the ICMS40 group. Any CST not listed becomes ICMS90
                    ' with the own-ICMS fields.
                    Case "40", "41", "50" : vGrupo = NfeEl("ICMS40", NfeEl("orig", vOrig), NfeEl("CST", vCod))
                    Case "51" : vGrupo = NfeEl("ICMS51", NfeEl("orig", vOrig), NfeEl("CST", vCod))
                    Case "60" : vGrupo = NfeEl("ICMS60", NfeEl("orig", vOrig), NfeEl("CST", vCod))
                    Case Else : vGrupo = NfeEl("ICMS90", NfeEl("orig", vOrig), NfeEl("CST", vCod), vProprio) : vComProprio = True
                End Select
            End If
            ' Only groups that actually write own-ICMS or ST fields add to the ICMSTot base and
            ' value totals, so exempt items contribute nothing there.
            If vComProprio Then vTotBC += vBC : vTotICMS += vVICMS
            If vComST Then vTotBCST += vBCST : vTotST += vVST
            Dim vImposto As XElement = NfeEl("imposto", NfeEl("ICMS", vGrupo))

            Dim vVIPI As Double = ValorN(vP.ValorIPI)
            If vVIPI > 0 Then
                ' IPI appears only when the item's IPI value is positive. It then uses fixed cEnq
                ' 999 and CST 50, with the item gross as the base.
                vImposto.Add(NfeEl("IPI", NfeEl("cEnq", "999"), NfeEl("IPITrib", NfeEl("CST", "50"), NfeEl("vBC", DecX(vBruto(i))), NfeEl("pIPI", DecX(ValorN(vP.AliqIPI), 4)), NfeEl("vIPI", DecX(vVIPI)))))
                vTotIPI += vVIPI
            End If
            Dim vCSTPIS As String = cFormat.Somente_Numero(vP.CSTPIS, "")
            If vCSTPIS = "" Then vCSTPIS = "99"
            ' The PIS CST defaults to "99" and is padded to two digits, so "1" becomes "01" and
            ' matches the cases in GrupoPISCOFINS.
            vCSTPIS = Format(CInt(vCSTPIS), "00")
            Dim vCSTCofins As String = cFormat.Somente_Numero(vP.CSTCofins, "")
            ' An empty COFINS CST takes the PIS CST.
            If vCSTCofins = "" Then vCSTCofins = vCSTPIS
            vImposto.Add(NfeEl("PIS", GrupoPISCOFINS("PIS", vCSTPIS, ValorN(vP.BasePIS), ValorN(vP.AliquotaPIS), ValorN(vP.ValorPIS))))
            vImposto.Add(NfeEl("COFINS", GrupoPISCOFINS("COFINS", vCSTCofins, ValorN(vP.BaseCofins), ValorN(vP.AliquotaCofins), ValorN(vP.ValorCofins))))
            vTotPIS += ValorN(vP.ValorPIS)
            vTotCOFINS += ValorN(vP.ValorCofins)

            ' nItem counts from 1 in list order, and infAdProd is written only for a non-empty
            ' complement.
            Dim vDet As XElement = NfeEl("det", New XAttribute("nItem", i + 1), vProd, vImposto)
            If vP.ComplementoProduto <> "" Then vDet.Add(NfeEl("infAdProd", vP.ComplementoProduto))
            vDets.Add(vDet)
        Next

        Dim vTotProd As Double = vBruto.Sum
        Dim vTotDesc As Double = Math.Round(vDesc.Sum, 2)
        ' The note total is rebuilt from the written item values, so it reflects any discount
        ' spread above rather than copying ValorTotalNota.
        Dim vTotNF As Double = Math.Round(vTotProd - vTotDesc + vTotST + vFrete.Sum + vOutro.Sum + vTotIPI, 2)

        '--- ide
        Dim vTpAmb As String = If(NFeIDE.TipoAmbiente = "2", "2", "1")
        ' idDest keeps "2" or "3" from TipoOperacao and is otherwise "1"; NFC-e always uses "1".
        Dim vIdDest As String = If(NFeIDE.TipoOperacao = "2" Or NFeIDE.TipoOperacao = "3", NFeIDE.TipoOperacao, "1")
        If vNFCe Then vIdDest = "1"
        ' NFC-e always counts as a final consumer. For NF-e, indFinal is "1" only when the
        ' recipient is not an ICMS contributor.
        Dim vIndFinal As String = If(vNFCe Or Not NFeDestinatario.ContribuinteICMS, "1", "0")
        Dim vIde As XElement = NfeEl("ide",
            NfeEl("cUF", vChave.Substring(0, 2)), NfeEl("cNF", NFeIDE.CodigoNF), NfeEl("natOp", NFeIDE.NaturezaOp),
            NfeEl("mod", vModelo), NfeEl("serie", CInt(NFeIDE.SerieNFe).ToString), NfeEl("nNF", CLng(NFeIDE.NumeroNFe).ToString),
            NfeEl("dhEmi", DataHoraXML(vEmissao)))
        ' dhSaiEnt is written only for NF-e.
        If Not vNFCe Then vIde.Add(NfeEl("dhSaiEnt", DataHoraXML(vSaida)))
        vIde.Add(NfeEl("tpNF", If(NFeIDE.TipoES = "0", "0", "1")), NfeEl("idDest", vIdDest),
                 NfeEl("cMunFG", cFormat.Somente_Numero(NFeEmitente.CodigoMunicipio, "")), NfeEl("tpImp", If(vNFCe, "4", "1")),
                 NfeEl("tpEmis", "1"), NfeEl("cDV", vChave.Substring(43, 1)), NfeEl("tpAmb", vTpAmb),
                 NfeEl("finNFe", If(NFeIDE.FinalidadeNFe = "", "1", NFeIDE.FinalidadeNFe)), NfeEl("indFinal", vIndFinal),
                 NfeEl("indPres", If(vNFCe, "1", If(NFeIDE.OperacaoPresencial = "", "1", NFeIDE.OperacaoPresencial))),
                 NfeEl("procEmi", "0"), NfeEl("verProc", "SolviVo"))
        Dim vRef As String = cFormat.Somente_Numero(NFeIDE.Referencia_Numero, "")
        ' A referenced document is written only when its digits form a full 44-digit key.
        If vRef.Length = 44 Then vIde.Add(NfeEl("NFref", NfeEl("refNFe", vRef)))

        '--- emit
        Dim vDocEmit As String = cFormat.Somente_Numero(NFeEmitente.CNPJ, "")
        ' An 11-digit document is written as CPF; any other length, including empty, as CNPJ.
        Dim vEmit As XElement = NfeEl("emit", NfeEl(If(vDocEmit.Length = 11, "CPF", "CNPJ"), vDocEmit), NfeEl("xNome", NFeEmitente.Nome))
        If NFeEmitente.NomeFantasia <> "" Then vEmit.Add(NfeEl("xFant", NFeEmitente.NomeFantasia))
        Dim vEnderEmit As XElement = NfeEl("enderEmit", NfeEl("xLgr", NFeEmitente.End_Rua), NfeEl("nro", If(NFeEmitente.End_Numero = "", "S/N", NFeEmitente.End_Numero)))
        If NFeEmitente.End_Complemento <> "" Then vEnderEmit.Add(NfeEl("xCpl", NFeEmitente.End_Complemento))
        vEnderEmit.Add(NfeEl("xBairro", NFeEmitente.End_Bairro), NfeEl("cMun", cFormat.Somente_Numero(NFeEmitente.CodigoMunicipio, "")),
                       NfeEl("xMun", NFeEmitente.Municipio), NfeEl("UF", NFeEmitente.UF), NfeEl("CEP", cFormat.Somente_Numero(NFeEmitente.CEP, "")),
                       NfeEl("cPais", "1058"), NfeEl("xPais", "BRASIL"))
        If cFormat.Somente_Numero(NFeEmitente.Telefone, "") <> "" Then vEnderEmit.Add(NfeEl("fone", cFormat.Somente_Numero(NFeEmitente.Telefone, "")))
        Dim vIEEmit As String = cFormat.Somente_Numero(NFeEmitente.InscricaoEstadual, "")
        ' A blank state registration is written as "ISENTO" and a blank CRT as "1".
        vEmit.Add(vEnderEmit, NfeEl("IE", If(vIEEmit = "", "ISENTO", vIEEmit)), NfeEl("CRT", If(NFeEmitente.CRT = "", "1", NFeEmitente.CRT)))

        '--- dest
        Dim vDocDest As String = cFormat.Somente_Numero(NFeDestinatario.CPF, "")
        Dim vDest As XElement = Nothing
        ' NF-e always carries dest, even without a document so the check below can report it.
        ' NFC-e carries dest only when a consumer document was given.
        If vDocDest <> "" Or Not vNFCe Then
            vDest = NfeEl("dest", NfeEl(If(vDocDest.Length = 11, "CPF", "CNPJ"), vDocDest))
            If NFeDestinatario.Nome <> "" Then vDest.Add(NfeEl("xNome", NFeDestinatario.Nome))
            If NFeDestinatario.Logradouro <> "" Then
                Dim vEnderDest As XElement = NfeEl("enderDest", NfeEl("xLgr", NFeDestinatario.Logradouro), NfeEl("nro", If(NFeDestinatario.Numero = "", "S/N", NFeDestinatario.Numero)))
                If NFeDestinatario.LogradouroComplemento <> "" Then vEnderDest.Add(NfeEl("xCpl", NFeDestinatario.LogradouroComplemento))
                vEnderDest.Add(NfeEl("xBairro", NFeDestinatario.Bairro), NfeEl("cMun", cFormat.Somente_Numero(NFeDestinatario.CodigoMunicipio, "")),
                               NfeEl("xMun", NFeDestinatario.Municipio), NfeEl("UF", NFeDestinatario.UF), NfeEl("CEP", cFormat.Somente_Numero(NFeDestinatario.CEP, "")),
                               NfeEl("cPais", "1058"), NfeEl("xPais", "BRASIL"))
                If cFormat.Somente_Numero(NFeDestinatario.Telefone, "") <> "" Then vEnderDest.Add(NfeEl("fone", cFormat.Somente_Numero(NFeDestinatario.Telefone, "")))
                vDest.Add(vEnderDest)
            End If
            Dim vIEDest As String = cFormat.Somente_Numero(NFeDestinatario.InscricaoEstadual, "")
            ' indIEDest 1 with the IE tag is written only for an NF-e recipient that is a
            ' contributor and has IE digits; every other case writes 9 with no IE.
            If NFeDestinatario.ContribuinteICMS And vIEDest <> "" And Not vNFCe Then
                vDest.Add(NfeEl("indIEDest", "1"), NfeEl("IE", vIEDest))
            Else
                vDest.Add(NfeEl("indIEDest", "9"))
            End If
            If NFeDestinatario.E_mail <> "" Then vDest.Add(NfeEl("email", NFeDestinatario.E_mail))
        End If

        '--- total, transp, cobr, pag, infAdic
        Dim vTotal As XElement = NfeEl("total", NfeEl("ICMSTot",
            NfeEl("vBC", DecX(vTotBC)), NfeEl("vICMS", DecX(vTotICMS)), NfeEl("vICMSDeson", "0.00"), NfeEl("vFCP", "0.00"),
            NfeEl("vBCST", DecX(vTotBCST)), NfeEl("vST", DecX(vTotST)), NfeEl("vFCPST", "0.00"), NfeEl("vFCPSTRet", "0.00"),
            NfeEl("vProd", DecX(vTotProd)), NfeEl("vFrete", DecX(vFrete.Sum)), NfeEl("vSeg", "0.00"), NfeEl("vDesc", DecX(vTotDesc)),
            NfeEl("vII", "0.00"), NfeEl("vIPI", DecX(vTotIPI)), NfeEl("vIPIDevol", "0.00"), NfeEl("vPIS", DecX(vTotPIS)),
            NfeEl("vCOFINS", DecX(vTotCOFINS)), NfeEl("vOutro", DecX(vOutro.Sum)), NfeEl("vNF", DecX(vTotNF))))

        Dim vModFrete As String = If(vNFCe, "9", CStr(NFeTransportador.ModoFrete))
        ' String.Contains is True for an empty string, which is why the empty value is tested
        ' separately. Anything outside 0, 1, 2, 3, 4 or 9 falls back to 9.
        If Not "012349".Contains(vModFrete) Or vModFrete = "" Then vModFrete = "9"
        Dim vTransp As XElement = NfeEl("transp", NfeEl("modFrete", vModFrete))
        ' NFC-e carries only modFrete; carrier, vehicle and volume details are written for NF-e
        ' alone.
        If Not vNFCe Then
            Dim vDocTransp As String = cFormat.Somente_Numero(NFeTransportador.CNPJ, "")
            If NFeTransportador.Nome <> "" Or vDocTransp <> "" Then
                Dim vTransporta As XElement = NfeEl("transporta")
                If vDocTransp <> "" Then vTransporta.Add(NfeEl(If(vDocTransp.Length = 11, "CPF", "CNPJ"), vDocTransp))
                If NFeTransportador.Nome <> "" Then vTransporta.Add(NfeEl("xNome", NFeTransportador.Nome))
                If NFeTransportador.Endereco <> "" Then vTransporta.Add(NfeEl("xEnder", NFeTransportador.Endereco))
                If NFeTransportador.Municipio <> "" Then vTransporta.Add(NfeEl("xMun", NFeTransportador.Municipio))
                If NFeTransportador.UFTransportador <> "" Then vTransporta.Add(NfeEl("UF", NFeTransportador.UFTransportador))
                vTransp.Add(vTransporta)
            End If
            If NFeTransportador.Placa <> "" Then
                ' Dashes are removed from the plate and it is upper-cased, e.g. "abc-1234" becomes
                ' "ABC1234".
                Dim vVeic As XElement = NfeEl("veicTransp", NfeEl("placa", NFeTransportador.Placa.Replace("-", "").ToUpper))
                If NFeTransportador.UFVeiculo <> "" Then vVeic.Add(NfeEl("UF", NFeTransportador.UFVeiculo))
                vTransp.Add(vVeic)
            End If
            For Each vV As NFeVolume In NFeVolumes
                Dim vVol As XElement = NfeEl("vol")
                ' The volume count is written as a whole number and the weights with 3 decimals.
                ' Non-numeric fields are left out, and a volume with no fields is not added.
                If IsNumeric(vV.qVol) Then vVol.Add(NfeEl("qVol", CLng(ValorN(vV.qVol)).ToString))
                If vV.Especie <> "" Then vVol.Add(NfeEl("esp", vV.Especie))
                If IsNumeric(vV.PesoL) Then vVol.Add(NfeEl("pesoL", DecX(ValorN(vV.PesoL), 3)))
                If IsNumeric(vV.PesoB) Then vVol.Add(NfeEl("pesoB", DecX(ValorN(vV.PesoB), 3)))
                If vVol.HasElements Then vTransp.Add(vVol)
            Next
        End If

        Dim vCobr As XElement = Nothing
        ' Billing appears only on NF-e with duplicatas. The original and net invoice values both
        ' equal the sum of the duplicatas, with zero discount.
        If NFeDuplicatas.Count > 0 And Not vNFCe Then
            Dim vTotDup As Double = NFeDuplicatas.Sum(Function(d) ValorN(d.ValorDupli))
            vCobr = NfeEl("cobr", NfeEl("fat", NfeEl("nFat", NFeIDE.NumeroNFe), NfeEl("vOrig", DecX(vTotDup)), NfeEl("vDesc", "0.00"), NfeEl("vLiq", DecX(vTotDup))))
            For Each vD As NFeDuplicata In NFeDuplicatas
                ' A due date that does not parse falls back to the current date.
                Dim vVenc As String = If(IsDate(vD.DataVenc), Format(CDate(vD.DataVenc), "yyyy-MM-dd"), Format(Date.Now, "yyyy-MM-dd"))
                vCobr.Add(NfeEl("dup", NfeEl("nDup", vD.NumeroDupli), NfeEl("dVenc", vVenc), NfeEl("vDup", DecX(ValorN(vD.ValorDupli)))))
            Next
        End If

        Dim vPag As XElement = NfeEl("pag")
        ' The payment list is built by PagamentosDFe, which uses the note total computed above for
        ' its single-payment fallback.
        Dim vPagamentos As List(Of NFePagamento) = PagamentosDFe(vTotNF)
        Dim vTotPago As Double = 0
        For Each vPg As NFePagamento In vPagamentos
            Dim vDetPag As XElement = NfeEl("detPag")
            If vPg.IndPagamento <> "" Then vDetPag.Add(NfeEl("indPag", vPg.IndPagamento))
            vDetPag.Add(NfeEl("tPag", vPg.Codigo), NfeEl("vPag", DecX(vPg.Valor)))
            ' Codes 03 and 04 are the card codes produced in PagamentosDFe, and they need a card
            ' group; tpIntegra defaults to "2".
            If vPg.Codigo = "03" Or vPg.Codigo = "04" Then vDetPag.Add(NfeEl("card", NfeEl("tpIntegra", If(vPg.TEFtpIntegra = "", "2", vPg.TEFtpIntegra))))
            vPag.Add(vDetPag)
            vTotPago += vPg.Valor
        Next
        ' Change is written when payments exceed the total and at least one payment is not code
        ' 90. For example, 100.00 paid against 87.50 gives vTroco 12.50.
        If Math.Round(vTotPago - vTotNF, 2) > 0 And vPagamentos.Exists(Function(p) p.Codigo <> "90") Then vPag.Add(NfeEl("vTroco", DecX(vTotPago - vTotNF)))

        '--- Documento
        Dim vInf As XElement = NfeEl("infNFe", New XAttribute("Id", "NFe" & vChave), New XAttribute("versao", "4.00"), vIde, vEmit)
        If Not IsNothing(vDest) Then vInf.Add(vDest)
        vInf.Add(vDets, vTotal, vTransp)
        If Not IsNothing(vCobr) Then vInf.Add(vCobr)
        vInf.Add(vPag)
        ' Every line break in the complementary information becomes ">", so infCpl is a single
        ' line; empty text leaves out infAdic.
        Dim vInfCpl As String = NFeIDE.InformacoesComplementares.Replace(vbCrLf, ">").Replace(vbLf, ">").Replace(vbCr, ">").Trim
        If vInfCpl <> "" Then vInf.Add(NfeEl("infAdic", NfeEl("infCpl", vInfCpl)))
        Dim vNFe As XElement = NfeEl("NFe", vInf)
        ' For NFC-e the QR code is also stored in NFeIDE.QRCode, and infNFeSupl is added after
        ' infNFe inside NFe.
        If vNFCe Then
            NFeIDE.QRCode = QRCodeNFCe(vChave, vTpAmb)
            vNFe.Add(NfeEl("infNFeSupl", NfeEl("qrCode", NFeIDE.QRCode), NfeEl("urlChave", "https://www.sefaz.rs.gov.br/nfce/consulta")))
        End If

        '--- Conferência do documento montado
        If vQtdItens = 0 Then vErros.Add("DF-e sem produtos.")
        If vDocEmit = "" Then vErros.Add("Emitente sem CNPJ.")
        If Not vNFCe And vDocDest = "" Then vErros.Add("Destinatário sem CPF/CNPJ.")

        ' varXML is set before any exit, so the caller receives the XML even when the function
        ' returns False.
        varXML = New XDocument(New XDeclaration("1.0", "UTF-8", Nothing), vNFe)
        ' With validation on, any error returns before saving. With it off, the file is saved and
        ' the errors are still returned.
        If vErros.Count > 0 And varValidar Then
            varMensagem = String.Join(vbCrLf, vErros)
            Return False
        End If
        ' A save failure is added to the error list instead of being thrown. Conector.Doc_PNxml is
        ' still set, and the function returns False.
        Try
            cFile.MKDirSub(varPathXML, False)
            varXML.Save(varPathXML)
        Catch ex As Exception
            vErros.Add("Erro ao gravar XML : " & ex.Message)
        End Try
        Conector.Doc_PNxml = varXML
        varMensagem = String.Join(vbCrLf, vErros)
        Return vErros.Count = 0
    End Function

    Private Shared Function GrupoPISCOFINS(varImposto As String, varCST As String, varBase As Double, varAliquota As Double, varValor As Double) As XElement
        ' Any tax name other than "PIS" produces COFINS tags.
        Dim vSigla As String = If(varImposto = "PIS", "PIS", "COFINS")
        ' CST 01 and 02 use the rate group and 04 to 09 the group with no values. Every other
        ' code, including 49 and 99, uses the "Outr" group with base, rate and value.
        Select Case varCST
            Case "01", "02"
                Return NfeEl(vSigla & "Aliq", NfeEl("CST", varCST), NfeEl("vBC", DecX(varBase)), NfeEl("p" & vSigla, DecX(varAliquota, 4)), NfeEl("v" & vSigla, DecX(varValor)))
            Case "04", "05", "06", "07", "08", "09"
                Return NfeEl(vSigla & "NT", NfeEl("CST", varCST))
            Case Else
                Return NfeEl(vSigla & "Outr", NfeEl("CST", varCST), NfeEl("vBC", DecX(varBase)), NfeEl("p" & vSigla, DecX(varAliquota, 4)), NfeEl("v" & vSigla, DecX(varValor)))
        End Select
    End Function

    ''' <summary>
    ''' Data e hora com o fuso, como a SEFAZ pede: 2024-05-10T14:30:00-03:00.
    ''' </summary>
    Private Shared Function DataHoraXML(varData As Date) As String
        ' The date is marked as local time, so the offset comes from the machine's time zone at
        ' that date and not from any value in the document.
        Return New DateTimeOffset(DateTime.SpecifyKind(varData, DateTimeKind.Local)).ToString("yyyy-MM-ddTHH:mm:sszzz", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Pagamentos do documento: os de NFePagamentos; sem eles, os da venda (pagamentos com o
    ''' Id_Referencia do documento); sem venda, um só do valor da nota (sem pagamento para
    ''' devolução e ajuste).
    ''' </summary>
    Private Function PagamentosDFe(varTotalNota As Double) As List(Of NFePagamento)
        ' When the document already has payments, the list itself is returned, and the other
        ' sources are ignored.
        If NFePagamentos.Count > 0 Then Return NFePagamentos
        Dim vLista As New List(Of NFePagamento)
        ' Finalidade 3 and 4 always get one payment with code 90 and value 0, and the sale's
        ' payments are not read.
        If NFeIDE.FinalidadeNFe = "3" Or NFeIDE.FinalidadeNFe = "4" Then
            vLista.Add(New NFePagamento With {.Codigo = "90", .Valor = 0, .DescricaoPagamento = "Sem pagamento"})
            Return vLista
        End If
        ' The reference is the one saved by Grava_DFe. When it is empty, no query runs and the
        ' fallback below is used.
        If vIdReferenciaDFe <> "" Then
            Try
                mVariaveisG.vgADOComLoc.OpenBD("")
                ' Rows whose TipoES is 'S' are excluded, while NULL and any other value are
                ' included.
                Using vCmd As New MySqlCommand("Select CodigoPagamento, TipoCD, Valor from pagamentos Where Id_Referencia = @ref and (TipoES is null or TipoES <> 'S')", mVariaveisG.vgADOComLoc.vADOComLoc)
                    vCmd.Parameters.AddWithValue("@ref", vIdReferenciaDFe)
                    Using vLeitor As MySqlDataReader = vCmd.ExecuteReader()
                        While vLeitor.Read()
                            Dim vCodigo As String = vLeitor("CodigoPagamento").ToString.ToUpper
                            Dim vPg As New NFePagamento With {.Valor = ValorN(vLeitor("Valor")), .IndPagamento = NFeIDE.IndPagamento}
                            ' Prefixes are tested in order and the first match wins. For example,
                            ' "CHEQUE" becomes 02, "CARTAO" or "CRT" becomes 03 or 04, and
                            ' "CREDIARIO" becomes 05.
                            Select Case True
                                Case vCodigo.StartsWith("DIN") : vPg.Codigo = "01"
                                Case vCodigo.StartsWith("CH") : vPg.Codigo = "02"
                                ' TipoCD "D" gives code 04; every other value gives 03.
                                Case vCodigo.StartsWith("CRT") Or vCodigo.StartsWith("CART") : vPg.Codigo = If(vLeitor("TipoCD").ToString.ToUpper = "D", "04", "03")
                                Case vCodigo.StartsWith("PIX") : vPg.Codigo = "17"
                                Case vCodigo.StartsWith("BOL") : vPg.Codigo = "15"
                                Case vCodigo.StartsWith("VALE"), vCodigo.StartsWith("PRZ"), vCodigo.StartsWith("CRED") : vPg.Codigo = "05"
                                Case Else : vPg.Codigo = "99"
                            End Select
                            ' Rows with zero or negative values are skipped, so a sale with only
                            ' such rows reaches the fallback.
                            If vPg.Valor > 0 Then vLista.Add(vPg)
                        End While
                    End Using
                End Using
            Catch ex As Exception
                ' Any error discards the rows already read, so the document never carries a
                ' partial list and falls back to a single payment.
                vLista.Clear()
            End Try
        End If
        ' The fallback is one payment of the whole note total: code 05 when IndPagamento is "1",
        ' otherwise code 01.
        If vLista.Count = 0 Then vLista.Add(New NFePagamento With {.Codigo = If(NFeIDE.IndPagamento = "1", "05", "01"), .Valor = varTotalNota, .IndPagamento = NFeIDE.IndPagamento})
        Return vLista
    End Function

    ''' <summary>
    ''' Endereço do QR Code da NFC-e (versão 2, emissão on-line) da SEFAZ-RS:
    ''' chave|2|ambiente|token|SHA-1(chave|2|ambiente|token + CSC).
    ''' </summary>
    Private Function QRCodeNFCe(varChave As String, varTpAmb As String) As String
        ' The token keeps only its digits, defaults to "1" and loses leading zeros through CInt,
        ' e.g. "000001" becomes "1".
        Dim vToken As String = cFormat.Somente_Numero(NFeEmitente.IDTokenCscSEFAZ, "")
        If vToken = "" Then vToken = "1"
        vToken = CInt(vToken).ToString
        Dim vParametros As String = varChave & "|2|" & varTpAmb & "|" & vToken
        Dim vHash As String
        Using vSHA As System.Security.Cryptography.SHA1 = System.Security.Cryptography.SHA1.Create()
            ' The CSC is appended only to the hashed text, never to the URL. BitConverter gives
            ' uppercase hex pairs and the dashes are removed.
            vHash = BitConverter.ToString(vSHA.ComputeHash(System.Text.Encoding.UTF8.GetBytes(vParametros & NFeEmitente.CSCSefaz))).Replace("-", "")
        End Using
        ' The query string is the four parameters followed by the hash, all separated by "|".
        Return "https://www.sefaz.rs.gov.br/NFCE/NFCE-COM.aspx?p=" & vParametros & "|" & vHash
    End Function
#End Region

End Class
