' Looks up cash boxes, cost centres, plan-of-accounts entries and clients for the cash statement
' form, and posts transfers, balance recalculations and manual entries through vlADOCom and the
' cCaixa helpers. Search buttons open a consultation form modally, read the chosen code back from
' its lblCodigo and pass it to a matching Procura_* method. Each Procura_* method normalizes the
' typed code, fetches one row and fills the description labels. A transfer writes an outgoing and
' an incoming movement and two payments, all under one generated reference. A manual entry first
' saves an account record, then posts a payment and a movement under a reference built from that
' record's Id.
Imports PN_Forms
Imports MySql.Data.MySqlClient

Partial Public Class fDemonstrativoCaixa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One bold font instance is shared by every header cell that Pinta_grdPC styles, so no font is
    ''' created per cell.
    ''' </summary>
    Private ReadOnly vFonteCabecalho As New Font("Segoe UI", 10, FontStyle.Bold)

    ''' <summary>
    ''' Colours the plan-of-accounts grid by the sign of each row's total. A numeric total above
    ''' zero turns quantity and total green, and zero or below turns them red. A non-numeric total
    ''' greys the first four cells. Such a row also shows "-" and is hidden when chkOcultaSemValor
    ''' is checked, unless its code has three characters. Rows whose code has three characters are
    ''' then restyled as headers.
    ''' </summary>
    Private Sub Pinta_grdPC()
        For i As Integer = 0 To grdPC.Rows.Count - 1
            If IsNumeric(grdPC.Rows(i).Cells("colPCValorTotal").FormattedValue) Then
                ' Multiplying by 1 forces a numeric comparison of the formatted text, so a total
                ' of 0 falls into the red branch.
                If grdPC.Rows(i).Cells("colPCValorTotal").FormattedValue * 1 > 0 Then
                    grdPC.Rows(i).Cells("colPCQtd").Style.ForeColor = Color.DarkGreen
                    grdPC.Rows(i).Cells("colPCValorTotal").Style.ForeColor = Color.DarkGreen
                Else
                    grdPC.Rows(i).Cells("colPCQtd").Style.ForeColor = Color.Firebrick
                    grdPC.Rows(i).Cells("colPCValorTotal").Style.ForeColor = Color.Firebrick
                End If
            Else
                For x As Integer = 0 To 3
                    grdPC.Rows(i).Cells(x).Style.ForeColor = Color.LightGray
                Next
                ' Three-character codes keep their values and visibility here because the header
                ' block below handles them.
                If grdPC.Rows(i).Cells("colPCCodigo").FormattedValue.ToString.Length <> 3 Then
                    grdPC.Rows(i).Visible = Not chkOcultaSemValor.Checked
                    grdPC.Rows(i).Cells("colPCQtd").Value = "-"
                    grdPC.Rows(i).Cells("colPCValorTotal").Value = "-"
                End If
            End If

            ' This runs after the colour branch, so header styling overrides it. A header row with
            ' a total of 150 ends with black text, not green.
            If grdPC.Rows(i).Cells("colPCCodigo").FormattedValue.ToString.Length = 3 Then
                For x As Integer = 0 To 3
                    grdPC.Rows(i).Cells(x).Style.BackColor = Color.WhiteSmoke
                    grdPC.Rows(i).Cells(x).Style.Font = vFonteCabecalho
                    grdPC.Rows(i).Cells(x).Style.ForeColor = Color.Black
                Next
            End If

        Next

    End Sub

    ''' <summary>
    ''' One handler serves three search buttons, and sender.Name decides which textbox and labels
    ''' receive the chosen code. The origin and destination calls also pass a store label, which
    ''' btnTransferir later uses as CodigoLoja.
    ''' </summary>
    Private Sub btnFindCaixa_Click(sender As Object, e As EventArgs) Handles btnFindCaixa.Click, btnFindCaixaO.Click, btnFindCaixaD.Click

        pGeral.grdAddColumn("CodigoCaixa", "Código", 80, HorizontalAlignment.Center, False)
        pGeral.grdAddColumn("Descricao", "Descrição", 360)

        pGeral.lblTitulo.Text = "Caixas"
        pGeral.vTabela = "caixas"
        pGeral.vCampoLike = "Descricao"
        ' Limits the search to boxes of the current company or boxes shared under the '*' store
        ' code.
        pGeral.vWhere = " and (CodigoLoja = '" & vgEmpresaCodigo & "' or CodigoLoja = '*') "
        pGeral.Processa_Pesquisa()
        cForms.OpenModal(pGeral)

        ' An empty lblCodigo means the search closed without a selection, so the fields are left
        ' untouched.
        If pGeral.lblCodigo.Text <> "" Then
            Select Case sender.Name
                Case btnFindCaixa.Name
                    txtCaixa.Text = pGeral.lblCodigo.Text
                    Procura_Caixa(txtCaixa, lblCaixa, LblSaldoCx)
                Case btnFindCaixaO.Name
                    txtCaixaOrig.Text = pGeral.lblCodigo.Text
                    Procura_Caixa(txtCaixaOrig, lblCaixaOrig, lblSaldoCaixOrig, , lblLojaOrigem)
                Case btnFindCaixaD.Name
                    txtCaixaDest.Text = pGeral.lblCodigo.Text
                    Procura_Caixa(txtCaixaDest, lblCaixaDest, lblSaldoCaixDest, , lblLojaDestino)
            End Select
        End If
        ' The search form is disposed once its result is read. Each handler therefore adds its
        ' columns and filters again before opening it.
        pGeral.Dispose()
        ' Selecting the main form and then this one returns focus here after the modal closes.
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Unlike the box search, this handler opens the search without setting vWhere and without
    ''' calling Processa_Pesquisa first.
    ''' </summary>
    Private Sub btnFindCC_Click(sender As Object, e As EventArgs) Handles btnFindCC.Click

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False)
        pGeral.grdAddColumn("Descricao", "Descrição", 360)

        pGeral.lblTitulo.Text = "Centro de Custo"
        pGeral.vTabela = "centrocusto"
        pGeral.vCampoLike = "Descricao"

        cForms.OpenModal(pGeral)

        If pGeral.lblCodigo.Text <> "" Then
            txtCodCC.Text = pGeral.lblCodigo.Text
            lblCentroCusto.Text = pGeral.lblDescricao.Text
        End If
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub btnFindPC_Click(sender As Object, e As EventArgs) Handles btnFindPC.Click
        cForms.OpenModal(fPlanoContasCons)

        If fPlanoContasCons.lblCodigo.Text <> "" Then
            txtCodigoPC.Text = fPlanoContasCons.lblCodigo.Text
            lblPlanoContas.Text = fPlanoContasCons.lblDescricao.Text
        End If
        fPlanoContasCons.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Normalizes the code with cFormat.Digito3 and resets the labels to an empty description and
    ''' "-" balance. It then fetches the box for the current company or the shared '*' store. When
    ''' the box is found and the user holds the per-box permission, it fills the description, the
    ''' formatted balance and, if a label is given, the store code. Otherwise the description stays
    ''' empty, and callers such as btnTransferir treat that as an unresolved box.
    ''' </summary>
    Public Sub Procura_Caixa(varText As PN_Text, varLabel As Label, varSaldo As Label, Optional varRefresh As Boolean = False, Optional ByRef lblLoja As Label = Nothing)

        varText.Text = cFormat.Digito3(varText.Text)
        If Not varRefresh Then
        End If

        varLabel.Text = ""
        varSaldo.Text = "-"

        Dim _Row As DataRow = vlADOCom.FindRow("caixas", "(CodigoLoja = '" & vgEmpresaCodigo & "' or CodigoLoja = '*') and CodigoCaixa = '" & MySqlHelper.EscapeString(varText.Text) & "'")

        ' FindRow sets vIDNew when no row matched, and _Row is only read when it is False.
        If Not vlADOCom.vIDNew Then
            ' The permission key embeds the box code, for example
            ' "DemonstCaixa.Caixa.001.Acessar". On denial the method exits with the labels still
            ' cleared.
            If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "DemonstCaixa.Caixa." & varText.Text & ".Acessar", MUsuarios.vgUsuario, vlADOCom) Then
                mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning)
                Exit Sub
            End If
            varLabel.Text = _Row("Descricao").ToString
            varSaldo.Text = cFormat.Moeda(_Row("Valor").ToString)
            If Not IsNothing(lblLoja) Then
                lblLoja.Text = _Row("CodigoLoja").ToString
            End If
        End If
        ' Colour is only applied to a numeric balance. The "-" placeholder keeps whatever colour
        ' the label already had.
        If IsNumeric(varSaldo.Text) Then
            If varSaldo.Text * 1 < 0 Then
                varSaldo.ForeColor = Color.Firebrick
            Else
                varSaldo.ForeColor = Color.DarkGreen
            End If
        End If


    End Sub
    ''' <summary>
    ''' Follows the same pattern as the box lookup, but normalizes with cFormat.SubGrupo and applies
    ''' no store filter or permission check.
    ''' </summary>
    Private Sub Procura_CentroCusto()
        txtCodCC.Text = cFormat.SubGrupo(txtCodCC.Text)
        lblCentroCusto.Text = ""

        Dim _Row As DataRow = vlADOCom.FindRow("centrocusto", "Codigo = '" & MySqlHelper.EscapeString(txtCodCC.Text) & "'")

        If Not vlADOCom.vIDNew Then
            lblCentroCusto.Text = _Row("Descricao").ToString
        End If
    End Sub
    ''' <summary>
    ''' Normalizes the typed code with cFormat.SubGrupo and looks it up in caixa_planocontas. The
    ''' description label stays empty when nothing matches.
    ''' </summary>
    Public Sub Procura_PlanoContas()

        txtCodigoPC.Text = cFormat.SubGrupo(txtCodigoPC.Text)
        lblPlanoContas.Text = ""

        Dim _Row As DataRow = vlADOCom.FindRow("caixa_planocontas", "Codigo = '" & MySqlHelper.EscapeString(txtCodigoPC.Text) & "'")

        If Not vlADOCom.vIDNew Then
            lblPlanoContas.Text = _Row("Descricao").ToString
        End If

    End Sub

    ''' <summary>
    ''' Fires when typing finishes and routes each box textbox to Procura_Caixa with the same label
    ''' sets that btnFindCaixa_Click uses.
    ''' </summary>
    Private Sub txtCaixa_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCaixa.TextChangeComplete, txtCaixaOrig.TextChangeComplete, txtCaixaDest.TextChangeComplete
        Select Case sender.Name
            Case txtCaixa.Name
                Procura_Caixa(txtCaixa, lblCaixa, LblSaldoCx)
            Case txtCaixaOrig.Name
                Procura_Caixa(txtCaixaOrig, lblCaixaOrig, lblSaldoCaixOrig, , lblLojaOrigem)
            Case txtCaixaDest.Name
                Procura_Caixa(txtCaixaDest, lblCaixaDest, lblSaldoCaixDest, , lblLojaDestino)
        End Select
    End Sub

    Private Sub txtCC_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodCC.TextChangeComplete
        Procura_CentroCusto()
    End Sub

    Private Sub txtCodigoPC_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoPC.TextChangeComplete
        Procura_PlanoContas()
    End Sub

    Private Sub btnTransferir_Click(sender As Object, e As EventArgs) Handles btnTransferir.Click

        ' Both boxes must have resolved through Procura_Caixa and be different.
        If lblCaixaOrig.Text = "" Or lblCaixaDest.Text = "" Or txtCaixaOrig.Text = txtCaixaDest.Text Then
            mPNAlert.ShowAlert("Aviso", mPNAlert.PNAlertType.Warning, "Caixa origem e destino devem ser diferentes.")
            Exit Sub
        End If
        ' The amount must be numeric and strictly positive. Both "0" and "-5" are rejected before
        ' anything is written.
        If Not IsNumeric(txtTransfValor.Text) OrElse txtTransfValor.Text * 1 <= 0 Then
            mPNAlert.ShowAlert("Valor inválido.", mPNAlert.PNAlertType.Warning)
            Exit Sub
        End If

        ' The reference is "TF-" followed by year, month, day, minute and second, then an
        ' 8-character key. All four records share this reference, which is what lets the reversal
        ' below find the outgoing entry.
        Dim _Id_Referencia As String = "TF-" & Format(DateTime.Now, "yyMMddmmss") & cFuncoes.GeraBigKeyString(8)

        ' The outgoing movement goes to the origin box under the store in lblLojaOrigem. Its
        ' complement points at the destination, for example "-> (Cx.002) note".
        Dim _Obj_CaixaDem As New cCaixa.Movimento
        _Obj_CaixaDem.Id_Referencia = _Id_Referencia
        _Obj_CaixaDem.DataMovimento = dtpTransferencia.Value
        _Obj_CaixaDem.CodigoLoja = lblLojaOrigem.Text
        _Obj_CaixaDem.CodigoCaixa = txtCaixaOrig.Text
        _Obj_CaixaDem.CPlanoContas = "LS"
        _Obj_CaixaDem.Complemento = "-> (Cx." & txtCaixaDest.Text & ") " & txtTransfComp.Text
        _Obj_CaixaDem.TipoES = "S"
        _Obj_CaixaDem.Valor = txtTransfValor.Text * 1
        If Not cCaixa.LancaCaixaDemontrativo(_Obj_CaixaDem, vlADOCom) Then
            mPNAlert.ShowAlert("Erro na transferência.", mPNAlert.PNAlertType.Error)
            Exit Sub
        End If

        ' The incoming movement mirrors the outgoing one on the destination box, with the arrow
        ' reversed and TipoES "E".
        _Obj_CaixaDem = New cCaixa.Movimento
        _Obj_CaixaDem.Id_Referencia = _Id_Referencia
        _Obj_CaixaDem.DataMovimento = dtpTransferencia.Value
        _Obj_CaixaDem.CodigoLoja = lblLojaDestino.Text
        _Obj_CaixaDem.CodigoCaixa = txtCaixaDest.Text
        _Obj_CaixaDem.CPlanoContas = "LE"
        _Obj_CaixaDem.Complemento = "<- (Cx." & txtCaixaOrig.Text & ") " & txtTransfComp.Text
        _Obj_CaixaDem.TipoES = "E"
        _Obj_CaixaDem.Valor = txtTransfValor.Text * 1
        If Not cCaixa.LancaCaixaDemontrativo(_Obj_CaixaDem, vlADOCom) Then
            ' The outgoing entry, the only one so far under this reference, is reversed.
            cCaixa.ExcluiCaixaDemontrativo(New cCaixa.Movimento With {.Id_Referencia = _Id_Referencia}, vlADOCom)
            mPNAlert.ShowAlert("Erro na transferência.", mPNAlert.PNAlertType.Error)
            Exit Sub
        End If

        ' Two payment records mirror the movements under the same reference: an exit on the origin
        ' box and an entry on the destination box.
        Dim _Obj_Pag As New cCaixa.Pagamento

        _Obj_Pag.Id_Referencia = _Id_Referencia
        _Obj_Pag.CodigoLoja = lblLojaOrigem.Text
        _Obj_Pag.CodigoCaixa = txtCaixaOrig.Text
        _Obj_Pag.Complemento = "-> (Cx." & txtCaixaDest.Text & ") " & txtTransfComp.Text
        _Obj_Pag.OrigemPagamento = "Transferência"
        _Obj_Pag.CodigoPagamento = "Din"
        _Obj_Pag.DescricaoPagamento = "Dinheiro"
        _Obj_Pag.Valor = txtTransfValor.Text
        _Obj_Pag.TipoES = "S"
        If Not cCaixa.LancaPagamento(_Obj_Pag, vlADOCom) Then
        End If
        _Obj_Pag = New cCaixa.Pagamento
        _Obj_Pag.Id_Referencia = _Id_Referencia
        _Obj_Pag.CodigoLoja = lblLojaDestino.Text
        _Obj_Pag.CodigoCaixa = txtCaixaDest.Text
        _Obj_Pag.Complemento = "<- (Cx." & txtCaixaOrig.Text & ") " & txtTransfComp.Text
        _Obj_Pag.OrigemPagamento = "Transferência"
        _Obj_Pag.CodigoPagamento = "Din"
        _Obj_Pag.DescricaoPagamento = "Dinheiro"
        _Obj_Pag.Valor = txtTransfValor.Text
        _Obj_Pag.TipoES = "E"
        If Not cCaixa.LancaPagamento(_Obj_Pag, vlADOCom) Then
        End If

        ' Both boxes are looked up again so their labels show the balances after the transfer.
        Procura_Caixa(txtCaixaOrig, lblCaixaOrig, lblSaldoCaixOrig, True)
        Procura_Caixa(txtCaixaDest, lblCaixaDest, lblSaldoCaixDest, True)
        txtTransfValor.Text = ""
        txtTransfComp.Text = ""

        mPNAlert.ShowAlert("Transferência realizada.", mPNAlert.PNAlertType.Success)

    End Sub

    ''' <summary>
    ''' Fills the HTML report template with the form's fields as JSON and the grdCaixa rows as a
    ''' table, then opens the resulting PDF.
    ''' </summary>
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim _HTMLMask1 As New cPDF
        _HTMLMask1.JSonObj = cForms.Form2JSon(Me)
        _HTMLMask1.DatatableObj.Add(cForms.GridviewToDataTable(grdCaixa))
        _HTMLMask1.Imprime_HTML(App_Path() & "\Relatorios\Caixa\PDF3-Demonstrativo.html")
        _HTMLMask1.PDFOpen(_HTMLMask1.HTMLMascara, True)
    End Sub

    ''' <summary>
    ''' Rebuilds every box's running balance from its statement rows and writes it back to each row
    ''' and to the box. If the cash total from payments differs, it posts a correcting payment. The
    ''' button is disabled at the start and hidden at the end, so it runs once per form session.
    ''' </summary>
    Private Sub btnRecalcular_Click(sender As Object, e As EventArgs) Handles btnRecalcular.Click
        btnRecalcular.Enabled = False
        Dim _SQL As String
        _SQL = "Select * from Caixas Where (CodigoLoja = '" & vgEmpresaCodigo & "' or CodigoLoja = '*') "
        Dim _dt As DataTable = vlADOCom.FillTable(_SQL)
        For i As Integer = 0 To _dt.Rows.Count - 1
            Dim _Saldo As Double = 0
            ' A box shared by all stores ('*') holds the entries posted under this store's code, and its
            ' transfers under '*'.
            Dim _Loja As String = _dt.Rows(i).Item("CodigoLoja").ToString
            ' A box shared by all stores is recalculated using this store's rows plus the rows
            ' posted under '*'.
            If _Loja = "*" Then _Loja = vgEmpresaCodigo
            _SQL = "Select caixa_demonstrativo.*, caixa_planocontas.TipoContaFC from caixa_demonstrativo "
            ' The left join keeps statement rows that have no matching plan entry. Their
            ' TipoContaFC reads as "" and so counts toward the balance.
            _SQL &= " Left Join caixa_planocontas ON caixa_planocontas.Codigo = caixa_demonstrativo.CodigoHistorico "
            ' Ordering by date and then Id makes the running balance follow posting order.
            _SQL &= " Where (caixa_demonstrativo.CodigoLoja = '" & _Loja & "' or caixa_demonstrativo.CodigoLoja = '*') and CodigoCaixa = '" & _dt.Rows(i).Item("CodigoCaixa").ToString & "' Order by Data, caixa_demonstrativo.Id "
            Dim _dt2 As DataTable = vlADOCom.FillTable(_SQL)
            For x As Integer = 0 To _dt2.Rows.Count - 1
                ' The progress label shows the running balance, and DoEvents lets the form repaint
                ' during a long loop.
                LblSaldoCx.Text = "-> " & cFormat.Moeda(_Saldo)
                Application.DoEvents()
                ' Running balance example: entry values 100, -30 and 5.5 give stored balances of
                ' 100, 70 and 75.5. A box with no entries ends with a balance of 0.
                ' Cash-flow plan entries (TipoContaFC "0") never moved the box's balance.
                If _dt2.Rows(x).Item("TipoContaFC").ToString <> "0" Then _Saldo = _Saldo + _dt2.Rows(x).Item("Valor")
                ' Rounding through cFormat.Moeda at each step makes the stored balance comparable
                ' with the computed one.
                _Saldo = cFormat.Moeda(_Saldo)
                ' Only rows whose stored balance is null or different are updated, which avoids
                ' rewriting unchanged rows.
                If IsDBNull(_dt2.Rows(x).Item("Saldo")) Then
                    vlADOCom.Comando_SQL("Update caixa_demonstrativo set Saldo = '" & cFormat.MoedaMySQL(_Saldo) & "' Where Id = '" & _dt2.Rows(x).Item("Id") & "'", False)
                Else
                    If _dt2.Rows(x).Item("Saldo") * 1 <> _Saldo * 1 Then
                        vlADOCom.Comando_SQL("Update caixa_demonstrativo set Saldo = '" & cFormat.MoedaMySQL(_Saldo) & "' Where Id = '" & _dt2.Rows(x).Item("Id") & "'", False)
                    End If
                End If
            Next
            ' The last running balance becomes the box's Valor. A box with no statement rows is
            ' set to 0.
            vlADOCom.Comando_SQL("Update caixas set Valor = '" & cFormat.MoedaMySQL(_Saldo) & "' Where Id = '" & _dt.Rows(i).Item("Id") & "'", False)
            Dim _Obj_Cx As New cCaixa
            _Obj_Cx.vcsADOCom = vlADOCom
            ' The statement balance is compared with the cash total from payments. For example, a
            ' statement balance of 500 against payments of 450 posts Valor 50 as "E", and 400
            ' against 450 posts Valor -50 as "S".
            Dim _Saldo_Cx As Double = _Obj_Cx.CaixaPagamento_GetDinheiro(vgEmpresaCodigo, _dt.Rows(i).Item("CodigoCaixa"))
            If Not IsNothing(_Saldo_Cx) Then
                If cFormat.Moeda(_Saldo_Cx) <> cFormat.Moeda(_Saldo) Then
                    Dim _Obj_Pag As New cCaixa.Pagamento
                    _Obj_Pag.CodigoLoja = vgEmpresaCodigo
                    _Obj_Pag.CodigoCaixa = _dt.Rows(i).Item("CodigoCaixa")
                    _Obj_Pag.SequenciaCaixa = cCaixa.UltimaSequenciaCaixa(_dt.Rows(i).Item("CodigoCaixa"), vlADOCom)
                    _Obj_Pag.Complemento = "Correção de Saldo"
                    _Obj_Pag.OrigemPagamento = "Recalculo"
                    _Obj_Pag.CodigoPagamento = "Din"
                    _Obj_Pag.DescricaoPagamento = "Dinheiro"
                    _Obj_Pag.Valor = cFormat.Moeda(_Saldo - _Saldo_Cx)
                    If _Saldo > _Saldo_Cx Then
                        _Obj_Pag.TipoES = "E"
                    Else
                        _Obj_Pag.TipoES = "S"
                    End If

                    If Not cCaixa.LancaPagamento(_Obj_Pag, vlADOCom) Then
                    End If
                End If
            End If
        Next
        ' Refreshes the displayed data with the new balances.
        btnAtualizar.PerformClick()
        btnRecalcular.Visible = False
    End Sub

    Private Sub btnAPlanoContas_Click(sender As Object, e As EventArgs) Handles btnAPlanoContas.Click
        cForms.openChildForm(fPlanoContas)
    End Sub

    Private Sub btnIncluir_Click(sender As Object, e As EventArgs) Handles btnIncluir.Click
        tabAbas.SelectedTab = TabPage5
    End Sub

    ''' <summary>
    ''' Checks that the box and participant labels were resolved by their lookups and that the value
    ''' is numeric. Focus moves to the first failing field. Zero and negative values pass this
    ''' check.
    ''' </summary>
    Private Function Confere_Dados() As Boolean
        If lblCaixaAdd.Text = "" Then
            mPNAlert.ShowAlert("Caixa inválido.", mPNAlert.PNAlertType.Warning, "Selecione um caixa.")
            txtCaixaAdd.SetFocus()
            Return False
        End If

        If lblCliente.Text = "" Then
            mPNAlert.ShowAlert("Selecione um participante.", mPNAlert.PNAlertType.Warning)
            txtCodigoCliente.SetFocus()
            Return False
        End If

        If Not IsNumeric(txtValorAdd.Text) Then
            mPNAlert.ShowAlert("Valor inválido.", mPNAlert.PNAlertType.Warning)
            txtValorAdd.SetFocus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Saves an account record with TipoRP "R" when the combo is "E" and "P" otherwise. It then
    ''' posts a payment and a statement movement under the reference "C", TipoRP, "-" and the
    ''' record's Id, for example "CR-123". The Id is read after Grava_Conta returns.
    ''' </summary>
    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click

        If Not Confere_Dados() Then Exit Sub

        Dim _Obj_CRP As New cContasRP.Conta
        _Obj_CRP.CodigoLoja = vgEmpresaCodigo
        _Obj_CRP.CodigoParticipante = txtCodigoCliente.Text

        If cCombobox.GetValue(cboTipoES) = "E" Then
            _Obj_CRP.TipoRP = "R" 'Receber
        Else
            _Obj_CRP.TipoRP = "P" 'Pagar
        End If

        _Obj_CRP.NumeroDocumento = txtDocumentoAdd.Text
        _Obj_CRP.TipoCobranca = cCombobox.GetValue(cboTipoES)
        _Obj_CRP.Parcela = 1

        ' Plan and cost centre codes are copied only when their labels were resolved. Otherwise
        ' they stay Nothing, and the checks further down skip copying them to the movement.
        If lblPlanoContasAdd.Text <> "" Then
            _Obj_CRP.CPlanoContas = txtPlanoContas.Text
        End If
        If lblCentroCustoAdd.Text <> "" Then
            _Obj_CRP.CCentroCusto = txtCentroCusto.Text
        End If

        _Obj_CRP.Observacao = txtComplementoAdd.Text
        _Obj_CRP.Vencimento = dtpDataMov.Value

        _Obj_CRP.ValorParcela = txtValorAdd.Text
        _Obj_CRP.NumeroTituloBco = ""
        ' The payment date equals the due date, so the record is saved as settled on the movement
        ' date.
        _Obj_CRP.DataPagamento = _Obj_CRP.Vencimento
        _Obj_CRP.Situacao = "90"
        If Not cContasRP.Grava_Conta(_Obj_CRP, vlADOCom) Then
            mPNAlert.ShowAlert("Erro ao gravar conta.", mPNAlert.PNAlertType.Error)
            Exit Sub
        Else
            Lanca_Caixa_Diario("C" & _Obj_CRP.TipoRP & "-" & _Obj_CRP.Id)
            Dim _Obj_CaixaDem As New cCaixa.Movimento
            _Obj_CaixaDem.Id_Referencia = "C" & _Obj_CRP.TipoRP & "-" & _Obj_CRP.Id
            _Obj_CaixaDem.DataMovimento = dtpDataMov.Value
            _Obj_CaixaDem.CodigoCaixa = txtCaixaAdd.Text
            _Obj_CaixaDem.CodigoParticipante = txtCodigoCliente.Text
            _Obj_CaixaDem.NomeParticipante = lblCliente.Text
            _Obj_CaixaDem.NumeroDocumento = txtDocumentoAdd.Text
            If Not IsNothing(_Obj_CRP.CPlanoContas) Then
                _Obj_CaixaDem.CPlanoContas = _Obj_CRP.CPlanoContas
            End If
            If Not IsNothing(_Obj_CRP.CCentroCusto) Then
                _Obj_CaixaDem.CCentroCusto = _Obj_CRP.CCentroCusto
            End If
            _Obj_CaixaDem.Complemento = txtComplementoAdd.Text
            _Obj_CaixaDem.TipoES = cCombobox.GetValue(cboTipoES)
            _Obj_CaixaDem.Valor = _Obj_CRP.ValorParcela
            If cCaixa.LancaCaixaDemontrativo(_Obj_CaixaDem, vlADOCom) Then
                mPNAlert.ShowAlert("Lançamento gravado.", mPNAlert.PNAlertType.Success)
            Else
                mPNAlert.ShowAlert("Erro ao gravar conta.", mPNAlert.PNAlertType.Error)
            End If
            ' The form is cleared whether or not the movement was posted.
            Limpa_Tela()
        End If

    End Sub

    ''' <summary>
    ''' Posts a cash payment for the entered value on the entry box, with TipoES taken from the
    ''' combo and the client name as complement. No store code is set on it.
    ''' </summary>
    Private Sub Lanca_Caixa_Diario(varId_Referencia As String)
        Dim _Obj_Pag As New cCaixa.Pagamento
        _Obj_Pag.CodigoCaixa = txtCaixaAdd.Text
        _Obj_Pag.Id_Referencia = varId_Referencia
        _Obj_Pag.Complemento = lblCliente.Text
        _Obj_Pag.OrigemPagamento = "Demonstrativo Caixa"
        _Obj_Pag.CodigoPagamento = "Din"
        _Obj_Pag.DescricaoPagamento = "Dinheiro"
        _Obj_Pag.Valor = txtValorAdd.Text
        _Obj_Pag.TipoES = cCombobox.GetValue(cboTipoES)
        If Not cCaixa.LancaPagamento(_Obj_Pag, vlADOCom) Then
        End If

    End Sub

    Private Sub btnFindCliente_Click(sender As Object, e As EventArgs) Handles btnFindCliente.Click
        cForms.OpenModal(fConsultaClientes)
        If fConsultaClientes.lblCodigo.Text <> "" Then
            txtCodigoCliente.Text = fConsultaClientes.lblCodigo.Text
        End If
        fPrincipal.Select()
        Me.Select()
        ' The lookup runs even when the search closed without a selection. Procura_ClienteId then
        ' exits early because the code is unchanged.
        Procura_ClienteId()
    End Sub

    ''' <summary>
    ''' Normalizes the code with cFormat.Digito6 and stops if it matches TextAnterior. Otherwise it
    ''' clears the form and fetches the client. If no client matches, the form stays cleared with an
    ''' empty lblCliente, which Confere_Dados rejects.
    ''' </summary>
    Public Sub Procura_ClienteId()
        txtCodigoCliente.Text = cFormat.Digito6(txtCodigoCliente.Text)

        If txtCodigoCliente.Text = txtCodigoCliente.TextAnterior Then Exit Sub
        ' The code is saved and restored around Limpa_Tela so that clearing the form does not lose
        ' what was typed.
        Dim _Ref As String = txtCodigoCliente.Text
        Limpa_Tela()
        txtCodigoCliente.Text = _Ref

        Dim _Row As DataRow = vlADOCom.FindRow("clientes", "Codigo = '" & MySqlHelper.EscapeString(txtCodigoCliente.Text) & "'")

        If vlADOCom.vIDNew Then Exit Sub

        lblID.Text = _Row("Id")
        txtCodigoCliente.Text = _Row("Codigo")
        txtCPF.Text = _Row("CPF").ToString
        lblCliente.Text = _Row("Nome").ToString
        ' DoEvents lets the CPF text settle on screen before Format_CPFCNPJ reformats it.
        Application.DoEvents()
        cFormat.Format_CPFCNPJ(txtCPF)

    End Sub
End Class
