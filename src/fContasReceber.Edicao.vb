' Backs the editing tab of a receivables form: it loads one client's receivable accounts into
' grdContasEd, adds late charges, styles and totals the rows, saves edited or soft-deleted
' accounts, and fills lookup fields from modal search dialogs. Procura_Contas builds and runs the
' query, fills the grid, then calls Pinta_grdContasEd, which sets the totals labels and enables
' buttons from the row states. btnAlterar_Click and btnExcluir_Click write through
' cContasRP.Grava_Conta and then call Procura_Contas, so the grid always shows the stored data
' after a save. The lookup handlers share the pGeral dialog, configuring it before opening and
' disposing it afterwards.
Imports System.Linq
Imports BarcodeLib
Imports SolviVo.mBDRaldevel
Imports SolviVo.mForms
Imports Newtonsoft.Json

Partial Public Class fContasReceber
    Inherits System.Windows.Forms.Form

    ' Grid fonts are shared by every cell and created only once.
    Private Shared ReadOnly vFonteNormal As Font = New Font("Segoe UI", 12)
    ''' <summary>
    ''' Bold is used for rows that are selected or flagged in colSalvar, and for the due-date cell
    ''' of overdue accounts.
    ''' </summary>
    Private Shared ReadOnly vFonteNegrito As Font = New Font("Segoe UI", 12, FontStyle.Bold)
    ''' <summary>
    ''' Smaller strikeout italic marks rows with Situacao '80', the code btnExcluir_Click writes. It
    ''' overrides the row font set earlier in the paint loop.
    ''' </summary>
    Private Shared ReadOnly vFonteExcluida As Font = New Font("Segoe UI", 10, FontStyle.Strikeout Or FontStyle.Italic)

    ''' <summary>
    ''' Doubles single quotes and escapes backslashes so the text can sit inside a quoted SQL
    ''' literal, e.g. a\b'c becomes a\\b''c. Nothing yields an empty string.
    ''' </summary>
    Private Shared Function SqlTexto(ByVal vTexto As String) As String
        If vTexto Is Nothing Then Return ""
        Return vTexto.Replace("\", "\\").Replace("'", "''")
    End Function

    Private Sub Procura_Contas()

        ' With no client resolved, nothing is queried and the grid keeps its previous rows.
        If lblCliente.Text = "" Then Exit Sub

        ' Only receivables (TipoRP 'R') with a non-empty Id are listed.
        Dim vpWhere As String = " Where contas_rp.Id <> '' and contas_rp.TipoRP = 'R' "
        ' When the CtasRec.porLoja setting is on, the list is restricted to the current company.
        If Config_VeltaTia2("CtasRec.porLoja", "0", False, False) = True Then
            vpWhere = vpWhere & "And contas_rp.Empresa = '" & SqlTexto(vgEmpresaCodigo) & "' "
        End If
        vpWhere = vpWhere & " and CodigoParticipante = '" & SqlTexto(txtCodigoCliente.Text) & "' "


        ' Situation codes follow the painting rules: '80' deleted, '00' open, '90' paid. Each
        ' unchecked box removes its code. With all three unchecked, only rows with other codes can
        ' appear.
        If Not chkExcluidas.Checked Then vpWhere = vpWhere & " And contas_rp.Situacao <> '80' "
        If Not chkCAbertas.Checked Then vpWhere = vpWhere & " And contas_rp.Situacao <> '00' "
        If Not chkCPagas.Checked Then vpWhere = vpWhere & " and contas_rp.Situacao <> '90' "
        ' The date bounds cover whole days: the start from 00:00:00 and the end up to 23:59:59,
        ' both inclusive.
        If dtVencInicio.Checked = True Then
            vpWhere = vpWhere & " and contas_rp.Vencimento >= '" & cFormat.DataMySQL(dtVencInicio.Value) & " 00:00:00' "
        End If
        If dtVencFim.Checked = True Then
            vpWhere = vpWhere & " and contas_rp.Vencimento <= '" & cFormat.DataMySQL(dtVencFim.Value) & " 23:59:59' "
        End If
        ' The ORDER BY rides at the end of the WHERE string, so the joins must be concatenated
        ' before it, as is done below.
        vpWhere = vpWhere & " Order by Vencimento, Id"

        ' Left joins keep accounts that lack a chart of accounts, cost center, seller or charge
        ' type; their description columns come back null.
        Dim vpJoins As String = " "
        vpJoins = vpJoins & "left join caixa_planocontas on caixa_planocontas.Codigo = Contas_RP.CPlanoContas "
        vpJoins = vpJoins & "left join CentroCusto on CentroCusto.Codigo = Contas_RP.CCentroCusto "
        vpJoins = vpJoins & "left join Usuarios on Usuarios.Codigo = Contas_RP.Responsavel "
        vpJoins = vpJoins & "left join tipocobranca on tipocobranca.Codigo = Contas_RP.tipocobranca "

        Dim vSql As String = "select contas_rp.* "
        vSql = vSql & ", caixa_planocontas.descricao as DPlanoContas "
        vSql = vSql & ", CentroCusto.descricao as DCentroCusto "
        vSql = vSql & ", Usuarios.Nome as NomeVendedor "
        vSql = vSql & ", tipocobranca.Descricao as DescTipoCobranca "
        vSql = vSql & " from contas_rp "
        vSql = vSql & vpJoins & vpWhere

        Dim vpTabela As DataTable = vlADOCom.FillTable(vSql)
        grdContasEd.Fill(vpTabela, Nothing)

        ' Late charges are computed only if a fine or interest percentage is configured. Otherwise
        ' the acréscimo column keeps what Fill loaded.
        If varMultaPerc + varJurosPerc > 0 Then
            For vLin = 0 To grdContasEd.Rows.Count - 1
                ' Only open accounts ('00') get charges.
                If grdContasEd.Rows(vLin).Cells("colSituacao").FormattedValue = "00" Then
                    'Mora/multa
                    If DateDiff(DateInterval.Day, CDate(grdContasEd.Rows(vLin).Cells("colEdVencimento").FormattedValue), Date.Now.AddDays(varCarencia * -1)) > 0 Then
                        Dim vNumDias As Integer = DateDiff(DateInterval.Day, CDate(grdContasEd.Rows(vLin).Cells("colEdVencimento").FormattedValue), Date.Now)
                        If vNumDias > 0 Then
                            ' Monthly interest is prorated over 30 days. With 3% and 10 days the
                            ' rate is 3/30/100*10 = 0.01. On a value of 200 that gives 2.00, and a
                            ' 2% fine adds 4.00, so acréscimo is 6.00.
                            Dim vValJuros As Double = (varJurosPerc / 30 / 100 * vNumDias)
                            ' The cell text is multiplied directly, relying on VB's implicit
                            ' string-to-number conversion.
                            Dim vValMulta As Double = cFormat.Moeda(grdContasEd.Rows(vLin).Cells("colEdValor").Value.ToString * (varMultaPerc / 100), "", -1)
                            vValJuros = cFormat.Moeda(grdContasEd.Rows(vLin).Cells("colEdValor").Value.ToString * vValJuros, "", -1)
                            grdContasEd.Rows(vLin).Cells("colEdAcrescimo").Value = cFormat.Moeda(vValJuros + vValMulta, "", -1)
                        End If
                    Else
                        ' Inside the grace period both the discount and the acréscimo are blanked.
                        grdContasEd.Rows(vLin).Cells("colEdDesconto").Value = ""
                        grdContasEd.Rows(vLin).Cells("colEdAcrescimo").Value = ""
                    End If
                End If
            Next
        End If

        ' Btn Alterar is disabled after the repaint, overriding what Pinta_grdContasEd set,
        ' because the reload discards pending edits.
        Pinta_grdContasEd()
        btnAlterar.Enabled = False

    End Sub

    Private Sub Pinta_grdContasEd()

        ' Runs only while TabPage2 is selected, so labels and button states are not refreshed from
        ' other tabs.
        If Not tabAbas.SelectedTab.Name = "TabPage2" Then Exit Sub

        grdContasEd.PaintReadOnly(Nothing)

        ' vCA gains 1 per selected open account and loses 999 per selected account in any other
        ' situation. One non-open selection therefore keeps it at or below zero, which disables
        ' Excluir.
        Dim vCA As Integer = 0
        Dim vConfereSel As Boolean = False
        Dim vConfereCash As Boolean = False
        btnDesfazer.Visible = False
        Dim vTotalSelecionados As Integer = 0

        Dim vTotal As Double = 0
        Dim vTotalSel As Double = 0
        lblTotLiquidar.Text = "0"
        lblQtdLiquidar.Text = "0"

        For Lin = 0 To grdContasEd.Rows.Count - 1
            Dim vFont As Font = vFonteNormal

            If grdContasEd.Rows(Lin).Cells("cSel").FormattedValue = True Then
                vFont = vFonteNegrito
                If grdContasEd.Rows(Lin).Cells("colSituacao").FormattedValue = "00" Then
                    vCA = vCA + 1
                Else
                    vCA = vCA - 999
                End If

                vTotalSelecionados = vTotalSelecionados + 1
                vTotalSel = vTotalSel + (grdContasEd.Rows(Lin).Cells("colEdValor").FormattedValue * 1)
                If grdContasEd.Rows(Lin).Cells("colSituacao").FormattedValue = "00" Then
                    vConfereSel = True
                    ' lblTotLiquidar is used as a running accumulator in text form and is reparsed
                    ' with CDbl on each step. The amount to settle is value minus discount plus
                    ' acréscimo over selected open accounts.
                    lblTotLiquidar.Text = CDbl(lblTotLiquidar.Text) * 1 + (grdContasEd.Rows(Lin).Cells("colEdValor").FormattedValue * 1)
                    lblQtdLiquidar.Text = (CDbl(lblQtdLiquidar.Text) * 1) + 1
                    If IsNumeric(grdContasEd.Rows(Lin).Cells("colEdDesconto").FormattedValue) Then
                        lblTotLiquidar.Text = CDbl(lblTotLiquidar.Text) * 1 - (grdContasEd.Rows(Lin).Cells("colEdDesconto").FormattedValue * 1)
                    End If
                    If IsNumeric(grdContasEd.Rows(Lin).Cells("colEdAcrescimo").FormattedValue) Then
                        lblTotLiquidar.Text = CDbl(lblTotLiquidar.Text) * 1 + (grdContasEd.Rows(Lin).Cells("colEdAcrescimo").FormattedValue * 1)
                    End If

                End If
            End If

            ' colSalvar marks rows with pending edits; any such row enables Alterar.
            If grdContasEd.Rows(Lin).Cells("colSalvar").FormattedValue = True Then
                vFont = vFonteNegrito
                vConfereCash = True
            End If

            ' The row font is applied to every cell first, so the situation styling below can
            ' override it.
            For vLin2 = 0 To grdContasEd.Columns.Count - 1
                grdContasEd.Rows(Lin).Cells(vLin2).Style.Font = vFont
            Next

            ' Paid rows turn dark green. Selecting one shows Desfazer, enabled according to the
            ' DesfazerPagamento permission.
            If grdContasEd.Rows(Lin).Cells("colSituacao").FormattedValue = "90" Then

                'Pagamentos
                For vLin2 = 0 To grdContasEd.Columns.Count - 1
                    grdContasEd.Rows(Lin).Cells(vLin2).Style.ForeColor = Color.DarkGreen
                Next

                If grdContasEd.Rows(Lin).Cells("cSel").FormattedValue = True Then
                    btnDesfazer.Enabled = cPermissoes.DesfazerPagamento
                    btnDesfazer.Visible = True
                End If

            Else
                If grdContasEd.Rows(Lin).Cells("colSituacao").FormattedValue = "80" Then
                    For vLin2 = 0 To grdContasEd.Columns.Count - 1
                        grdContasEd.Rows(Lin).Cells(vLin2).Style.ForeColor = Color.Firebrick
                        grdContasEd.Rows(Lin).Cells(vLin2).Style.Font = vFonteExcluida
                    Next
                Else
                    ' For any situation other than '90' or '80', a past due date highlights only
                    ' the due-date cell.
                    If DateDiff(DateInterval.Day, CDate(grdContasEd.Rows(Lin).Cells("colEdVencimento").FormattedValue), Date.Now) > 0 Then
                        grdContasEd.Rows(Lin).Cells("colEdVencimento").Style.Font = vFonteNegrito
                        grdContasEd.Rows(Lin).Cells("colEdVencimento").Style.ForeColor = Color.Firebrick
                    End If
                End If

            End If

            ' The grand total includes every listed row, whatever its selection or situation.
            vTotal = vTotal + (grdContasEd.Rows(Lin).Cells("colEdValor").FormattedValue * 1)

        Next

        lblContasSel.Text = vTotalSelecionados & " contas selecionadas, no valor de R$ " & cFormat.Moeda(vTotalSel, "", -1) & "."
        If vTotalSelecionados = 0 Then lblContasSel.Text = ""
        If vTotalSelecionados = 1 Then lblContasSel.Text = lblContasSel.Text.Replace("as", "a")

        lblContasTot.Text = grdContasEd.Rows.Count & " contas encontradas, no valor de R$ " & cFormat.Moeda(vTotal, "", -1) & "."
        If grdContasEd.Rows.Count = 0 Then lblContasTot.Text = ""
        If grdContasEd.Rows.Count = 1 Then lblContasTot.Text = lblContasTot.Text.Replace("as", "a")

        lblTotLiquidar.Text = cFormat.Moeda(lblTotLiquidar.Text, "", -1)
        ' With no open account selected, the settle amount shows "-" and the count label is empty.
        If lblQtdLiquidar.Text = "0" Then
            lblQtdLiquidar.Text = ""
            lblTotLiquidar.Text = "-"
        Else
            If lblQtdLiquidar.Text = "1" Then
                lblQtdLiquidar.Text = lblQtdLiquidar.Text & " conta, no valor de R$ "
            Else
                lblQtdLiquidar.Text = lblQtdLiquidar.Text & " contas, no valor de R$ "
            End If
        End If

        btnAlterar.Enabled = vConfereCash
        If vCA > 0 Then btnExcluir.Enabled = True Else btnExcluir.Enabled = False
        btnLiquidar.Enabled = vConfereSel
    End Sub
    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Procura_Contas()
    End Sub

    ''' <summary>
    ''' Resolving the client happens on typing completion. Procura_Contas stops early until
    ''' lblCliente is filled.
    ''' </summary>
    Private Sub txtCodigoCliente_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoCliente.TextChangeComplete
        Procura_ClienteId()
    End Sub

    ''' <summary>
    ''' Seller search lists only active users flagged as sellers. An empty lblCodigo after the modal
    ''' closes means nothing was chosen and the fields are left untouched.
    ''' </summary>
    Private Sub btnFindVd_Click(sender As Object, e As EventArgs) Handles btnFindVd.Click

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Nome", "Nome", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Vendedores"
        pGeral.vTabela = "usuarios"
        pGeral.vCampoLike = "Nome"
        pGeral.vWhere = "And Ativo = '1' And Vendedor = '1' "
        pGeral.Processa_Pesquisa()
        cForms.OpenModal(pGeral)

        If Not pGeral.lblCodigo.Text = "" Then
            txtVendedor.Text = pGeral.lblCodigo.Text
            lblVendedor.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()

        ' After the modal closes, the main form is selected and then this one, bringing focus back
        ' here.
        fPrincipal.Select()
        Me.Select()

    End Sub

    Private Sub btnFindPC_Click(sender As Object, e As EventArgs) Handles btnFindPC.Click
        cForms.OpenModal(fPlanoContasCons)
        If Not fPlanoContasCons.lblCodigo.Text = "" Then
            txtPlanoContas.Text = fPlanoContasCons.lblCodigo.Text
            lblPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        End If
        fPlanoContasCons.Dispose()

        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Unlike the other searches, this one sets no vWhere and opens without calling
    ''' Processa_Pesquisa first.
    ''' </summary>
    Private Sub btnFindCC_Click(sender As Object, e As EventArgs) Handles btnFindCC.Click
        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Centro de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"
        cForms.OpenModal(pGeral)

        If Not pGeral.lblCodigo.Text = "" Then
            txtCentroCusto.Text = pGeral.lblCodigo.Text
            lblCentroCusto.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Deletion is a soft delete. Each selected row gets Situacao '80', its cash-demonstrative
    ''' entry is removed, and the action is logged. The row's situation is not rechecked here; that
    ''' relies on Excluir being enabled only when every selection is open.
    ''' </summary>
    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click

        If cPermissoes.Excluir = False Then
            ShowAlert("Usuário sem acesso.", PNAlertType.Warning, "")
            Exit Sub
        End If

        Dim vTotCont As Integer = 0
        Dim vTotValor As Double = 0

        For vLin As Integer = 0 To grdContasEd.Rows.Count - 1
            If grdContasEd.Rows(vLin).Cells("csel").FormattedValue = True Then
                vTotCont = vTotCont + 1
                vTotValor = vTotValor + (grdContasEd.Rows(vLin).Cells("colEdValor").FormattedValue * 1)
            End If
        Next

        Dim vRes As MsgBoxResult
        ' With nothing selected the handler exits without a message. The confirmation defaults to
        ' No.
        If vTotCont > 0 Then
            vRes = MsgBox("Confirma a exclusão de " & vTotCont & " conta(s)," & vbCrLf &
                          "no valor total de R$ " & cFormat.Moeda(vTotValor, "", -1) & " ?", vbQuestion + vbYesNo + MsgBoxStyle.DefaultButton2, "Confirmação de exclusão")
            If vRes = vbNo Then Exit Sub
        Else
            Exit Sub
        End If

        For Lin = 0 To grdContasEd.Rows.Count - 1

            If grdContasEd.Rows(Lin).Cells("csel").FormattedValue = True Then

                Dim vVenc As String = grdContasEd.Rows(Lin).Cells("colEdVencimento").FormattedValue
                vVenc = vVenc & " " & grdContasEd.Rows(Lin).Cells("colEdValor").FormattedValue

                ' The log text carries the due date and value, since the account itself stays in
                ' the table.
                cUsuario.Grava_Log_Acessos(vgUsuario, vgEmpresaDados.CNPJ, Me.Text,
                                           "CtasRec.Excluir", txtCodigoCliente.Text, "Exc. conta - " & vVenc & " " & lblCliente.Text,
                                           vgADOComLoc, "")


                ' Only Id and Situacao are assigned on this Conta before it is written.
                Dim vConta As New cContasRP.Conta
                vConta.Id = grdContasEd.Rows(Lin).Cells("colIdEd").FormattedValue
                vConta.Situacao = "80"
                Call cContasRP.Grava_Conta(vConta, vlADOCom)

                Dim vMov As New cCaixa.Movimento
                ' Cash entries tied to a receivable are referenced as "CR-" followed by the
                ' account Id.
                vMov.Id_Referencia = "CR-" & vConta.Id
                cCaixa.ExcluiCaixaDemontrativo(vMov, vlADOCom)

            End If
        Next

        Procura_Contas()
    End Sub

    ''' <summary>
    ''' Returns False only when no client is loaded; otherwise True.
    ''' </summary>
    Private Function Confere_Dados_Alt() As Boolean

        If lblCliente.Text = "" Then Return False

        For vLin As Integer = 0 To grdContasEd.Rows.Count - 1
        Next

        Return True
    End Function

    Private Sub btnAlterar_Click(sender As Object, e As EventArgs) Handles btnAlterar.Click

        If Not Confere_Dados_Alt() Then Exit Sub

        For vLin As Integer = 0 To grdContasEd.Rows.Count - 1

            ' Only rows flagged in colSalvar are written.
            If grdContasEd.Rows(vLin).Cells("colSalvar").FormattedValue = False Then Continue For

            Dim vConta As New cContasRP.Conta
            vConta.Id = grdContasEd.Rows(vLin).Cells("colIdEd").FormattedValue
            vConta.NumeroDocumento = grdContasEd.Rows(vLin).Cells("colEdDocumento").FormattedValue
            ' CDate and CDbl throw on text that is not a date or a number, stopping the loop
            ' partway. Rows already written stay saved.
            vConta.Vencimento = CDate(grdContasEd.Rows(vLin).Cells("colEdVencimento").FormattedValue)
            vConta.ValorParcela = CDbl(grdContasEd.Rows(vLin).Cells("colEdValor").FormattedValue)
            vConta.Observacao = grdContasEd.Rows(vLin).Cells("colEdObservacao").FormattedValue
            ' BoletoMaos is assigned only when the cell has text.
            If grdContasEd.Rows(vLin).Cells("colEdBoletoGerado").FormattedValue <> "" Then
                vConta.BoletoMaos = grdContasEd.Rows(vLin).Cells("colEdBoletoGerado").FormattedValue
            End If
            ' Each lookup code is taken from its hidden code column only while the visible
            ' description is filled. A cleared description writes an empty code.
            If grdContasEd.Rows(vLin).Cells("colEdVendedor").FormattedValue <> "" Then
                vConta.CResponsavel = grdContasEd.Rows(vLin).Cells("colEdCodVendedor").FormattedValue
            Else
                vConta.CResponsavel = ""
            End If
            If grdContasEd.Rows(vLin).Cells("colFCobranca").FormattedValue <> "" Then
                vConta.TipoCobranca = grdContasEd.Rows(vLin).Cells("colFCodForma").FormattedValue
            Else
                vConta.TipoCobranca = ""
            End If

            If grdContasEd.Rows(vLin).Cells("colEdPlanoContas").FormattedValue <> "" Then
                vConta.CPlanoContas = grdContasEd.Rows(vLin).Cells("colEdCodPC").FormattedValue
            Else
                vConta.CPlanoContas = ""
            End If

            If grdContasEd.Rows(vLin).Cells("colEdCentroCusto").FormattedValue <> "" Then
                vConta.CCentroCusto = grdContasEd.Rows(vLin).Cells("colEdCodCC").FormattedValue
            Else
                vConta.CCentroCusto = ""
            End If

            Call cContasRP.Grava_Conta(vConta, vlADOCom)

        Next

        ' Reloading resets the grid and the colSalvar flags before the confirmation is shown.
        Procura_Contas()

        MsgBox("Alterações salvas.", vbInformation, "Aviso")

    End Sub

    ''' <summary>
    ''' The code is normalised with cFormat.SubGrupo, then looked up among the current company's
    ''' registers or those with CodigoLoja '*'. vIDNew False means a row was found; otherwise the
    ''' description stays empty.
    ''' </summary>
    Public Sub Procura_Caixa()
        txtCaixa.Text = cFormat.SubGrupo(txtCaixa.Text)
        lblCaixa.Text = ""
        Dim vdCaixa As DataRow = vlADOCom.FindRow("caixas", "(CodigoLoja = '" & SqlTexto(vgEmpresaCodigo) & "' or CodigoLoja = '*') and CodigoCaixa = '" & SqlTexto(txtCaixa.Text) & "'")
        If vlADOCom.vIDNew = False Then
            lblCaixa.Text = vdCaixa("Descricao").ToString
        End If
    End Sub

    Private Sub btnFindCaixa_Click(sender As Object, e As EventArgs) Handles btnFindCaixa.Click

        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 360, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        ' Registers shared by all companies carry CodigoLoja '*', so they are offered alongside
        ' the current company's.
        pGeral.vWhere = " and (CodigoLoja = '" & SqlTexto(vgEmpresaCodigo) & "' or CodigoLoja = '*') "
        pGeral.Processa_Pesquisa()
        cForms.OpenModal(pGeral)

        If Not pGeral.lblCodigo.Text = "" Then
            txtCaixa.Text = pGeral.lblCodigo.Text
            lblCaixa.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()

    End Sub

End Class
