''' <summary>
''' Records cash movements and payments for a store's tills and keeps each till's running balance in
''' the Valor column of Caixas. LancaCaixaDemontrativo writes a caixa_demonstrativo row and, for E
''' and S movements not tied to a cash-flow plan account, adds the signed value to the till balance.
''' ExcluiCaixaDemontrativo reverses that change and marks the row instead of deleting it.
''' LancaPagamento normalizes a Pagamento through Verifica_DadosPagamento and inserts it under the
''' till's latest sequence from UltimaSequenciaCaixa. Shared methods use the cBancoDados passed in,
''' while instance methods use vcsADOCom, which must be set first.
''' </summary>
Public Class cCaixa

    ''' <summary>
    ''' Set True while the background work of RecalculaSaldosASync runs and back to False when it
    ''' completes.
    ''' </summary>
    Public Processando As Boolean = False
    Public StatusTexto As String = ""
    ''' <summary>
    ''' Connection used by the instance methods; the shared methods take their own cBancoDados
    ''' instead.
    ''' </summary>
    Public vcsADOCom As cBancoDados = Nothing

    Private Enum fTipoAP
        Ativo
        Passivo
        Receita
        Despesa
        Resultado
    End Enum

    ''' <summary>
    ''' Escapes a value for a single-quoted SQL literal and turns Nothing into an empty string, so
    ''' every filter built below gets a string.
    ''' </summary>
    Private Shared Function SqlTexto(varValor As String) As String
        Return MySql.Data.MySqlClient.MySqlHelper.EscapeString(If(varValor, ""))
    End Function

    ''' <summary>
    ''' Returns False when the till is not found, when filling the row throws or when the movement
    ''' row cannot be written, and in those cases the till balance is left alone. Movimento fields
    ''' are changed in place (TipoES upper-cased, CodigoLoja and Id defaulted, Valor sign set), and
    ''' the caller sees this because Movimento is a class.
    ''' </summary>
    Public Shared Function LancaCaixaDemontrativo(ByVal vMovimento As Movimento, ByRef vlADOCom As cBancoDados) As Boolean
        vMovimento.TipoES = vMovimento.TipoES.ToUpper

        ' Only Nothing falls back to the global company code; an empty string is kept.
        If IsNothing(vMovimento.CodigoLoja) Then
            vMovimento.CodigoLoja = vgEmpresaCodigo
        End If

        ' A till row with CodigoLoja '*' matches any store.
        Dim vLinhaCaixa As DataRow = vlADOCom.FindRow("Caixas", "(CodigoLoja = '" & SqlTexto(vMovimento.CodigoLoja) & "' or CodigoLoja = '*') and CodigoCaixa = '" & SqlTexto(vMovimento.CodigoCaixa) & "'")

        Dim vUltimoSaldo As Double = 0

        ' The code treats a set vIDNew as no till row found and then writes nothing; a DBNull
        ' Valor leaves the last balance at 0.
        If Not vlADOCom.vIDNew Then
            If Not IsDBNull(vLinhaCaixa("Valor")) Then
                vUltimoSaldo = vLinhaCaixa("Valor").ToString * 1
            End If
        Else
            Return False
        End If


        Dim vTipoTransf As String = ""
        If vMovimento.TipoES = "E" Then vTipoTransf = 2 '| TipoTransferencia='Entrada'
        If vMovimento.TipoES = "S" Then vTipoTransf = 3 '| TipoTransferencia='Sangria' 

        ' A plan account whose TipoContaFC is "0" switches the type to 4, which stores the
        ' movement with the balance unchanged and skips the till update.
        If Not IsNothing(vMovimento.CPlanoContas) Then

            Dim vLPCont As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & SqlTexto(vMovimento.CPlanoContas) & "'")

            If Not vlADOCom.vIDNew Then
                If vLPCont("TipoContaFC").ToString = "0" Then '0-Fluxo de Caixa
                    vTipoTransf = 4
                End If
            End If
        End If

        Dim rNum As New Random
        Dim vrTempoMark As String = Format(Date.Now, "yyMMdd") & Format(TimeOfDay, "HHmmss") & Date.Now.Millisecond & rNum.Next(0, 999)

        ' An empty Id becomes "Add", and the lookup below gives the row to fill as a new movement;
        ' a real Id rewrites that existing movement.
        If vMovimento.Id = "" Then
            vMovimento.Id = "Add"
        End If

        Dim vLinhaNew As DataRow = vlADOCom.FindRow("caixa_demonstrativo", "Id = '" & SqlTexto(vMovimento.Id) & "'")

        Try
            vLinhaNew("ID_Referencia") = vMovimento.Id_Referencia
            vLinhaNew("Data") = vMovimento.DataMovimento
            vLinhaNew("CodigoLoja") = vMovimento.CodigoLoja
            vLinhaNew("CodigoCaixa") = vMovimento.CodigoCaixa
            ' Always written as 1 here, unlike LancaPagamento, which takes the till's latest
            ' sequence.
            vLinhaNew("SequenciaCaixa") = 1
            If Not IsNothing(vMovimento.CodigoParticipante) Then vLinhaNew("CodigoParticipante") = vMovimento.CodigoParticipante
            If Not IsNothing(vMovimento.NomeParticipante) Then vLinhaNew("NomeParticipante") = vMovimento.NomeParticipante
            If Not IsNothing(vMovimento.NumeroDocumento) Then vLinhaNew("NumeroDocumento") = vMovimento.NumeroDocumento
            If Not IsNothing(vMovimento.CPlanoContas) Then vLinhaNew("CodigoHistorico") = vMovimento.CPlanoContas
            If Not IsNothing(vMovimento.CCentroCusto) Then vLinhaNew("CentroCusto") = vMovimento.CCentroCusto
            If Not IsNothing(vMovimento.Complemento) Then vLinhaNew("Complemento") = vMovimento.Complemento
            vLinhaNew("TipoES") = vMovimento.TipoES

            ' Withdrawals are stored negative whatever sign the caller gave, so 50 with TipoES "S"
            ' becomes -50; entries keep the caller's sign.
            If vMovimento.TipoES = "S" And vMovimento.Valor > 0 Then vMovimento.Valor = vMovimento.Valor * -1

            vLinhaNew("Valor") = vMovimento.Valor

            ' Saldo is the balance after this movement: last balance 100 and an S of 30 gives
            ' Valor -30 and Saldo "70.00", while type 4 stores "100.00".
            If vTipoTransf = 2 Or vTipoTransf = 3 Then
                vLinhaNew("Saldo") = Format((vUltimoSaldo + vMovimento.Valor * 1), "0.00")
            Else
                vLinhaNew("Saldo") = Format(vUltimoSaldo, "0.00")
            End If


            If Not vlADOCom.UpdateRow(Nothing) Then
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try


        ' The till is looked up again after the movement write, and its new Valor is computed from
        ' vUltimoSaldo read at the start rather than from the re-read row.
        If vTipoTransf = 2 Or vTipoTransf = 3 Then
            vLinhaCaixa = vlADOCom.FindRow("Caixas", "(CodigoLoja = '" & SqlTexto(vMovimento.CodigoLoja) & "' or CodigoLoja = '*') and CodigoCaixa = '" & SqlTexto(vMovimento.CodigoCaixa) & "'")


            If Not vlADOCom.vIDNew Then
                vLinhaCaixa("Valor") = Format((vUltimoSaldo + vMovimento.Valor * 1), "0.00")
                vLinhaCaixa("UltimaAtualizacao") = DateAndTime.Now

                vlADOCom.UpdateRow(Nothing)
            End If
        End If

        Return True


    End Function

    ''' <summary>
    ''' Undoes a movement found by Id, or by Id_Referencia when Id is empty, and returns True when
    ''' neither is set or no row matches. Id, TipoES, CodigoCaixa and CodigoLoja are copied from the
    ''' stored row into vMovimento, so the till lookup and final update use stored values rather
    ''' than the caller's.
    ''' </summary>
    Public Shared Function ExcluiCaixaDemontrativo(ByRef vMovimento As Movimento, ByRef vlADOCom As cBancoDados) As Boolean

        Dim vLinhaPagamento As DataRow

        If vMovimento.Id <> "" Then
            vLinhaPagamento = vlADOCom.FindRow("caixa_demonstrativo", "Id = '" & SqlTexto(vMovimento.Id) & "'")
        Else
            If vMovimento.Id_Referencia <> "" Then
                vLinhaPagamento = vlADOCom.FindRow("caixa_demonstrativo", "Id_Referencia = '" & SqlTexto(vMovimento.Id_Referencia) & "'")
            End If
        End If

        If IsNothing(vLinhaPagamento) Or vlADOCom.vIDNew Then Return True

        vMovimento.Id = vLinhaPagamento("Id").ToString()
        vMovimento.TipoES = vLinhaPagamento("TipoES").ToString()
        vMovimento.CodigoCaixa = vLinhaPagamento("CodigoCaixa").ToString()
        vMovimento.CodigoLoja = vLinhaPagamento("CodigoLoja").ToString()

        ' This till lookup filters on the movement's store and CodigoCaixa.
        Dim vLinhaCaixa As DataRow = vlADOCom.FindRow("Caixas", "(CodigoLoja = '" & SqlTexto(vMovimento.CodigoLoja) & "' or CodigoLoja = '*') and CodigoCaixa = '" & SqlTexto(vMovimento.CodigoCaixa) & "'")

        Dim vUltimoSaldo As Double = 0
        If Not vlADOCom.vIDNew Then
            vUltimoSaldo = vLinhaCaixa("Valor").ToString * 1
        End If
        Dim vTipoTransf As String = ""
        ' The same type rules as in LancaCaixaDemontrativo decide whether the balance is reversed,
        ' here using the stored TipoES and CodigoHistorico.
        If vLinhaPagamento("TipoES").ToString = "E" Then vTipoTransf = 2
        If vLinhaPagamento("TipoES").ToString = "S" Then vTipoTransf = 3

        If vLinhaPagamento("CodigoHistorico").ToString() <> "" Then
            Dim vLPCont As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & SqlTexto(vLinhaPagamento("CodigoHistorico").ToString()) & "'")

            If Not vlADOCom.vIDNew Then
                If vLPCont("TipoContaFC").ToString = "0" Then '0-Fluxo de Caixa
                    vTipoTransf = 4
                End If
            End If
        End If


        vMovimento.TipoES = vLinhaPagamento("TipoES").ToString()
        vMovimento.Valor = vLinhaPagamento("Valor").ToString()

        ' Both lines negate the stored effect: an E stored as 40 becomes -40 and an S stored as
        ' -30 becomes 30, so a balance of 100 goes to 60 or 130.
        If vMovimento.TipoES = "E" And vMovimento.Valor > 0 Then vMovimento.Valor = vMovimento.Valor * -1
        If vMovimento.TipoES = "S" And vMovimento.Valor < 0 Then vMovimento.Valor = vMovimento.Valor * -1


        If vTipoTransf = 2 Or vTipoTransf = 3 Then
            vLinhaCaixa = vlADOCom.FindRow("Caixas", "(CodigoLoja = '" & SqlTexto(vMovimento.CodigoLoja) & "' or CodigoLoja = '*') and CodigoCaixa = '" & SqlTexto(vMovimento.CodigoCaixa) & "'")


            If Not vlADOCom.vIDNew Then
                vLinhaCaixa("Valor") = Format((vUltimoSaldo + vMovimento.Valor * 1), "0.00")
                vLinhaCaixa("UltimaAtualizacao") = DateAndTime.Now

                vlADOCom.UpdateRow(Nothing)
            End If
        End If

        ' The row is kept and its CodigoCaixa prefixed with 'Exc-', so queries on the original
        ' till code no longer match it.
        Dim vComando As String = "Update caixa_demonstrativo Set CodigoCaixa = Concat('Exc-', CodigoCaixa) Where Id = '" & SqlTexto(vMovimento.Id) & "'"

        vlADOCom.Comando_SQL(vComando, False)

        Return True

    End Function

    ''' <summary>
    ''' Normalizes a Pagamento in place and returns False only for a non-numeric Valor or an unknown
    ''' origin; the changes land on the caller's object, which LancaPagamento then writes.
    ''' </summary>
    Private Shared Function Verifica_DadosPagamento(vPagamento As Pagamento, ByRef vlADOCom As cBancoDados) As Boolean
        If Not IsNumeric(vPagamento.Valor) Then
            ShowAlert("Erro no valor." & vPagamento.Id_Referencia, PNAlertType.Warning, "")
            Return False
        End If

        vPagamento.TipoES = vPagamento.TipoES.ToUpper

        ' Origin is derived from the first three characters of Id_Referencia only when none was
        ' given; VB compares Nothing as equal to "", so a Nothing origin also counts as missing.
        If cFormat.Left(vPagamento.Id_Referencia, 3) = "VDC" And vPagamento.OrigemPagamento = "" Then vPagamento.OrigemPagamento = "Venda"
        If cFormat.Left(vPagamento.Id_Referencia, 3) = "CRc" And vPagamento.OrigemPagamento = "" Then vPagamento.OrigemPagamento = "C.Receber"
        If cFormat.Left(vPagamento.Id_Referencia, 3) = "CPg" And vPagamento.OrigemPagamento = "" Then vPagamento.OrigemPagamento = "C.Pagar"
        If vPagamento.CodigoPagamento = "Crt." Then vPagamento.CodigoPagamento = "Crt"

        ' The description is looked up in pagamentos_formas only for non-card codes with no
        ' description set.
        If vPagamento.DescricaoPagamento <> "Troco" And Mid(vPagamento.CodigoPagamento, 1, 3) <> "Crt" And IsNothing(vPagamento.DescricaoPagamento) Then
            Dim vLinhaForma As DataRow = vlADOCom.FindRow("pagamentos_formas", "CodigoPagamento = '" & SqlTexto(vPagamento.CodigoPagamento) & "'")
            vPagamento.DescricaoPagamento = vLinhaForma("Descricao").ToString
        End If

        If vPagamento.OrigemPagamento = "" Then
            ShowAlert("Origem de pagamento não conhecida : " & vPagamento.Id_Referencia, PNAlertType.Warning, "")
            Return False
        End If
        ' A card code gets "Cartão"; any other unknown code only raises an alert and the payment
        ' is still accepted.
        If vPagamento.DescricaoPagamento = "" Then
            If Mid(vPagamento.CodigoPagamento, 1, 3) = "Crt" Then
                vPagamento.DescricaoPagamento = "Cartão"
            Else
                ShowAlert("Pagamento não conhecido : " & vPagamento.CodigoPagamento, PNAlertType.Warning, "")
            End If
        End If

        ' Valor is numeric text here, so an S of "50" becomes -50.
        If vPagamento.TipoES = "S" And vPagamento.Valor > 0 Then vPagamento.Valor = vPagamento.Valor * -1


        Return True

    End Function

    Public Shared Function LancaPagamento(vPagamento As Pagamento, ByRef vlADOCom As cBancoDados) As Boolean

        If Not Verifica_DadosPagamento(vPagamento, vlADOCom) Then Return False

        ' Without a sequence, the payment joins the till's current session, the highest sequence
        ' already stored for it.
        If IsNothing(vPagamento.SequenciaCaixa) Then
            vPagamento.SequenciaCaixa = UltimaSequenciaCaixa(vPagamento.CodigoCaixa, vlADOCom)
        End If

        Dim rNum As New Random
        ' The Id is "NNN" plus yyMMdd, HHmmss, the unpadded millisecond and a random number from 0
        ' to 998, so its length varies; FindRow on this fresh Id gives the row that is filled and
        ' written.
        Dim vrTempoMark As String = Format(Date.Now, "yyMMdd") & Format(TimeOfDay, "HHmmss") & Date.Now.Millisecond & rNum.Next(0, 999)

        Dim vLinhaPagamento As DataRow = vlADOCom.FindRow("pagamentos", "Id = 'NNN" & vrTempoMark & "'")

        vLinhaPagamento("Id_Referencia") = vPagamento.Id_Referencia
        ' The store comes from vgEmpresaCodigo, not from vPagamento.CodigoLoja.
        vLinhaPagamento("CodigoLoja") = vgEmpresaCodigo
        vLinhaPagamento("Caixa") = vPagamento.CodigoCaixa
        vLinhaPagamento("SequenciaCaixa") = vPagamento.SequenciaCaixa
        vLinhaPagamento("TipoES") = vPagamento.TipoES
        vLinhaPagamento("OrigemPagamento") = vPagamento.OrigemPagamento
        vLinhaPagamento("CentroCusto") = vPagamento.CentroCusto
        vLinhaPagamento("DataMovimento") = vPagamento.DataMovimento
        vLinhaPagamento("CodigoPagamento") = vPagamento.CodigoPagamento
        vLinhaPagamento("TipoCD") = vPagamento.TipoCD

        vLinhaPagamento("DescricaoPagamento") = vPagamento.DescricaoPagamento
        vLinhaPagamento("Complemento") = vPagamento.Complemento
        vLinhaPagamento("DocumentoOrigem") = vPagamento.DocumentoOrigem

        vLinhaPagamento("TEFAutorizador") = vPagamento.TEFAutorizador
        vLinhaPagamento("TEFBandeira") = vPagamento.TEFBandeira
        vLinhaPagamento("TEFCartao") = vPagamento.TEFCartao
        vLinhaPagamento("TEFFinanciamento") = vPagamento.TEFFinanciamento
        vLinhaPagamento("TEFNSU") = vPagamento.TEFNSU

        vLinhaPagamento("Valor") = CDbl(vPagamento.Valor)
        vlADOCom.UpdateRow(Nothing)

        Return True
    End Function

    ''' <summary>
    ''' Returns the latest DataMovimento of an 'Abertura' payment for the company and till, or a
    ''' date nine years before now when none exists.
    ''' </summary>
    Public Shared Function UltimaAberturaCaixa(varCodigoCaixa As String, ByRef vlADOCom As cBancoDados) As Date
        Dim vRow = vlADOCom.FindRow("Select Max(DataMovimento) as MaxDataMovimento from pagamentos Where OrigemPagamento = 'Abertura' and CodigoLoja = '" & SqlTexto(vgEmpresaCodigo) & "' and  Caixa = '" & SqlTexto(varCodigoCaixa) & "'")

        If IsDate(vRow("MaxDataMovimento")) Then
            Return vRow("MaxDataMovimento")
        Else
            Return Date.Now.AddYears(-9)
        End If
    End Function
    ''' <summary>
    ''' Returns the highest stored SequenciaCaixa for the company and till, not the next one, so new
    ''' payments join that session; with no payments Max is DBNull and 1 is returned, and stored
    ''' sequences 1 to 7 give 7.
    ''' </summary>
    Public Shared Function UltimaSequenciaCaixa(varCodigoCaixa As String, ByRef vlADOCom As cBancoDados) As Integer
        Dim vRow = vlADOCom.FindRow("Select Max(SequenciaCaixa) as MaxSequencia from pagamentos Where CodigoLoja = '" & SqlTexto(vgEmpresaCodigo) & "' and  Caixa = '" & SqlTexto(varCodigoCaixa) & "'")

        Dim vSequencia As Integer = 1
        If Not IsDBNull(vRow("MaxSequencia")) Then
            vSequencia = vRow("MaxSequencia")
        End If

        Return vSequencia
    End Function

    ''' <summary>
    ''' Sums Valor of 'Din' payments in the till's current sequence for vgEmpresaCodigo, leaving out
    ''' TipoES 'P'; grouping by CodigoPagamento leaves at most one row, and no row or a set vIDNew
    ''' gives 0.
    ''' </summary>
    Public Function CaixaPagamento_GetDinheiro(varCodigoLoja As String, varCodigoCaixa As String) As Double
        Dim vSequencia As String = UltimaSequenciaCaixa(varCodigoCaixa, vcsADOCom)

        Dim vWhere As String = ""
        vWhere = vWhere & "Where CodigoLoja = '" & SqlTexto(vgEmpresaCodigo) & "' and SequenciaCaixa = '" & SqlTexto(vSequencia) & "' "
        vWhere = vWhere & "And Caixa = '" & SqlTexto(varCodigoCaixa) & "' and TipoES <> 'P' "
        vWhere &= "And pagamentos.CodigoPagamento = 'Din' "
        vWhere &= "Group By pagamentos.CodigoPagamento "

        Dim vJoin As String = "Left Join pagamentos_formas On pagamentos_formas.CodigoPagamento = pagamentos.CodigoPagamento "

        Dim vSql As String = ""
        vSql &= "Select Count(pagamentos.Id) as Quantidade, Sum(Valor) as ValorTotal, pagamentos_formas.Descricao as FormaPagamento "
        vSql &= "From pagamentos "
        vSql = vSql & vJoin & vWhere

        Dim vRow As DataRow = vcsADOCom.FindRow(vSql)

        If Not vcsADOCom.vIDNew And Not IsNothing(vRow) Then
            Return CDbl(vRow("ValorTotal").ToString())
        Else
            Return 0
        End If
    End Function


    ''' <summary>
    ''' Input to the caixa_demonstrativo methods; optional text fields left Nothing are not written,
    ''' and the sign of Valor is set from TipoES when stored.
    ''' </summary>
    Public Class Movimento
        Public Id As String = ""
        Public Id_Referencia As String = Nothing
        Public CodigoParticipante As String = Nothing
        Public NomeParticipante As String = Nothing
        Public CodigoLoja As String = Nothing
        Public CodigoCaixa As String = Nothing
        Public DataMovimento As Date?
        Public NumeroDocumento As String = Nothing
        Public CPlanoContas As String = Nothing
        Public Complemento As String = Nothing
        Public CCentroCusto As String = Nothing
        Public TipoES As String = Nothing
        Public Valor As Double = 0
    End Class

    ''' <summary>
    ''' Input to LancaPagamento; Valor is kept as text and checked with IsNumeric, and
    ''' SequenciaCaixa is filled from UltimaSequenciaCaixa when Nothing.
    ''' </summary>
    Public Class Pagamento
        Public Id_Referencia As String = Nothing
        Public CodigoLoja As String = "000001"
        Public CodigoCaixa As String = Nothing
        Public SequenciaCaixa As String = Nothing
        Public OrigemPagamento As String = Nothing
        Public CodigoPagamento As String = Nothing
        Public DocumentoOrigem As String = Nothing
        Public DescricaoPagamento As String = Nothing
        Public Complemento As String = Nothing
        Public DataMovimento As Date = Date.Now
        Public CentroCusto As String = Nothing
        Public TEFAutorizador As String = Nothing
        Public TEFBandeira As String = Nothing
        Public TEFCartao As String = Nothing
        Public TEFFinanciamento As String = Nothing
        Public TEFNSU As String = Nothing
        Public TipoCD As String = Nothing
        Public TipoES As String = Nothing
        Public Valor As String = Nothing
    End Class

    Public Function RecalculaSaldos(varArquivoExcel As String, varCodigoLoja As String, varDataInventario As Date, ByRef vcADOCom As cBancoDados) As Boolean
        Return True

    End Function

    ''' <summary>
    ''' Returns False at once when vcsADOCom is Nothing; otherwise runs RecalculaSaldos on a
    ''' thread-pool thread with Processando set meanwhile, and returns True once it finishes.
    ''' </summary>
    Public Async Function RecalculaSaldosASync(varArquivoExcel As String, varCodigoLoja As String, varDataInventario As Date) As Task(Of Boolean)
        If IsNothing(vcsADOCom) Then
            Return False
        End If

        Dim fCaixa As cCaixa = Me
        Processando = True
        Await Task.Run(Function() fCaixa.RecalculaSaldos(varArquivoExcel, varCodigoLoja, varDataInventario, fCaixa.vcsADOCom))
        Processando = False
        Return True

    End Function
End Class
