' Reads an NFS-e XML response into the shared identification, emitter, recipient, service and
' totals objects, and computes and formats service taxes over those same objects. LeiaXML_NFSe
' fills the objects from the file and adds one service item per call. CalculeImpostos_NFSe derives
' per-item tax values and adds them into the totals, choosing rates from the recipient's document
' and substitute flag. Formata_Totalizadores_NFSe relies on the ISS retention code that
' CalculeImpostos_NFSe sets, so it belongs after it; it turns the accumulated totals into
' dot-decimal strings.
Imports System.Xml

Partial Public Class NFe_VeltaTia
    Implements IDisposable

    ''' <summary>
    ''' A recipient document with exactly 11 digits after Somente_Numero counts as an individual.
    ''' That switches off PIS/COFINS and zeroes the IR, INSS and CSLL rates before any value is
    ''' computed.
    ''' </summary>
    Private Sub CalculeImpostos_NFSe()
        NFeDestinatario.TributaNFSePICConfins = True

        If Len(cFormat.Somente_Numero(NFeDestinatario.CPF, "")) = 11 Then
            NFeDestinatario.TributaNFSePICConfins = False
        End If

        ' ISSQNRetido becomes "1" for a tax-substitute recipient and "2" otherwise;
        ' Formata_Totalizadores_NFSe later tests for "2".
        If NFeDestinatario.SubstitutoTrib = True Then
            NFeTotalizador.ISSQNRetido = "1"
        Else
            NFeTotalizador.ISSQNRetido = "2"
        End If

        ' Rates are zeroed on the shared objects themselves, so they stay zero for any later use,
        ' not only for this calculation.
        If NFeDestinatario.TributaNFSePICConfins = False Then
            NFeDestinatario.IRPorcentagem = 0
            NFeEmitente.INSSPorcentagem = 0
            NFeEmitente.CSLLPorcentagem = 0
        End If

        For Each ItemServicos As NFeServico In NFeServicos
            If NFeDestinatario.TributaNFSePICConfins = False Then
                ItemServicos.PisPorcentagem = 0
                ItemServicos.CofinsPorcentagem = 0
            End If

            ' Each value is the service amount times a percentage, formatted to two decimals with
            ' the current culture's separator. For 1000 at an ISS rate of 5 the ISS value is
            ' 50.00, written 50,00 under a comma-decimal culture.
            ItemServicos.ISSQNBaseCalc = Format(ItemServicos.ValorServico, "0.00")
            ItemServicos.PisValor = Format(ItemServicos.ValorServico * (ItemServicos.PisPorcentagem / 100), "0.00")
            ItemServicos.CofinsValor = Format(ItemServicos.ValorServico * (ItemServicos.CofinsPorcentagem / 100), "0.00")
            ItemServicos.IRValor = Format(ItemServicos.ValorServico * (NFeDestinatario.IRPorcentagem / 100), "0.00")
            ItemServicos.ISSQNValor = Format(ItemServicos.ValorServico * (NFeEmitente.ISSQNPercentual / 100), "0.00")
            ItemServicos.CSLLValor = Format(ItemServicos.ValorServico * (NFeEmitente.CSLLPorcentagem / 100), "0.00")

            ' Totals are added to rather than assigned, so they build on whatever they held before
            ' the call. A second call over the same items adds the amounts again.
            NFeTotalizador.ValorTotalLiquido += ItemServicos.ValorServico
            NFeTotalizador.ValorTotalServicos += ItemServicos.ValorServico
            NFeTotalizador.ValorBaseCalculo += ItemServicos.ValorServico
            NFeTotalizador.ValorTotalISSQN += ItemServicos.ISSQNValor

            ' ISS is withheld only for a substitute recipient. With the numbers above and totals
            ' starting at zero, retained ISS grows by 50 and the net total falls from 1000 to 950.
            If NFeDestinatario.SubstitutoTrib = True Then
                NFeTotalizador.ISSQNValorRetido += ItemServicos.ISSQNValor
                NFeTotalizador.ValorTotalLiquido -= ItemServicos.ISSQNValor
            End If
        Next
    End Sub

    ''' <summary>
    ''' Deductions are the sum of the two discounts. Each total is then round-tripped through Double
    ''' and written back as a two-decimal string with a dot.
    ''' </summary>
    Private Sub Formata_Totalizadores_NFSe()
        NFeTotalizador.ValorTotalDeducoes = NFeTotalizador.ValorDescCond + NFeTotalizador.ValorDescIncond

        NFeTotalizador.ISSQNValorRetido = Replace(Format(Convert.ToDouble(NFeTotalizador.ISSQNValorRetido.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalPIS = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalPIS.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalCOFINS = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalCOFINS.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalISSQN = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalISSQN.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalCSLL = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalCSLL.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalIR = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalIR.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalServicos = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalServicos.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorBaseCalculo = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorBaseCalculo.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalLiquido = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalLiquido.ToString()), "0.00"), ",", ".")
        NFeTotalizador.ValorTotalDeducoes = Replace(Format(Convert.ToDouble(NFeTotalizador.ValorTotalDeducoes.ToString()), "0.00"), ",", ".")
        ' The note total is copied from the services total after it has been formatted, so both
        ' carry the same string.
        NFeTotalizador.ValorTotalNota = NFeTotalizador.ValorTotalServicos

        ' When ISS is not retained, the net total is reset to the services total and no
        ' subtraction remains. With retention it keeps the reduced amount from
        ' CalculeImpostos_NFSe.
        If NFeTotalizador.ISSQNRetido = "2" Then
            NFeTotalizador.ValorTotalLiquido = NFeTotalizador.ValorTotalServicos
        End If
    End Sub

    ''' <summary>
    ''' Returns the fixed string "100" whatever the object's state; nothing in the class is read to
    ''' produce it.
    ''' </summary>
    Public Function RetornoRPS_NFSe() As String
        Return "100"
    End Function

    Public Sub LeiaXML_NFSe(Optional ByVal varPathClienteXML As String = "")

        '------------------------------------------------------
        'Verifica se já está instanciada nova estrutura
        If IsNothing(Me.Conector) Then
            CrieNovaEstruturaClasses()
        End If

        ' An empty argument keeps the path already stored in Conector.Path_DocumentoXML. A
        ' non-empty one replaces it, and the new path stays stored for later use.
        If varPathClienteXML <> "" Then
            Conector.Path_DocumentoXML = varPathClienteXML
        End If

        Dim doc As XmlDocument = New XmlDocument()
        Dim xmlnode As XmlNode
        Dim str As String

        Try
            ' Any load failure, including a missing file or malformed XML, shows a message box and
            ' returns with every object untouched.
            doc.Load(Conector.Path_DocumentoXML)
        Catch ex As Exception
            MsgBox("Não foi possível abrir o arquivo no formato XML de nota fiscal eletrônica." & vbCrLf &
            "Solicite outro arquivo.", MsgBoxStyle.Information, "Arquivo corrompido")
            Exit Sub
        End Try

        ' ChrW(47) is the slash, so the first query is
        ' EnviarLoteRpsSincronoResposta/ListaNfse/CompNfse/Nfse/InfNfse. If that finds nothing,
        ' the ConsultarNfseRpsResposta layout is tried.
        str = "EnviarLoteRpsSincronoResposta" & ChrW(47)
        xmlnode = doc.SelectSingleNode(str & "ListaNfse/CompNfse/Nfse/InfNfse")
        If xmlnode Is Nothing Then
            xmlnode = doc.SelectSingleNode("ConsultarNfseRpsResposta/CompNfse/Nfse/InfNfse")
        End If

        ' When neither root matches, the method returns without reading anything or reporting it.
        ' Each child lookup below expects its element to exist. A missing one gives Nothing,
        ' reading InnerText then throws, and the fields already assigned keep their new values.
        If Not xmlnode Is Nothing Then
            NFeIDE.NumeroNFe = xmlnode.SelectSingleNode("Numero").InnerText.ToString
            NFeIDE.DataHoraEmissao = xmlnode.SelectSingleNode("DataEmissao").InnerText.ToString
            NFeIDE.CodigoNF = xmlnode.SelectSingleNode("CodigoVerificacao").InnerText.ToString

            '--------------------------------TOTALIZADORES
            NFeTotalizador.ValorBaseCalculo = xmlnode.SelectSingleNode("ValoresNfse/BaseCalculo").InnerText.ToString
            ' Totals are stored as the text found in the file; no tax is recalculated here.
            NFeTotalizador.ValorAliquotaISSQN = xmlnode.SelectSingleNode("ValoresNfse/Aliquota").InnerText.ToString
            NFeTotalizador.ValorTotalISSQN = xmlnode.SelectSingleNode("ValoresNfse/ValorIss").InnerText.ToString
            NFeTotalizador.ValorTotalLiquido = xmlnode.SelectSingleNode("ValoresNfse/ValorLiquidoNfse").InnerText.ToString

            '----------------------------------------Emitente
            NFeEmitente.CNPJ = xmlnode.SelectSingleNode("PrestadorServico/IdentificacaoPrestador/CpfCnpj").InnerText.ToString
            NFeEmitente.InscricaoMunicipal = xmlnode.SelectSingleNode("PrestadorServico/IdentificacaoPrestador/InscricaoMunicipal").InnerText.ToString
            NFeEmitente.Nome = xmlnode.SelectSingleNode("PrestadorServico/RazaoSocial").InnerText.ToString
            NFeEmitente.NomeFantasia = xmlnode.SelectSingleNode("PrestadorServico/NomeFantasia").InnerText.ToString
            NFeEmitente.End_Rua = xmlnode.SelectSingleNode("PrestadorServico/Endereco/Endereco").InnerText.ToString
            NFeEmitente.End_Numero = xmlnode.SelectSingleNode("PrestadorServico/Endereco/Numero").InnerText.ToString
            NFeEmitente.End_Bairro = xmlnode.SelectSingleNode("PrestadorServico/Endereco/Bairro").InnerText.ToString
            NFeEmitente.CodigoMunicipio = xmlnode.SelectSingleNode("PrestadorServico/Endereco/CodigoMunicipio").InnerText.ToString
            NFeEmitente.UF = xmlnode.SelectSingleNode("PrestadorServico/Endereco/Uf").InnerText.ToString
            NFeEmitente.CEP = xmlnode.SelectSingleNode("PrestadorServico/Endereco/Cep").InnerText.ToString
            NFeEmitente.Telefone = xmlnode.SelectSingleNode("PrestadorServico/Contato/Telefone").InnerText.ToString
            NFeEmitente.E_mail = xmlnode.SelectSingleNode("PrestadorServico/Contato/Email").InnerText.ToString

            '----------------------------------------------- IDE
            NFeIDE.RPSNumero = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Rps/IdentificacaoRps/Numero").InnerText.ToString
            NFeIDE.RPSSerie = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Rps/IdentificacaoRps/Serie").InnerText.ToString
            NFeIDE.RPSTipo = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Rps/IdentificacaoRps/Tipo").InnerText.ToString

            '------------------------------------------ Serviços
            Dim ItemNFeServicos As New NFeServico
            ItemNFeServicos.ValorServico = Convert.ToDouble(xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Servico/Valores/ValorServicos").InnerText.ToString.Replace(".", ","))
            ItemNFeServicos.CNAE = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Servico/CodigoCnae").InnerText.ToString
            ItemNFeServicos.CodigoServicoMun = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Servico/CodigoTributacaoMunicipio").InnerText.ToString
            ItemNFeServicos.Descricao = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Servico/Discriminacao").InnerText.ToString
            ' NFeServicos is not cleared first, so each call appends one more item, and
            ' CalculeImpostos_NFSe processes all of them.
            NFeServicos.Add(ItemNFeServicos)

            '------------------------------------------ Destinatário
            NFeDestinatario.CPF = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/IdentificacaoTomador/CpfCnpj").InnerText.ToString
            NFeDestinatario.Nome = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/RazaoSocial").InnerText.ToString
            NFeDestinatario.Logradouro = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/Endereco/Endereco").InnerText.ToString
            NFeDestinatario.Numero = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/Endereco/Numero").InnerText.ToString
            NFeDestinatario.Bairro = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/Endereco/Bairro").InnerText.ToString
            NFeDestinatario.CodigoMunicipio = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/Endereco/CodigoMunicipio").InnerText.ToString
            NFeDestinatario.UF = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/Endereco/Uf").InnerText.ToString
            NFeDestinatario.CodigoPais = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/Endereco/CodigoPais").InnerText.ToString
            NFeDestinatario.CEP = xmlnode.SelectSingleNode("DeclaracaoPrestacaoServico/InfDeclaracaoPrestacaoServico/Tomador/Endereco/Cep").InnerText.ToString
        End If
    End Sub

End Class
