' Reads a stored fiscal document into an NFe_VeltaTia object, splits a 44-digit access key back
' into its fields, and builds such a key with its check digit. DFe_LeBancoDados reads the header
' row joined with its client, then the item rows and volume rows linked to it. When asked, it also
' refreshes each item's CST and NCM from the product table and then lets PreencheCFOP reset every
' CFOP from the operation table. The emitter comes from the shared vcEmpresaDados, and
' DFe_Gera_Chave later reads that UF and CNPJ together with the date, series, number, CodigoNF and
' model set here.
Imports MessagingToolkit.QRCode.Codec
Imports System.Xml
Imports BarcodeLib
Imports System.Drawing.Imaging

Partial Public Class NFe_VeltaTia


    Implements IDisposable

    ''' <summary>
    ''' Doubles each backslash and single quote so the value can sit inside a quoted SQL literal:
    ''' O'Brien becomes O''Brien and a\b becomes a\\b.
    ''' </summary>
    Private Shared Function SqlTexto(valor As String) As String
        Return Replace(Replace(valor, "\", "\\"), "'", "''")
    End Function

    ''' <summary>
    ''' Returns a new object filled from the dfec row, or Nothing when no row is found. A non-empty
    ''' varIdDFeC selects by Id. Otherwise the document is selected by type, number and series.
    ''' varTipoDFe is ByRef, so a caller passing "55" or "65" gets back "NFe" or "NFCe".
    ''' </summary>
    Public Function DFe_LeBancoDados(ByRef vADOComDFe As cBancoDados,
                                     ByRef varIdDFeC As String,
                                     ByRef varTipoDFe As String,
                                     varNumeroDFe As String,
                                     varSerieDFe As String,
                                     varAtualizaDados As Boolean) As NFe_VeltaTia


        If IsNumeric(varNumeroDFe) Then
            ' Pads a numeric number to six digits to match how NumeroDFe is stored, so "45"
            ' becomes "000045". Non-numeric input is left as given.
            varNumeroDFe = Format(CDbl(varNumeroDFe) * 1, "000000")
        End If
        If varTipoDFe = "55" Then varTipoDFe = "NFe"
        If varTipoDFe = "65" Then varTipoDFe = "NFCe"


        Dim vSQLWhere As String = ""
        vSQLWhere = " Where TipoDFe = '" & SqlTexto(varTipoDFe) & "' and NumeroDFe = '" & SqlTexto(varNumeroDFe) & "' and SerieDFe = '" & SqlTexto(varSerieDFe) & "'"
        If varIdDFeC <> "" Then
            ' An Id replaces the whole filter instead of being added to it, so type, number and
            ' series are then ignored.
            vSQLWhere = " Where dfec.Id = '" & SqlTexto(varIdDFeC) & "' "
        End If

        Dim vSQLJun As String = ""
        vSQLJun = vSQLJun & "Left Join clientes on clientes.id = dfec.ParticipanteId "

        Dim vSQLCmd As String = ""
        vSQLCmd += "Select dfec.*, clientes.* "
        vSQLCmd += "From dfec "
        vSQLCmd = vSQLCmd & vSQLJun & vSQLWhere

        Dim rowDFec = vADOComDFe.FindRow(vSQLCmd)

        ' A set vIDNew after FindRow is taken to mean no match, and nothing is built.
        If vADOComDFe.vIDNew Then Return Nothing

        Dim JSONNFe As New NFe_VeltaTia

        JSONNFe.NFeIDE._DFeId = rowDFec("Id").ToString

        JSONNFe.NFeIDE._GeraMovEstoque = rowDFec("GeraMovEstoque").ToString

        JSONNFe.NFeIDE.NumeroNFe = rowDFec("NumeroDFe").ToString
        JSONNFe.NFeIDE.SerieNFe = rowDFec("SerieDFe").ToString
        JSONNFe.NFeIDE.CodigoNF = rowDFec("CodigoNF").ToString

        ' The exit time is the moment of reading, not a stored value.
        JSONNFe.NFeIDE.DataHoraSaida = CStr(Now)

        JSONNFe.NFeIDE._CodigoOperacao = rowDFec("CodigoOperacao").ToString
        ' An empty operation code falls back to "001", the only code for which PreencheCFOP does
        ' anything.
        If JSONNFe.NFeIDE._CodigoOperacao = "" Then JSONNFe.NFeIDE._CodigoOperacao = "001"


        JSONNFe.NFeIDE.NaturezaOp = rowDFec("NaturezaOperacao").ToString
        If JSONNFe.NFeIDE.NaturezaOp = "" Then JSONNFe.NFeIDE.NaturezaOp = "--Venda--"
        JSONNFe.NFeIDE.IndPagamento = rowDFec("IndPagamento").ToString

        If JSONNFe.NFeIDE.IndPagamento = "" Then JSONNFe.NFeIDE.IndPagamento = "0"

        '0 - pagamento à vista' 1 '- pagamento à prazo

        JSONNFe.NFeIDE.TipoDoc = rowDFec("TipoDFe").ToString
        ' Turns the stored type name back into the model code ("NFe" to "55", "NFCe" to "65"),
        ' reversing the mapping at the top.
        If JSONNFe.NFeIDE.TipoDoc = "NFe" Then JSONNFe.NFeIDE.TipoDoc = "55"
        If JSONNFe.NFeIDE.TipoDoc = "NFCe" Then JSONNFe.NFeIDE.TipoDoc = "65"

        ' Only "E" gives entry "0"; any other value, empty included, is treated as exit "1".
        If rowDFec("TipoES").ToString = "E" Then
            JSONNFe.NFeIDE.TipoES = "0"
        Else
            JSONNFe.NFeIDE.TipoES = "1"
        End If


        JSONNFe.NFeIDE.FinalidadeNFe = "1"
        If rowDFec("FinalidadeDFe").ToString <> "" Then
            JSONNFe.NFeIDE.FinalidadeNFe = rowDFec("FinalidadeDFe").ToString
        End If

        JSONNFe.NFeIDE.Referencia_Numero = rowDFec("ReferenciamentoChave").ToString

        ' DataEmissao must parse as a date, or CType throws. The stored HoraEmissao text is
        ' appended unchanged after the dd/MM/yyyy date.
        JSONNFe.NFeIDE.DataHoraEmissao = (Format(CType(rowDFec("DataEmissao").ToString, Date), "dd/MM/yyyy")) & " " & rowDFec("HoraEmissao").ToString

        JSONNFe.NFeIDE.InformacoesComplementares = rowDFec("Observacao").ToString

        ' The emitter is the shared company data, not anything from the row.
        JSONNFe.NFeEmitente = vcEmpresaDados

        Dim NFCe_Cab As TipoCabechalhoNFCe

        If IO.File.Exists(AppS_Path() & "\Relatorios\imagens\Rel-NFCe.jpg") Then
            JSONNFe.PathLogoCliente = AppS_Path() & "\Relatorios\imagens\Rel-NFCe.jpg"
            NFCe_Cab = TipoCabechalhoNFCe.LogoEsquerdo
        End If
        ' When both logo files exist, this check runs second, so the centred logo and its header
        ' type win.
        If IO.File.Exists(AppS_Path() & "\Relatorios\imagens\Rel-NFCeC.jpg") Then
            JSONNFe.PathLogoCliente = AppS_Path() & "\Relatorios\imagens\Rel-NFCeC.jpg"
            NFCe_Cab = TipoCabechalhoNFCe.LogoCenter
        End If


        JSONNFe.NFeIDE.OperacaoPresencial = rowDFec("OperacaoPresencial").ToString
        '***************DESTINATARIO**************
        JSONNFe.NFeDestinatario.CPF = rowDFec("CPF").ToString

        JSONNFe.NFeDestinatario.Nome = rowDFec("Nome").ToString

        JSONNFe.NFeDestinatario.Logradouro = rowDFec("Endereco").ToString

        JSONNFe.NFeDestinatario.LogradouroComplemento = rowDFec("Complemento").ToString

        JSONNFe.NFeDestinatario.Numero = rowDFec("Numero").ToString

        JSONNFe.NFeDestinatario.CEP = rowDFec("CEP").ToString

        JSONNFe.NFeDestinatario.Bairro = rowDFec("Bairro").ToString

        JSONNFe.NFeDestinatario.CodigoMunicipio = rowDFec("CodigoMunicipio").ToString

        JSONNFe.NFeDestinatario.Municipio = rowDFec("Municipio").ToString

        JSONNFe.NFeDestinatario.UF = rowDFec("UF").ToString

        JSONNFe.NFeDestinatario.ContribuinteICMS = False
        If rowDFec("ContribuinteICMS").ToString <> "" Then
            ' Any non-empty value goes through CType, so it must be text that VB can convert to
            ' Boolean. Empty leaves False.
            JSONNFe.NFeDestinatario.ContribuinteICMS = CType(rowDFec("ContribuinteICMS").ToString, Boolean)
        End If

        JSONNFe.NFeDestinatario.InscricaoEstadual = rowDFec("InscricaoEstadual").ToString

        JSONNFe.NFeDestinatario.E_mail = rowDFec("E_mail").ToString

        JSONNFe.NFeDestinatario.Telefone = rowDFec("Telefone").ToString
        '***************DESTINATARIO**************


        Dim varDFeId As String = rowDFec("Id").ToString
        ' Items are linked by Id_Referencia, the text "DFE-" plus the header Id; Id 123 matches
        ' 'DFE-123'.
        Dim dtDFei = vADOComDFe.FillTable("dfei", "Id_Referencia = 'DFE-" & varDFeId & "'")
        Dim itemProduto As Integer

        '***************DETALHES


        For itemProduto = 0 To dtDFei.Rows.Count - 1
            Dim oDet As New NFeProduto()
            oDet.TipoItem = "0"


            oDet._DFeId = dtDFei.Rows(itemProduto)("Id").ToString

            oDet.CodigoProduto = dtDFei.Rows(itemProduto)("CodigoProduto").ToString
            oDet.Descricao = dtDFei.Rows(itemProduto)("Descricao").ToString
            oDet.CFOP = dtDFei.Rows(itemProduto)("CFOP").ToString
            oDet.CST = dtDFei.Rows(itemProduto)("CST_ICMS").ToString
            oDet.NCM = dtDFei.Rows(itemProduto)("NCM").ToString

            '####################################
            '##Captura os dados do Produto.

            If varAtualizaDados Then
                vSQLWhere = "Where CodigoProduto = '" & SqlTexto(oDet.CodigoProduto) & "' "

                vSQLJun = "Left Join tributacaoicms On tributacaoicms.id = produtos.idicms "

                vSQLCmd = "Select * from produtos "
                vSQLCmd = vSQLCmd & vSQLJun & vSQLWhere

                Dim DRProdutos = vADOComDFe.FindRow(vSQLCmd)

                If vADOComDFe.vIDNew = False And Not IsNothing(DRProdutos) Then

                    ' A CST already saved on the item is kept. Otherwise CSOSN is used, or cstICMS
                    ' when the company's CRT is "3".
                    If oDet.CST = "" Then
                        oDet.CST = DRProdutos("CSOSN").ToString
                        If vcEmpresaDados.CRT = "3" Then
                            oDet.CST = DRProdutos("cstICMS").ToString
                        End If

                    End If

                    ' NCM_SH always replaces the item's NCM here, even a non-empty one, and also
                    ' serves as its description.
                    oDet.NCM = DRProdutos("NCM_SH").ToString
                    oDet.NCMDescricao = DRProdutos("NCM_SH").ToString
                End If

                ' An NCM with no digits at all, from the item or the product, is replaced by the
                ' zero placeholder.
                If Somente_Numero(oDet.NCM, "") = "" Then
                    oDet.NCM = "0000.00.00"
                End If
            End If


            '####################################

            oDet.Unidade = dtDFei.Rows(itemProduto)("Unidade").ToString

            ' Amounts and rates are copied as text straight from the item row, with no
            ' recalculation.
            oDet.Quantidade = dtDFei.Rows(itemProduto)("Quantidade").ToString
            oDet.ValorUnitario = dtDFei.Rows(itemProduto)("ValorUnitario").ToString
            oDet.ValorTotal = dtDFei.Rows(itemProduto)("Subtotal").ToString

            oDet.Desconto = dtDFei.Rows(itemProduto)("ValorDesconto").ToString
            oDet.Frete = dtDFei.Rows(itemProduto)("ValorFrete").ToString
            oDet.OutrasDespesas = dtDFei.Rows(itemProduto)("ValorDespesas").ToString

            oDet.ICMS_Normal_BasePerc = dtDFei.Rows(itemProduto)("Base_ICMS_Normal").ToString
            oDet.ICMS_Normal_Perc = dtDFei.Rows(itemProduto)("PICMS_Normal").ToString
            oDet.ICMS_Normal_ValorICMS = dtDFei.Rows(itemProduto)("ICMS_Normal").ToString


            oDet.MVA = dtDFei.Rows(itemProduto)("MVA").ToString
            oDet.ICMS_ST_Perc = dtDFei.Rows(itemProduto)("PICMS_ST").ToString
            oDet.ICMS_ST_ValorICMS = dtDFei.Rows(itemProduto)("ICMS_ST").ToString


            oDet.CSTPIS = dtDFei.Rows(itemProduto)("CST_PIS").ToString

            JSONNFe.NFeProdutos.Add(oDet)
        Next
        ' Totals come from the header row, not from summing the items read above.
        JSONNFe.NFeTotalizador.ValorFrete = rowDFec("ValorFrete").ToString

        JSONNFe.NFeTotalizador.ValorOutrasDespesas = rowDFec("ValorDespesas").ToString

        JSONNFe.NFeTotalizador.ValorDesconto = rowDFec("ValorDesconto").ToString

        JSONNFe.NFeTotalizador.ValorTotalNota = rowDFec("TotalNotaFiscal").ToString


        '****************************************
        Dim dtDFeVOlume = vADOComDFe.FillTable("dfeVol", "Id_Referencia = 'DFE-" & varDFeId & "'")

        Dim itemVolume As Integer

        '***************DETALHES

        For itemVolume = 0 To dtDFeVOlume.Rows.Count - 1
            Dim oDet As New NFeVolume()

            oDet.qVol = dtDFeVOlume.Rows(itemVolume)("Volumes").ToString
            oDet.Especie = dtDFeVOlume.Rows(itemVolume)("Especie").ToString

            oDet.PesoL = dtDFeVOlume.Rows(itemVolume)("PesoLiquido").ToString
            oDet.PesoB = dtDFeVOlume.Rows(itemVolume)("PesoBruto").ToString

            JSONNFe.NFeVolumes.Add(oDet)
        Next

        ' Runs after the items are added because PreencheCFOP rewrites their CFOP.
        If varAtualizaDados Then
            PreencheCFOP(vADOComDFe, JSONNFe)
        End If

        Return JSONNFe
    End Function

    ''' <summary>
    ''' Overwrites every item's CFOP from the operations row for code "001". Items whose CST is in
    ''' the list get CodigoCFOPST, and the rest get CodigoCFOP. For example, CST "060" forms "C060,"
    ''' and gets the ST CFOP, while "00" forms "C00," and gets the normal one.
    ''' </summary>
    Private Shared Sub PreencheCFOP(ByRef vADOComDFe As cBancoDados, ByRef varDFe As NFe_VeltaTia)
        If varDFe.NFeIDE._CodigoOperacao <> "001" Then
            Exit Sub
        End If

        Dim rowOperacao = vADOComDFe.FindRow("operacoes", "Codigo = '" & varDFe.NFeIDE._CodigoOperacao & "'")

        ' Leaves every CFOP unchanged when the operation row is not found.
        If Not vADOComDFe.vIDNew Then
            Dim vCSTICMS_CFOPST = "C010,C060,C0500,C0201,C0202,"
            Dim x As Integer
            For x = 0 To varDFe.NFeProdutos.Count - 1
                ' The trailing comma matches whole codes only, so a CST that is a prefix of a listed
                ' code, such as 01 inside C010, keeps the normal CFOP.
                If InStr(vCSTICMS_CFOPST, "C" & varDFe.NFeProdutos(x).CST & ",") Then
                    varDFe.NFeProdutos(x).CFOP = rowOperacao("CodigoCFOPST").ToString
                Else
                    varDFe.NFeProdutos(x).CFOP = rowOperacao("CodigoCFOP").ToString
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Fills the given object in place from the key and returns it. When the key does not have 44
    ''' digits it returns Nothing and leaves the object untouched.
    ''' </summary>
    Public Shared Function DFe_Quebra_Chavxxxxe(ByRef varNFeLoc As NFe_VeltaTia, varChave As String) As NFe_VeltaTia
        ' The key is read by its digits alone, so spaces or dots between the groups, as printed,
        ' are dropped. Layout: 0 UF, 2 yyMM, 6 CNPJ, 20 model, 22 series, 25 number, 34 emission
        ' type, 35 CodigoNF, 43 check digit.
        varChave = Somente_Numero(varChave, "")
        If varChave.Length <> 44 Then Return Nothing
        Dim vCNPJ As String = varChave.ToString.Substring(6, 14)
        Dim vAAMM As String = varChave.ToString.Substring(2, 4)
        Dim vModelo As String = varChave.ToString.Substring(20, 2)

        varNFeLoc.NFeEmitente.CNPJ = vCNPJ

        varNFeLoc.NFeIDE.SerieNFe = varChave.ToString.Substring(22, 3)
        varNFeLoc.NFeIDE.NumeroNFe = varChave.ToString.Substring(25, 9)
        varNFeLoc.NFeIDE.CodigoNF = varChave.ToString.Substring(35, 8)

        varNFeLoc.NFeIDE.TipoDoc = vModelo

        If vModelo = "55" Then vModelo = "NFe"
        If vModelo = "65" Then vModelo = "NFCe"


        ' Appends a path shaped \Arqs\CNPJ\NFe\20yyMM\NFe\key-nfe.xml. A model other than 55 or 65
        ' appears in it as the raw two digits.
        varNFeLoc.Path_ACBr &= "\Arqs\" & vCNPJ & "\" & vModelo & "\20" & vAAMM & "\" & vModelo & "\" & varChave & "-nfe.xml"
        Return varNFeLoc
    End Function

    ''' <summary>
    ''' Same split as above, but on a newly created object. A key without 44 digits gives Nothing.
    ''' </summary>
    Public Shared Function DFe_Quebra_Chaxxxxve(varChave As String) As NFe_VeltaTia
        varChave = Somente_Numero(varChave, "")
        If varChave.Length <> 44 Then Return Nothing

        Dim varNovoNFe As New NFe_VeltaTia

        Dim vCNPJ As String = varChave.ToString.Substring(6, 14)
        Dim vAAMM As String = varChave.ToString.Substring(2, 4)
        Dim vModelo As String = varChave.ToString.Substring(20, 2)

        varNovoNFe.NFeEmitente.CNPJ = vCNPJ

        varNovoNFe.NFeIDE.SerieNFe = varChave.ToString.Substring(22, 3)
        varNovoNFe.NFeIDE.NumeroNFe = varChave.ToString.Substring(25, 9)
        varNovoNFe.NFeIDE.CodigoNF = varChave.ToString.Substring(35, 8)

        varNovoNFe.NFeIDE.TipoDoc = vModelo

        If vModelo = "55" Then vModelo = "NFe"
        If vModelo = "65" Then vModelo = "NFCe"


        varNovoNFe.Path_ACBr &= "\Arqs\" & vCNPJ & "\" & vModelo & "\20" & vAAMM & "\" & vModelo & "\" & varChave & "-nfe.xml"

        Return varNovoNFe
    End Function

    Public Function DFe_Gera_Chave() As String
        ' Cleared first because any text left here by the checks below marks an error, and the key
        ' is only computed while it stays empty.
        Me.NFeIDE.ChaveDocumento = ""

        Dim cTipoEmissao As String = "1" 'Para NFCe deve ser 1-NORMAL.
        '        01 NORMAL – 
        '02 CONTINGÊNCIA FS-IA
        '03 CONTINGÊNCIA SCAN(Sistema deContingência do Ambiente Nacional)
        '04 CONTINGÊNCIA DPEC(Declaração Prévia da Emissão em Contingência)
        '05 CONTINGÊNCIA FS-DA
        '08 CONTINGÊNCIASVC-AN(SEFAZ Virtual de Contingência do AN)
        '09 CONTINGÊNCIASVC-RS(SEFAZ Virtual de Contingência do RS)
        'Consulte qual possibilidade atende a sua necessidade.

        ' O Mês de 1 à 9 requer um ZERO a esquerda.
        'Ex.: Se (Mês = 1) = “01” ou Se (Mês = 9) = “09”.
        Dim vCUF As String = Me.NFeEmitente.UF
        ' The UF becomes its IBGE code (RS -> 43); an unknown UF leaves ChaveDocumento as "Erro-UF".
        Dim vUFs As String = "RO11AC12AM13RR14PA15AP16TO17MA21PI22CE23RN24PB25PE26AL27SE28BA29MG31ES32RJ33SP35PR41SC42RS43MS50MT51GO52DF53"
        ' Accepts a match only at a position one past a multiple of 4, the start of a UF-plus-code
        ' entry. For RS, InStr gives 89, 89 Mod 4 = 1, and Mid from 91 yields "43".
        If vCUF.Length = 2 AndAlso InStr(vUFs, vCUF) Mod 4 = 1 Then vCUF = Mid(vUFs, InStr(vUFs, vCUF) + 2, 2)

        Dim vAAMM As String = Format(CDate(Me.NFeIDE.DataHoraEmissao), "yyMM")
        Dim vCNPJ As String = Somente_Numero(Me.NFeEmitente.CNPJ, "")
        Dim varModelo As String = Digito3(Me.NFeIDE.SerieNFe)
        ' The document number is padded to nine digits, so 123 becomes "000000123".
        Dim varSerie As String = Format(CDbl(Me.NFeIDE.NumeroNFe) * 1, "000000000")
        Dim vCNF As String = Me.NFeIDE.CodigoNF   'calculo

        Dim vTipoDoc As String = Me.NFeIDE.TipoDoc

        If Not IsNumeric(vCUF) Then
            Me.NFeIDE.ChaveDocumento = "Erro-UF"
        End If

        ' MEI documents get a plain "MEI-number-CodigoNF" identifier with no check digit. This
        ' return comes before the error check, so an "Erro-UF" set just above is overwritten.
        If vTipoDoc.ToUpper = "MEI" Then
            Me.NFeIDE.ChaveDocumento = "MEI" & "-" & varSerie & "-" & vCNF
            Return Me.NFeIDE.ChaveDocumento
        End If

        Dim vChave As String = vCUF & vAAMM & vCNPJ & vTipoDoc & varModelo & varSerie & cTipoEmissao & vCNF

        ' The parts must total 43 characters before the check digit is added. A wrong-length CNPJ,
        ' series, number or CodigoNF makes "Erro-Calculo" replace any earlier error.
        If Not vChave.Length = 43 Then
            Me.NFeIDE.ChaveDocumento = "Erro-Calculo"
        End If

        If Not Me.NFeIDE.ChaveDocumento = "" Then
            Return Me.NFeIDE.ChaveDocumento
        End If

        '####Chave##########################################

        Dim PESO As Integer = 2

        Dim soma As Integer = 0
        Dim i As Integer

        ' Weights 2 to 9 are applied from the rightmost digit leftward and then restart at 2. The
        ' 43rd character is multiplied by 2, the 36th by 9 and the 35th by 2 again.
        For i = 43 To 1 Step -1

            soma += CDbl(Mid(vChave, i, 1)) * PESO
            PESO = PESO + 1

            If PESO > 9 Then
                PESO = 2
            End If
        Next

        ' Subtracts 11 until the sum is at most 11, leaving 1 to 11 for any positive sum. Then 11
        ' minus that value is the digit. A sum of 250 reduces to 8, giving digit 3. A sum of 253
        ' stops at 11, giving 0.
        Do
            If soma <= 11 Then
                Exit Do
            End If
            soma = soma - 11

        Loop

        Dim resto As Integer = soma
        resto = 11 - resto

        ' A remainder of 1 would give 10, which is not a digit, so it becomes 0.
        If resto = 10 Then
            resto = 0
        End If

        vChave = vChave & CStr(resto)


        ' The finished key is stored only when it has exactly 44 characters, and is also returned
        ' to the caller.
        If vChave.Length = 44 Then
            Me.NFeIDE.ChaveDocumento = vChave
        Else
            Me.NFeIDE.ChaveDocumento = "erro"
        End If

        Return Me.NFeIDE.ChaveDocumento

    End Function

End Class
