' Saves account entries to the contas_rp table through cBancoDados and generates one monthly entry
' for each row of contas_mensais. Conta carries optional values, and Grava_Conta writes only those
' that are not Nothing, so an update leaves the omitted columns unchanged. GeraMensais builds a
' Conta for each template row and hands it to Grava_Conta, taking the due day from the template
' and the year and month from the caller.
Imports System.Data

Public Class cContasRP
    ''' <summary>
    ''' A field left as Nothing means "keep the column as it is", and the nullable value fields
    ''' follow the same rule. An Id of "" marks a new record.
    ''' </summary>
    Class Conta
        Public Id As String = ""
        Public Id_Referencia As String = Nothing
        Public DataFatura As Date?
        Public CodigoLoja As String = Nothing
        Public CodigoParticipante As String = Nothing
        Public ContaOrigem As String = Nothing
        Public TipoRP As String = Nothing
        Public NumeroDocumento As String = Nothing
        Public TipoCobranca As String = Nothing
        Public BoletoMaos As String = Nothing
        Public Situacao As String = Nothing
        Public ValorParcela As Double?
        Public Parcela As Integer?
        Public TotalParcelas As Integer?
        Public DataPagamento As Date?
        Public Desconto As String = Nothing
        Public Acrescimo As String = Nothing
        Public CodigoCaixa As String = Nothing
        Public CResponsavel As String = Nothing
        Public CPlanoContas As String = Nothing
        Public CCentroCusto As String = Nothing
        Public Observacao As String = Nothing
        Public Vencimento As Date?
        Public NumeroTituloBco As String = Nothing
    End Class

    Public Shared Function Grava_Conta(ByRef vConta As Conta, ByRef vlADOCom As cBancoDados) As Boolean

        ' An empty Id becomes "Add", which the lookup below uses to target a new row and which the
        ' end of the method uses to read back the generated Id. A new entry with Situacao Nothing
        ' or "" gets "00", since VB compares Nothing as equal to "".
        If vConta.Id = "" Then
            vConta.Id = "Add"
            If vConta.Situacao = "" Then vConta.Situacao = "00"
        End If

        Dim NewRow As DataRow = vlADOCom.FindRow("contas_rp", "Id = '" & vConta.Id.Replace("'", "''") & "'")

        ' BigKey is regenerated on every save, updates included.
        NewRow("BigKey") = GeraBigKey() & GeraBigKeyString(18, True)

        Try
            If IsNothing(vConta.Id_Referencia) = False Then NewRow("Id_Referencia") = vConta.Id_Referencia
            If IsNothing(vConta.CodigoLoja) = False Then NewRow("Empresa") = vConta.CodigoLoja
            If IsNothing(vConta.CodigoParticipante) = False Then NewRow("CodigoParticipante") = vConta.CodigoParticipante
            NewRow("TipoOC") = "C"
            If IsNothing(vConta.ContaOrigem) = False Then NewRow("ContaOrigem") = vConta.ContaOrigem
            If IsNothing(vConta.TipoRP) = False Then NewRow("TipoRP") = vConta.TipoRP

            ' New rows first get the current time as billing date, so an explicit DataFatura on
            ' the next line overrides it.
            If vlADOCom.vIDNew Then NewRow("DataFaturamento") = Date.Now

            If IsNothing(vConta.DataFatura) = False Then NewRow("DataFaturamento") = vConta.DataFatura

            If IsNothing(vConta.NumeroDocumento) = False Then NewRow("NumeroDocumento") = vConta.NumeroDocumento
            If IsNothing(vConta.TipoCobranca) = False Then NewRow("TipoCobranca") = vConta.TipoCobranca
            If IsNothing(vConta.BoletoMaos) = False Then NewRow("BoletoMaos") = vConta.BoletoMaos

            If IsNothing(vConta.Parcela) = False Then NewRow("Parcela") = vConta.Parcela
            If IsNothing(vConta.TotalParcelas) = False Then NewRow("TotalParcelas") = vConta.TotalParcelas
            If IsNothing(vConta.Vencimento) = False Then NewRow("Vencimento") = vConta.Vencimento

            If IsNothing(vConta.Situacao) = False Then NewRow("Situacao") = vConta.Situacao
            If IsNothing(vConta.ValorParcela) = False Then NewRow("ValorParcela") = vConta.ValorParcela
            If IsNothing(vConta.Desconto) = False Then NewRow("Desconto") = vConta.Desconto
            If IsNothing(vConta.Acrescimo) = False Then NewRow("Acrescimo") = vConta.Acrescimo
            If IsNothing(vConta.CResponsavel) = False Then NewRow("Responsavel") = vConta.CResponsavel
            If IsNothing(vConta.CPlanoContas) = False Then NewRow("CPlanoContas") = vConta.CPlanoContas
            If IsNothing(vConta.CCentroCusto) = False Then NewRow("CCentroCusto") = vConta.CCentroCusto
            If IsNothing(vConta.Observacao) = False Then NewRow("Observacao") = vConta.Observacao
            If IsNothing(vConta.NumeroTituloBco) = False Then NewRow("NumeroFaturaBco") = vConta.NumeroTituloBco
            ' Because Nothing means "unchanged", the date 01/01/1500 serves as a marker that
            ' clears DataPagamento to DBNull. Its day and month are equal, so the literal reads
            ' the same in either day/month order.
            If IsNothing(vConta.DataPagamento) = False Then
                NewRow("DataPagamento") = vConta.DataPagamento
                If vConta.DataPagamento = CDate("01/01/1500") Then NewRow("DataPagamento") = DBNull.Value
            End If
            If IsNothing(vConta.CodigoCaixa) = False Then NewRow("Caixa") = vConta.CodigoCaixa

        Catch ex As Exception
            ' A failed assignment returns False before UpdateRow, so nothing is saved.
            Return False
        End Try

        Dim vlGravou As Boolean = vlADOCom.UpdateRow(Nothing)
        ' After an insert, the caller's Conta (passed ByRef) receives the new database Id.
        If vConta.Id = "Add" Then vConta.Id = vlADOCom.GetRowID
        Return vlGravou

    End Function

    ''' <summary>
    ''' varMesAno is a four-digit year followed by a two-digit month. Each template gets a
    ''' ContaOrigem built from "M-", that value and the template Id, which identifies the generated
    ''' entry, so a second run for the same month updates entries instead of duplicating them.
    ''' </summary>
    Public Shared Sub GeraMensais(ByVal varMesAno As String, ByRef vlADOCom As cBancoDados)

        Dim vSQLMensais As String = "Select contas_mensais.* from contas_mensais"

        Dim vGridMensais As DataTable = vlADOCom.FillTable(vSQLMensais)

        Dim vItmMensais As DataRow

        Dim vTotal As Double

        For I = 0 To vGridMensais.Rows.Count - 1

            vItmMensais = vGridMensais.Rows(I)
            vTotal += vItmMensais("ValorParcela")
            Dim vContaOrigem As String = ("M-" & varMesAno) & "-" & vItmMensais("Id")

            vSQLMensais = "Select * from Contas_RP Where ContaOrigem = '" & vContaOrigem.Replace("'", "''") & "';"
            Dim vGridMensaisJaCriados As DataTable = vlADOCom.FillTable(vSQLMensais)

            Dim vConta As New cContasRP.Conta

            vConta.CodigoParticipante = If(IsDBNull(vItmMensais("CodigoParticipante")), Nothing, vItmMensais("CodigoParticipante").ToString)
            vConta.CodigoCaixa = "001"
            vConta.ContaOrigem = vContaOrigem
            vConta.TipoRP = vItmMensais("TipoRP")
            vConta.TipoCobranca = vItmMensais("TipoCobranca").ToString
            vConta.CPlanoContas = If(IsDBNull(vItmMensais("CPlanoContas")), Nothing, vItmMensais("CPlanoContas").ToString)
            vConta.ValorParcela = vItmMensais("ValorParcela")
            vConta.Parcela = CInt("1")
            vConta.Situacao = "00"
            vConta.Observacao = If(IsDBNull(vItmMensais("Observacao")), Nothing, vItmMensais("Observacao").ToString)

            ' Days above 28 are walked down until the date is valid in the target month. Day 31 in
            ' a 30-day month tries 31 and then takes 30; in a 28-day February it reaches 28.
            If CDate(vItmMensais("VencimentoInicial")).Day > 28 Then

                Dim vDiaVenc As String = ""
                For varDia = CDate(vItmMensais("VencimentoInicial")).Day To 28 Step -1
                    vDiaVenc = Mid(varMesAno, 1, 4) & "-" & Mid(varMesAno, 5, 2) & "-" & Format(varDia, "00")
                    If IsDate(vDiaVenc) Then
                        vConta.Vencimento = CDate(vDiaVenc)
                        Exit For
                    End If
                Next
            Else
                vConta.Vencimento = CDate((Mid(varMesAno, 1, 4) & "-") & Mid(varMesAno, 5, 2) & "-" & Format(CDate(vItmMensais("VencimentoInicial")).Day, "00"))
            End If

            ' An existing entry is reused by its Id and rewritten only while its Situacao is still
            ' "00"; any other status leaves it untouched.
            If vGridMensaisJaCriados.Rows.Count > 0 Then
                vConta.Id = vGridMensaisJaCriados.Rows(0)("Id").ToString
                If vGridMensaisJaCriados.Rows(0)("Situacao").ToString = "00" Then Call Grava_Conta(vConta, vlADOCom)
            Else
                Call Grava_Conta(vConta, vlADOCom)
            End If

        Next

    End Sub


End Class
