' Builds the XML request files for three service-invoice operations (emission, a lookup by RPS
' number, and a cancellation event) and saves each one into an Entrada\PNXmls\Transmissao folder
' under Conector.Path_Conector. GeraXML_NFSe first calls Valide_NFSe, which recalculates taxes,
' formats the totals and then checks the required fields. Only if that passes does it fill the
' Envio/RPS tree from NFeIDE, NFeEmitente, the first NFeServicos item, NFeTotalizador and
' NFeDestinatario. All three builders share Conector.Doc_PNxml, which each call replaces, and each
' adds a trailing separator to Path_Conector when it lacks one. The lookup and cancel builders
' take the RPS number as text and hard-code the environment and series.
Partial Public Class NFe_VeltaTia
    Implements IDisposable



    ''' <summary>
    ''' Returns False and writes no file when validation fails. Validation has side effects even
    ''' then, because Valide_NFSe recalculates taxes and reformats the totals before it checks
    ''' anything.
    ''' </summary>
    Public Function GeraXML_NFSe(ByRef varMsg As String) As Boolean

        If Not Valide_NFSe(Me) Then
            Return False
        Else
            ' Starts at 5 and is replaced by the first service's ISSQNValor only when that value
            ' is numeric. The empty Catch also keeps 5 when NFeServicos has no item 0, because the
            ' resulting exception is swallowed here.
            Dim Aliquota As Double = 5
            ' Produces a yyyy-MM-ddTHH:mm:ss stamp with no time-zone offset. The date comes from
            ' Date.Now and the time from a separate TimeOfDay read.
            Me.NFeIDE.DataHoraEmissao = Format(Date.Now, "yyyy-MM-dd") + "T" + Format(TimeOfDay, "HH:mm:ss")

            ' NaturezaOp and Status are forced to "1" on every emission, overwriting anything the
            ' caller set on NFeIDE.
            Me.NFeIDE.NaturezaOp = "1" 'SE NAO INFORMAR
            Me.NFeIDE.Status = "1"
            Try
                If IsNumeric(NFeServicos(0).ISSQNValor) Then
                    Aliquota = NFeServicos(0).ISSQNValor
                End If
            Catch ex As Exception

            End Try

            ' If the path is empty, Right returns "", so a backslash is appended and the output
            ' folder becomes relative to the working directory.
            If Not Right(Conector.Path_Conector, 1) = "\" And Not Right(Conector.Path_Conector, 1) = "/" Then
                Conector.Path_Conector &= "\"
            End If

            Dim varDirXML As String = Conector.Path_Conector & "\Entrada\PNXmls\Transmissao\"
            cFile.MKDirSub(varDirXML, False)
            ' The RPS number is parsed with CDbl and padded to six digits, so "42" gives
            ' NFSe-000042.xml and "1234567" keeps all seven digits. A non-numeric RPSNumero throws
            ' here, and nothing in this method catches it.
            varDirXML += "NFSe-" & Format(CDbl(Me.NFeIDE.RPSNumero) * 1, "000000") & ".xml"


            '/////////// Montagem do XML /////////////////////////////////////////
            With Conector
                ' Replaces any document left in Conector by an earlier call. The encoding is
                ' Nothing, so this declaration has no encoding attribute, unlike the lookup and
                ' cancel documents.
                .Doc_PNxml = New XDocument(New XDeclaration("1.0", Nothing, Nothing), Nothing)
                With .Doc_PNxml
                    Dim elEnvio As New XElement("Envio")
                    With elEnvio
                        .Add(New XElement("ModeloDocumento", "NFSe"))
                        .Add(New XElement("Versao", "1.00"))
                        Dim elRPS As New XElement("RPS")
                        With elRPS
                            .Add(New XElement("RPSNumero", Me.NFeIDE.RPSNumero))
                            .Add(New XElement("RPSSerie", Me.NFeIDE.RPSSerie))
                            .Add(New XElement("RPSTipo", Me.NFeIDE.RPSTipo))
                            ' dEmis and dCompetencia both receive the same stamp set a few lines
                            ' above.
                            .Add(New XElement("dEmis", Me.NFeIDE.DataHoraEmissao))
                            .Add(New XElement("dCompetencia", Me.NFeIDE.DataHoraEmissao))
                            .Add(New XElement("natOp", Me.NFeIDE.NaturezaOp))
                            .Add(New XElement("RegEspTrib", Me.NFeEmitente.RegEspTrib))
                            .Add(New XElement("OptSN", Me.NFeEmitente.OptanteSN))
                            .Add(New XElement("IncCult", Me.NFeEmitente.IncentivadorCultural))
                            .Add(New XElement("Status", Me.NFeIDE.Status))
                            .Add(New XElement("tpAmb", Me.NFeIDE.TipoAmbiente))
                            Dim elPrestador As New XElement("Prestador")
                            With elPrestador
                                ' Document numbers such as CNPJ, CEP and phone are reduced to
                                ' digits with Somente_Numero, while names and street text are
                                ' passed through ASCII_Puro.
                                .Add(New XElement("CNPJ_prest", cFormat.Somente_Numero(Me.NFeEmitente.CNPJ, "")))
                                .Add(New XElement("xNome", cFormat.ASCII_Puro(Me.NFeEmitente.Nome)))
                                .Add(New XElement("IM", Me.NFeEmitente.InscricaoMunicipal))
                                Dim elEnderPrest As New XElement("enderPrest") '###############Endereco do Prestador
                                With elEnderPrest
                                    ' The address type is always written as "R.", whatever the
                                    ' emitter's street actually is.
                                    .Add(New XElement("TPEnd", "R."))
                                    .Add(New XElement("xLgr", cFormat.ASCII_Puro(Me.NFeEmitente.End_Rua)))
                                    .Add(New XElement("nro", Me.NFeEmitente.End_Numero))
                                    .Add(New XElement("xBairro", Me.NFeEmitente.End_Bairro))
                                    .Add(New XElement("cMun", Me.NFeEmitente.CodigoMunicipio))
                                    .Add(New XElement("UF", Me.NFeEmitente.UF))
                                    .Add(New XElement("CEP", cFormat.Somente_Numero(Me.NFeEmitente.CEP, "")))
                                    .Add(New XElement("fone", cFormat.Somente_Numero(Me.NFeEmitente.Telefone, "")))
                                    .Add(New XElement("Email", Me.NFeEmitente.E_mail))
                                End With '###############Endereco do Emitente
                                .Add(elEnderPrest)
                            End With
                            .Add(elPrestador)

                            Dim elServico As New XElement("Servico")
                            With elServico
                                Dim elValores As New XElement("Valores")
                                With elValores
                                    .Add(New XElement("ValServicos", Me.NFeTotalizador.ValorTotalServicos))
                                    .Add(New XElement("ValDeducoes", Me.NFeTotalizador.ValorTotalDeducoes))
                                    .Add(New XElement("ValPIS", Me.NFeTotalizador.ValorTotalPIS))
                                    .Add(New XElement("ValCOFINS", Me.NFeTotalizador.ValorTotalCOFINS))
                                    .Add(New XElement("ISSRetido", Me.NFeTotalizador.ISSQNRetido))
                                    ' CObj gives both branches of If the common type Object. When
                                    ' SubstitutoTrib is False, an empty string is added instead of
                                    ' an element, so no ItemRespRetencao tag is produced.
                                    .Add(If(Me.NFeDestinatario.SubstitutoTrib = False, CObj(""), New XElement("ItemRespRetencao", "1")))
                                    ' ValINSS is always "0", regardless of the totalizer.
                                    .Add(New XElement("ValINSS", "0"))
                                    .Add(New XElement("ValCSLL", Me.NFeTotalizador.ValorTotalCSLL))
                                    .Add(New XElement("ValIR", Me.NFeTotalizador.ValorTotalIR))
                                    .Add(New XElement("ValISSRetido", Me.NFeTotalizador.ISSQNValorRetido))
                                    .Add(New XElement("ValBaseCalculo", Me.NFeTotalizador.ValorBaseCalculo))
                                    ' Only the rate and the ISS amount get commas turned into
                                    ' dots, so "2,5" becomes "2.5". The other value fields are
                                    ' written exactly as NFeTotalizador holds them.
                                    .Add(New XElement("ValAliqISS", Me.NFeTotalizador.ValorAliquotaISSQN.Replace(",", ".")))
                                    .Add(New XElement("ValISS", Me.NFeTotalizador.ValorTotalISSQN.Replace(",", ".")))
                                    .Add(New XElement("ValLiquido", Me.NFeTotalizador.ValorTotalLiquido))

                                    .Add(New XElement("ValDescIncond", Me.NFeTotalizador.ValorDescIncond))
                                    .Add(New XElement("ValDescCond", Me.NFeTotalizador.ValorDescCond))

                                End With
                                .Add(elValores)
                                ' Only NFeServicos(0) is read for the service block, and its
                                ' CodigoServicoMun fills both IteListServico and TributMunicipio.
                                ' An empty service list throws here, outside any Try.
                                .Add(New XElement("IteListServico", Me.NFeServicos(0).CodigoServicoMun))
                                .Add(New XElement("Cnae", Me.NFeServicos(0).CNAE))
                                .Add(New XElement("TributMunicipio", Me.NFeServicos(0).CodigoServicoMun))
                                ' Hyphens are removed from the description and its complement,
                                ' both are ASCII-filtered and joined by a space, and Trim strips
                                ' only the ends. So "Consultoria - TI" with an empty complement
                                ' yields "Consultoria  TI", with the double space kept inside.
                                .Add(New XElement("Discriminacao", Trim(cFormat.ASCII_Puro(Me.NFeServicos(0).Descricao.Replace("-", "")) & " " & cFormat.ASCII_Puro(Me.NFeServicos(0).DescricaoComplemento.Replace("-", "")))))
                                ' The service municipality and the incidence municipality are both
                                ' taken from the emitter's municipality code.
                                .Add(New XElement("cMun", Me.NFeEmitente.CodigoMunicipio))
                                .Add(New XElement("cMunIncidencia", Me.NFeEmitente.CodigoMunicipio))
                            End With
                            .Add(elServico)

                            Dim elTomador As New XElement("Tomador") '################      DADOS DO TOMADOR
                            With elTomador
                                ' The customer document is read from the CPF field. Exactly 11
                                ' digits gives TomaCPF; any other length, including 14-digit CNPJs
                                ' and an empty value, gives TomaCNPJ.
                                .Add(If(Len(cFormat.Somente_Numero(Me.NFeDestinatario.CPF, "")) <> 11, _
                                                   New XElement("TomaCNPJ", cFormat.Somente_Numero(Me.NFeDestinatario.CPF, "")), _
                                                    New XElement("TomaCPF", cFormat.Somente_Numero(Me.NFeDestinatario.CPF, ""))))
                                .Add(New XElement("TomaRazaoSocial", cFormat.ASCII_Puro(Me.NFeDestinatario.Nome)))
                                ' TomatpLgr is always empty and TomaPais is always "BR".
                                .Add(New XElement("TomatpLgr", ""))
                                .Add(New XElement("TomaEndereco", cFormat.ASCII_Puro(Me.NFeDestinatario.Logradouro)))
                                .Add(New XElement("TomaNumero", Me.NFeDestinatario.Numero))
                                .Add(New XElement("TomaComplemento", cFormat.ASCII_Puro(Me.NFeDestinatario.LogradouroComplemento)))
                                .Add(New XElement("TomaBairro", cFormat.ASCII_Puro(Me.NFeDestinatario.Bairro)))
                                .Add(New XElement("TomacMun", Me.NFeDestinatario.CodigoMunicipio))
                                .Add(New XElement("TomaxMun", cFormat.ASCII_Puro(Me.NFeDestinatario.Municipio))) 'TAG: xMun
                                .Add(New XElement("TomaUF", Me.NFeDestinatario.UF))
                                .Add(New XElement("TomaPais", "BR"))
                                .Add(New XElement("TomaCEP", cFormat.Somente_Numero(Me.NFeDestinatario.CEP, "")))
                                .Add(New XElement("TomaTelefone", cFormat.Somente_Numero(Me.NFeDestinatario.Telefone, "")))
                                .Add(New XElement("TomaEmail", Me.NFeDestinatario.E_mail))
                            End With
                            .Add(elTomador)
                        End With
                        .Add(elRPS)
                    End With ' ############################################
                    .Add(elEnvio)
                End With ' #########################
            End With ' ##############################
            ' Saving overwrites any existing file with the same RPS-based name, so regenerating
            ' the same RPS replaces the earlier file.
            Conector.Doc_PNxml.Save(varDirXML)
            Return True
        End If

    End Function

    ''' <summary>
    ''' Builds a lookup for a single RPS by using the same number as both the start and the end of
    ''' the range. It runs no validation and returns nothing.
    ''' </summary>
    Public Sub Gera_Consulta_NFSeNum(ByVal varNumeroRPS As String)

        If Not Right(Conector.Path_Conector, 1) = "\" And Not Right(Conector.Path_Conector, 1) = "/" Then
            Conector.Path_Conector &= "\"
        End If

        ' Unlike the emission builder, this joins the folder without a leading backslash, relying
        ' on the separator added just above.
        Dim varDirXML As String = Conector.Path_Conector & "Entrada\PNXmls\Transmissao\"
        cFile.MKDirSub(varDirXML, False)
        ' Uses the same six-digit padding as the emission file under a Cons_NFSe- prefix, so "42"
        ' gives Cons_NFSe-000042.xml. A non-numeric argument throws at CDbl.
        varDirXML += "Cons_NFSe-" & Format(CDbl(varNumeroRPS) * 1, "000000") & ".xml"


        '/////////// Montagem do XML /////////////////////////////////////////
        With Conector
            ' Overwrites the shared Doc_PNxml, so a document built earlier but not yet saved
            ' elsewhere is lost.
            .Doc_PNxml = New XDocument(New XDeclaration("1.0", "utf-8", Nothing), Nothing)

            With .Doc_PNxml

                Dim elConsultar As New XElement("Consultar")
                With elConsultar
                    Dim elConsulta As New XElement("Consulta")
                    With elConsulta
                        .Add(New XElement("ModeloDocumento", "NFSe"))
                        .Add(New XElement("Versao", "1.00"))
                        ' The environment is fixed at "1" here, unlike the emission, which takes
                        ' it from NFeIDE.TipoAmbiente.
                        .Add(New XElement("tpAmb", "1"))
                        .Add(New XElement("CnpjEmissor", cFormat.Somente_Numero(Me.NFeEmitente.CNPJ, "")))
                        .Add(New XElement("NumeroInicial", varNumeroRPS)) 'RPS: Número da RPS 7 Numérico
                        .Add(New XElement("NumeroFinal", varNumeroRPS)) 'RPS: Número da RPS 7 Numérico
                        .Add(New XElement("Serie", "1")) 'a Serie nao pode ter letras
                    End With
                    .Add(elConsulta)

                    ' All five consultation options are sent as "S", and the caller cannot change
                    ' them.
                    Dim elParametros As New XElement("ParametrosConsulta")
                    With elParametros
                        .Add(New XElement("Situacao", "S"))
                        .Add(New XElement("XMLCompleto", "S"))
                        .Add(New XElement("XMLLink", "S"))
                        .Add(New XElement("PDFBase64", "S"))
                        .Add(New XElement("PDFLink", "S"))
                    End With
                    .Add(elParametros)
                End With
                .Add(elConsultar)

            End With ' #########################
        End With ' ##############################
        Conector.Doc_PNxml.Save(varDirXML)
    End Sub
    ''' <summary>
    ''' Builds a cancellation event for one RPS number, using the same path normalisation, shared
    ''' document and six-digit naming as the lookup builder, under a Cancel_NFSe- prefix.
    ''' </summary>
    Public Sub Gera_Cancel_NFSeNum(ByVal varNumeroRPS As String)

        If Not Right(Conector.Path_Conector, 1) = "\" And Not Right(Conector.Path_Conector, 1) = "/" Then
            Conector.Path_Conector &= "\"
        End If

        Dim varDirXML As String = Conector.Path_Conector & "Entrada\PNXmls\Transmissao\"
        cFile.MKDirSub(varDirXML, False)
        varDirXML += "Cancel_NFSe-" & Format(CDbl(varNumeroRPS) * 1, "000000") & ".xml"


        '/////////// Montagem do XML /////////////////////////////////////////
        With Conector
            .Doc_PNxml = New XDocument(New XDeclaration("1.0", "utf-8", Nothing), Nothing)

            With .Doc_PNxml

                Dim elEnvioEvento As New XElement("EnvioEvento")
                With elEnvioEvento
                    .Add(New XElement("ModeloDocumento", "NFSe"))
                    .Add(New XElement("Versao", "1.00"))
                    .Add(New XElement("tpAmb", "1"))
                    Dim elEvento As New XElement("Evento")
                    With elEvento
                        ' The emitter CNPJ is the only value taken from object state. The RPS
                        ' number comes from the argument, and every other field is a constant.
                        .Add(New XElement("CnpjEmissor", cFormat.Somente_Numero(Me.NFeEmitente.CNPJ, "")))
                        .Add(New XElement("RPSNumero", varNumeroRPS)) 'RPS: Número da RPS 7 Numérico
                        .Add(New XElement("RPSSerie", "1")) 'a Serie nao pode ter letras
                        .Add(New XElement("Serie", "1"))
                        ' The event type, the code and the reason text are fixed, so the caller
                        ' cannot supply its own cancellation reason.
                        .Add(New XElement("EveTp", "110111"))
                        .Add(New XElement("EveCodigo", "1")) '1-Erro de emissão 2-Serviço não prestado
                        .Add(New XElement("EveMotivo", "descrição do cancelamento")) 'O motivo deste campo deve em UTF8, até 100 caracter

                    End With
                    .Add(elEvento)

                End With
                .Add(elEnvioEvento)

            End With ' #########################
        End With ' ##############################
        Conector.Doc_PNxml.Save(varDirXML)
    End Sub

    ''' <summary>
    ''' Order matters: taxes are calculated first, then the totals are formatted, then the fields
    ''' are checked, so the check sees the computed values. The first two steps act on Me, while the
    ''' check reads varNFSe; the emission builder passes Me, so both refer to the same object there.
    ''' </summary>
    Public Function Valide_NFSe(ByVal varNFSe As NFe_VeltaTia) As Boolean
        Dim Retorno As Boolean = True
        CalculeImpostos_NFSe()
        Formata_Totalizadores_NFSe()
        Retorno = VerifiqueDados_NFSe(varNFSe)
        Return Retorno
    End Function

    ''' <summary>
    ''' Tests only that each value's text is non-empty, not that it is numeric. Every field is
    ''' tested without stopping at the first failure. An empty NFeServicos skips the loop, so only
    ''' the two totalizer checks apply.
    ''' </summary>
    Private Function VerifiqueDados_NFSe(ByVal varNFSe As NFe_VeltaTia) As Boolean
        Dim Retorno As Boolean = True

        ' Each service item must have a service value, an ISSQN value and an ISSQN base. Any one
        ' empty value makes the whole result False.
        For Each ItemDet As NFeServico In varNFSe.NFeServicos
            If ItemDet.ValorServico.ToString = "" Then
                Retorno = False
            End If

            If ItemDet.ISSQNValor.ToString = "" Then
                Retorno = False
            End If

            If ItemDet.ISSQNBaseCalc.ToString = "" Then
                Retorno = False
            End If
        Next


        ' The ISS-withheld flag and the net total are the only totalizer fields checked. The other
        ' totals written to the XML are not checked here.
        If varNFSe.NFeTotalizador.ISSQNRetido.ToString = "" Then
            Retorno = False
        End If

        If varNFSe.NFeTotalizador.ValorTotalLiquido.ToString = "" Then
            Retorno = False
        End If


        Return Retorno
    End Function


End Class
