' Drives the search side of the DF-e emission query form. It fills the filter combos and turns
' typed product, recipient and fiscal-operation codes into description labels. It then builds one
' shared WHERE clause from those filters, which feeds both the emission grid and the CFOP/CST
' summary grids. The description labels also act as state: Config_Where adds a product, recipient
' or operation filter only when the matching label is non-empty, so a lookup has to succeed before
' its filter applies. The row buttons query or cancel the selected DF-e through Conector, write
' the returned code back to its dfec row, and repaint the grid.
Imports BarcodeLib.Barcode
Imports System.Drawing.Printing

Imports PN_Toggle

Imports FontAwesome.Sharp

Partial Public Class fConsultaEmissao
    Inherits Form

    ''' <summary>
    ''' The Up arrow moves focus backwards, except in txtObservacao and grdContatos, where Up keeps
    ''' its usual job of moving inside the control. Setting Handled stops the focused control from
    ''' also acting on the key.
    ''' </summary>
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then
                Exit Sub
            ElseIf Me.ActiveControl.Name = "grdContatos" Then
                Exit Sub
            End If
            ' In SendKeys syntax "+" is Shift, so this sends Shift+Tab.
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If

    End Sub


    Private Sub Active_Load()

        btnAGeral.PN_Checked = True

        CarregaCboTipoDFe()
        CarregaCboSituacao()

        Procura_Local1()

        Limpa_Tela()

        ' Only the user with code "000" gets btnAMovEst shown; for everyone else it keeps its
        ' designer visibility.
        If MUsuarios.vgUsuario.Codigo = "000" Then
            btnAMovEst.Visible = True
        End If

        Preenche_grdEmissao()

        vLoad = True

    End Sub


    ''' <summary>
    ''' The value "*" means "no filter": Config_Where skips the TipoDFe condition for it. Every
    ''' other value is compared literally with dfec.TipoDFe.
    ''' </summary>
    Private Sub CarregaCboTipoDFe()

        cboTipoDFe.Items.Clear()

        cCombobox.AddItem(cboTipoDFe, "(Todos)", "*")
        cCombobox.AddItem(cboTipoDFe, "NFC-e's", "NFCe")
        cCombobox.AddItem(cboTipoDFe, "NF-e's", "NFe")

    End Sub

    ''' <summary>
    ''' "00", "02" and "NT" are matched literally against dfec.Situacao. "-" is handled apart in
    ''' Config_Where as "Situacao is null", and "*" adds no condition.
    ''' </summary>
    Private Sub CarregaCboSituacao()

        cboSituacao.Items.Clear()

        cCombobox.AddItem(cboSituacao, "(Todas)", "*")
        cCombobox.AddItem(cboSituacao, "Autorizadas", "00")
        cCombobox.AddItem(cboSituacao, "Canceladas", "02")
        cCombobox.AddItem(cboSituacao, "Não Transmitidas", "NT")
        cCombobox.AddItem(cboSituacao, "Desconhecidas", "-")

    End Sub

    Private Sub Limpa_Tela()

        ' The form is cleared only while vLoad is False, which is during Active_Load. Later calls
        ' only reset the two combos to their first entry.
        If vLoad = False Then

            cForms.Clear(Me)

        End If

        cCombobox.SetIndex(cboTipoDFe, "(Todos)", 0)
        cCombobox.SetIndex(cboSituacao, "(Todas)", 0)

    End Sub


    ''' <summary>
    ''' When the local Empresas table has more than one row, the emitter column and the
    ''' local-company filter controls are shown. With zero or one row they keep their designer
    ''' visibility.
    ''' </summary>
    Private Sub Procura_Local1()
        Dim pTabela As DataTable

        pTabela = vgADOComLoc.FillTable("Empresas", "ID <> ''")
        If pTabela.Rows.Count > 1 Then
            grdEmissao.Columns.Item("colEmitente").Visible = True
            btnFindECLocal.Visible = True
            lblECLocal.Visible = True
            txtECLocal.Visible = True
            Label14.Visible = True
            lblCNPJ.Visible = True
        End If


    End Sub


    ''' <summary>
    ''' Doubles backslashes and single quotes so the text can sit inside a '...' literal in the
    ''' queries below. For example, O'Neil\A becomes O''Neil\\A.
    ''' </summary>
    Private Function SQL_Texto(ByVal pTexto As String) As String
        Return Replace(Replace(pTexto, "\", "\\"), "'", "''")
    End Function


    Private Sub txtCodProduto_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodProduto.TextChangeComplete
        Procura_Produto()
    End Sub
    ''' <summary>
    ''' The code is normalised with Digito6 before comparing, so the same code typed in a different
    ''' form is treated as unchanged. An empty code still falls through, which clears lblProduto and
    ''' so turns off the product filter.
    ''' </summary>
    Private Sub Procura_Produto()

        txtCodProduto.Text = cFormat.Digito6(txtCodProduto.Text)

        If txtCodProduto.Text = txtCodProduto.TextAnterior And txtCodProduto.Text <> "" Then
            Exit Sub
        End If

        lblProduto.Text = ""
        ' FindRow returns the row, and vIDNew = False marks that a match was found. When nothing
        ' matches, lblProduto stays empty and Config_Where ignores the product code.
        Dim i = vlADOCom.FindRow("produtos", "CodigoProduto = '" & SQL_Texto(txtCodProduto.Text) & "'")
        If vlADOCom.vIDNew = False Then
            lblProduto.Text = i("Descricao").ToString
        End If

    End Sub


    ''' <summary>
    ''' Copies the code and description chosen in the modal product search. Disposing the form makes
    ''' the next OpenModal start fresh. Selecting fPrincipal and then Me brings focus back to this
    ''' form.
    ''' </summary>
    Private Sub btnFindProduto_Click(sender As Object, e As EventArgs) Handles btnFindProduto.Click

        cForms.OpenModal(fConsultaProdutos)

        txtCodProduto.Text = fConsultaProdutos.lblCodigo.Text
        lblProduto.Text = fConsultaProdutos.lblDescricao.Text

        fConsultaProdutos.Dispose()

        fPrincipal.Select()
        Me.Select()

    End Sub



    Private Sub txtCodigoDest_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCodigoDest.TextChangeComplete
        Procura_DestinatarioCod()
    End Sub

    Private Sub txtCPFDest_TextChangeComplete(sender As Object, e As EventArgs) Handles txtCPFDest.TextChangeComplete
        Procura_DestinatarioCPF()
    End Sub

    ''' <summary>
    ''' Unlike the other lookups, this one has no unchanged-text shortcut: every call clears the CPF
    ''' and name and queries again. On a match it fills the CPF box from the client row, keeping the
    ''' code and CPF boxes consistent.
    ''' </summary>
    Private Sub Procura_DestinatarioCod()

        txtCodigoDest.Text = cFormat.Digito6(txtCodigoDest.Text)
        txtCPFDest.Text = ""
        lblDestinatario.Text = ""

        Dim i = vlADOCom.FindRow("clientes", "Codigo = '" & SQL_Texto(txtCodigoDest.Text) & "'")
        If vlADOCom.vIDNew = False Then
            txtCPFDest.Text = i("CPF").ToString
            lblDestinatario.Text = i("Nome").ToString
        End If

    End Sub

    ''' <summary>
    ''' The CPF/CNPJ is reformatted before the lookup, and the query compares strings exactly. A
    ''' client is therefore found only if its stored CPF has the same formatting. On a match the
    ''' code box is filled back from the row.
    ''' </summary>
    Private Sub Procura_DestinatarioCPF()

        txtCPFDest.Text = cFormat.Format_CPFCNPJ(txtCPFDest.Text, False)

        If txtCPFDest.Text = txtCPFDest.TextAnterior And txtCPFDest.Text <> "" Then
            Exit Sub
        End If

        txtCodigoDest.Text = ""
        lblDestinatario.Text = ""

        Dim i = vlADOCom.FindRow("clientes", "CPF = '" & SQL_Texto(txtCPFDest.Text) & "'")
        If vlADOCom.vIDNew = False Then
            txtCodigoDest.Text = i("Codigo").ToString
            lblDestinatario.Text = i("Nome").ToString
        End If


    End Sub

    ''' <summary>
    ''' The code is overwritten only if the dialog returned one. The code lookup then always runs
    ''' again, so closing without a choice re-resolves the code already typed.
    ''' </summary>
    Private Sub btnFindDest_Click(sender As Object, e As EventArgs) Handles btnFindDest.Click

        cForms.OpenModal(fConsultaClientes)

        If fConsultaClientes.lblCodigo.Text <> "" Then
            txtCodigoDest.Text = fConsultaClientes.lblCodigo.Text
        End If

        Procura_DestinatarioCod()

        fPrincipal.Select()
        Me.Select()

    End Sub


    Private Sub txtOpFiscal_TextChangeComplete(sender As Object, e As EventArgs) Handles txtOpFiscal.TextChangeComplete
        Procura_OperacaoFiscal()
    End Sub

    ''' <summary>
    ''' Same pattern as the product lookup, but with a three-digit normalisation and the operacoes
    ''' table.
    ''' </summary>
    Private Sub Procura_OperacaoFiscal()


        txtOpFiscal.Text = cFormat.Digito3(txtOpFiscal.Text)

        If txtOpFiscal.Text = txtOpFiscal.TextAnterior And txtOpFiscal.Text <> "" Then
            Exit Sub
        End If

        lblOperacao.Text = ""
        Dim i = vlADOCom.FindRow("operacoes", "Codigo = '" & SQL_Texto(txtOpFiscal.Text) & "'")
        If vlADOCom.vIDNew = False Then
            lblOperacao.Text = i("Descricao").ToString
        End If


    End Sub
    ''' <summary>
    ''' Sets up the shared pGeral search form for operations: two grid columns, title, source table
    ''' and the field searched with LIKE. It runs the search before the form is shown and then
    ''' copies back the chosen code and description.
    ''' </summary>
    Private Sub btnFindOpF_Click(sender As Object, e As EventArgs) Handles btnFindOpF.Click

        pGeral.grdAddColumn("Codigo", "Código", 80, HorizontalAlignment.Center, False, True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)

        pGeral.lblTitulo.Text = "Pesquisa de Operações"
        pGeral.vTabela = "operacoes"
        pGeral.vCampoLike = "Descricao"

        pGeral.Processa_Pesquisa()

        cForms.OpenModal(pGeral)

        txtOpFiscal.Text = pGeral.lblCodigo.Text
        lblOperacao.Text = pGeral.lblDescricao.Text

        pGeral.Dispose()

        fPrincipal.Select()
        Me.Select()

    End Sub

    ''' <summary>
    ''' The button is disabled while a fill runs so it can't be clicked again. Filter tabs 0 and 1
    ''' both refresh the emission grid, and tab 2 fills the CFOP grid and, through it, the CST grid.
    ''' Any other index refreshes nothing.
    ''' </summary>
    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click

        btnAtualizar.Enabled = False

        If tabFiltros.SelectedIndex = 0 Or tabFiltros.SelectedIndex = 1 Then
            Preenche_grdEmissao()
        End If

        If tabFiltros.SelectedIndex = 2 Then
            Preenche_grdCFOP()
        End If

        If tabFiltros.SelectedIndex = 3 Then
            Preenche_grdGrupos()
        End If

        If tabFiltros.SelectedIndex = 4 Then
            Preenche_grdProdutos()
        End If

        btnAtualizar.Enabled = True

    End Sub


    ''' <summary>
    ''' Starts from the always-true condition "dfec.Id &lt;&gt; ''" so each active filter can simply
    ''' append "And ...", each ending in a space. Example: number 12, type NF-e's and Autorizadas
    ''' give "Where dfec.Id &lt;&gt; '' And dfec.NumeroDFe like '%12%' And dfec.TipoDFe = 'NFe' And
    ''' dfec.Situacao = '00' ".
    ''' </summary>
    Private Function Config_Where() As String

        Dim vWhere As String = ""

        vWhere = "Where dfec.Id <> '' "

        If txtNumDFe.Text <> "" Then
            vWhere = vWhere & "And dfec.NumeroDFe like '%" & SQL_Texto(txtNumDFe.Text) & "%' "
        End If

        If lblDestinatario.Text <> "" Then
            vWhere = vWhere & "And dfec.ParticipanteID = '" & SQL_Texto(txtCodigoDest.Text) & "' "
        End If

        ' Refers to the dfei alias. Preenche_grdEmissao adds that join under this same lblProduto
        ' condition, and the CFOP/CST queries always join dfei.
        If lblProduto.Text <> "" Then
            vWhere = vWhere & "And dfei.CodigoProduto = '" & SQL_Texto(txtCodProduto.Text) & "' "
        End If

        If dtEDataInicio.Checked = True Then
            ' The start date is taken from 00:00:00 and the end date up to 23:59:59, so both
            ' chosen days are included in full.
            vWhere = vWhere & "And dfec.DataOperacao >= '" & cFormat.DataMySQL(dtEDataInicio.Value) & " 00:00:00' "
        End If

        If dtEDataFinal.Checked = True Then
            vWhere = vWhere & "And dfec.DataOperacao <= '" & cFormat.DataMySQL(dtEDataFinal.Value) & " 23:59:59' "
        End If

        If lblOperacao.Text <> "" Then
            vWhere = vWhere & "And dfec.CodigoOperacao = '" & SQL_Texto(txtOpFiscal.Text) & "' "
        End If

        ' The condition depends on lblECLocal being filled, but the value compared with CodigoLoja
        ' is the text of lblCNPJ.
        If lblECLocal.Text <> "" Then
            vWhere = vWhere & "And dfec.CodigoLoja = '" & SQL_Texto(lblCNPJ.Text) & "' "
        End If

        If cCombobox.GetValue(cboTipoDFe) <> "*" Then
            vWhere = vWhere & "And dfec.TipoDFe = '" & cCombobox.GetValue(cboTipoDFe) & "' "
        End If

        ' "-" is left out here because it is matched below with IS NULL rather than by equality.
        If cCombobox.GetValue(cboSituacao) <> "*" And
           cCombobox.GetValue(cboSituacao) <> "-" Then
            vWhere = vWhere & "And dfec.Situacao = '" & cCombobox.GetValue(cboSituacao) & "' "
        End If

        If cCombobox.GetValue(cboSituacao) = "-" Then
            vWhere = vWhere & "And dfec.Situacao is null "
        End If


        Return vWhere

    End Function


    ''' <summary>
    ''' Builds the emission list from the shared filters. Left joins keep DF-e rows that have no
    ''' matching operation or client. GROUP BY dfec.id merges the duplicate rows the dfei join gives
    ''' when a DF-e has several lines of the filtered product. Rows are ordered by operation date,
    ''' painted, and the buttons are set up for the first row.
    ''' </summary>
    Private Sub Preenche_grdEmissao()

        Dim vTabela As DataTable

        Dim vwhere As String = ""
        Dim vJoin As String = ""
        Dim vsql As String

        ' Forces the first result tab and filter tab, so the emission grid is the one on show
        ' after a refresh.
        tabAbas.SelectedIndex = 0
        tabFiltros.SelectedIndex = 0

        vwhere = Config_Where()
        vwhere = vwhere & "  GROUP BY dfec.id"

        vJoin = "Left Join operacoes On dfec.CodigoOperacao = operacoes.Codigo "
        vJoin = vJoin & "Left Join clientes On dfec.ParticipanteId = clientes.id "

        If lblProduto.Text <> "" Then
            vJoin = vJoin & "Left Join dfei On dfei.Id_Referencia = Concat('DFE-', dfec.Id)"
        End If

        ' When NaturezaOperacao carries the "*Faturamento Cancelado*" marker, that marker replaces
        ' the operation description. Pinta_grdEmissao looks for it to style the row.
        vsql = "Select dfec.*, if(dfec.NaturezaOperacao = '*Faturamento Cancelado*', '*Faturamento Cancelado*', operacoes.Descricao) As 'DescricaoOp', "
        ' A client whose CPF is 'Erro' or empty shows "-" as recipient. A DF-e with no matching
        ' client gets NULL.
        vsql = vsql & " if(clientes.CPF = 'Erro' OR clientes.CPF = '', '-' , clientes.Nome) As 'Destinatario' "
        vsql = vsql & "From dfec "
        vsql = vsql & vJoin & vwhere
        vsql = vsql & " Order by dfec.DataOperacao"

        vTabela = vlADOCom.FillTable(vsql)
        cGridview.Fill(grdEmissao, vTabela, Nothing)

        Pinta_grdEmissao()

        If grdEmissao.Rows.Count > 0 Then
            grdEmissao_Botoes(0)

        End If


    End Sub


    ''' <summary>
    ''' Tests each row in a fixed order, and a later match overwrites an earlier style. For example,
    ''' a cancelled row from another emitter ends up Silver and italic only, because the emitter
    ''' test replaces the strikeout font. Matched codes are swapped for text ("Autorizada",
    ''' "Cancelada"), so a repaint won't match those rows again. Only a cell that still holds a raw
    ''' code, such as one just written by the Sefaz buttons, is restyled.
    ''' </summary>
    Private Sub Pinta_grdEmissao()

        Dim mValorTotal As Double = 0

        For mr = 0 To grdEmissao.Rows.Count - 1
            If grdEmissao.Rows(mr).Cells("coleSituacao").FormattedValue = "00" Then
                For mc = 0 To grdEmissao.Columns.Count - 1
                    grdEmissao.Rows(mr).Cells(mc).Style.ForeColor = Color.DarkGreen
                Next
                grdEmissao.Rows(mr).Cells("coleSituacao").Value = "Autorizada"
            End If
            If grdEmissao.Rows(mr).Cells("coleSituacao").FormattedValue = "02" Then
                For mc = 0 To grdEmissao.Columns.Count - 1
                    grdEmissao.Rows(mr).Cells(mc).Style.ForeColor = Color.Firebrick
                    grdEmissao.Rows(mr).Cells(mc).Style.Font = New Font("Segoe UI", 10, FontStyle.Italic Or FontStyle.Strikeout)
                Next
                grdEmissao.Rows(mr).Cells("coleSituacao").Value = "Cancelada"
            End If
            If grdEmissao.Rows(mr).Cells("coleDescricaoOp").FormattedValue = "*Faturamento Cancelado*" Then
                For mc = 0 To grdEmissao.Columns.Count - 1
                    grdEmissao.Rows(mr).Cells(mc).Style.ForeColor = Color.Orange
                    grdEmissao.Rows(mr).Cells(mc).Style.Font = New Font("Segoe UI", 10, FontStyle.Italic Or FontStyle.Strikeout)
                Next
                grdEmissao.Rows(mr).Cells("coleSituacao").Value = "Emissão cancelada"
            End If
            If grdEmissao.Rows(mr).Cells("colEmitente").FormattedValue <> vgEmpresaDados.CNPJ Then
                For mc = 0 To grdEmissao.Columns.Count - 1
                    grdEmissao.Rows(mr).Cells(mc).Style.ForeColor = Color.Silver
                    grdEmissao.Rows(mr).Cells(mc).Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)

                Next
            End If
            If grdEmissao.Rows(mr).Cells("coleSituacao").FormattedValue = "NT" Then
                For mc = 0 To grdEmissao.Columns.Count - 1
                    grdEmissao.Rows(mr).Cells(mc).Style.ForeColor = Color.DarkGoldenrod
                Next
                grdEmissao.Rows(mr).Cells("coleSituacao").Value = "NT"
            End If
            ' The formatted text is multiplied by 1 to turn it into a number through VB late
            ' binding. Non-numeric cells are skipped, and rows of every status count toward the
            ' total.
            If IsNumeric(grdEmissao.Rows(mr).Cells("coleTotal").FormattedValue) Then
                mValorTotal = mValorTotal + grdEmissao.Rows(mr).Cells("coleTotal").FormattedValue * 1
            End If

        Next

        lblValorTotalOp.Text = cFormat.Moeda(mValorTotal, "", -1)
        lblQtdOp.Text = "Total de " & grdEmissao.Rows.Count & " DF-e's,"


    End Sub


    ''' <summary>
    ''' Sums the item subtotals per CFOP under the same filters. Label8 shows a waiting message, and
    ''' DoEvents repaints it before the query blocks. The CST grid is filled next, and then the
    ''' label's normal text and colour are restored.
    ''' </summary>
    Private Sub Preenche_grdCFOP()

        Dim vTabela As DataTable
        Dim vwhere As String = ""
        Dim vJoin As String = ""
        Dim vsql As String

        tabAbas.SelectedIndex = 0
        tabFiltros.SelectedTab = TabPage5
        Label8.Text = "Pesquisando por CFOP, aguarde..."
        Label8.ForeColor = Color.Firebrick
        Application.DoEvents()

        vwhere = Config_Where()
        vwhere = vwhere & " Group by dfei.CFOP"

        vJoin = ""
        vJoin = vJoin & "Left Join dfei On dfei.Id_Referencia = Concat('DFE-', dfec.Id)"

        vsql = "Select dfei.CFOP, sum(dfei.Subtotal) as TotCFOP "
        vsql = vsql & " From dfec "
        vsql = vsql & vJoin & vwhere


        vTabela = vlADOCom.FillTable(vsql)
        cGridview.Fill(grdCFOP, vTabela, Label8)

        '-- Prenche Grid de CST --
        Preenche_grdCST()

        Label8.Text = "Por CFOP/CST"
        Label8.ForeColor = Color.FromArgb(40, 139, 184)

    End Sub

    ''' <summary>
    ''' Same query grouped by CST_ICMS. It leaves Label8 showing its message, because
    ''' Preenche_grdCFOP resets it afterwards.
    ''' </summary>
    Private Sub Preenche_grdCST()

        Dim vTabela As DataTable
        Dim vwhere As String = ""
        Dim vJoin As String = ""
        Dim vsql As String

        tabAbas.SelectedIndex = 0
        tabFiltros.SelectedTab = TabPage5
        Label8.Text = "Pesquisando por CST, aguarde..."
        Application.DoEvents()

        vwhere = Config_Where()
        vwhere = vwhere & " Group by dfei.CST_ICMS"

        vJoin = ""
        vJoin = vJoin & "Left Join dfei On dfei.Id_Referencia = Concat('DFE-', dfec.Id)"

        vsql = "Select dfei.CST_ICMS, sum(dfei.Subtotal) as TotCST "
        vsql = vsql & " From dfec "
        vsql = vsql & vJoin & vwhere

        vTabela = vlADOCom.FillTable(vsql)
        cGridview.Fill(grdCST, vTabela, Label8)


    End Sub


    ''' <summary>
    ''' Queries Sefaz for the selected row's access key. On a reply it saves the return code,
    ''' message and time to the dfec row. Situacao is changed only for 100 (to "00"), 101 (to "02")
    ''' and 217 (to "NT"); any other code leaves it as it was. DoEvents lets the disabled button and
    ''' the status text repaint before the blocking call.
    ''' </summary>
    Private Sub btnSituacao_Click(sender As Object, e As EventArgs) Handles btnSituacao.Click

        Dim DFeID As String
        Dim newRow As DataRow

        If IsNothing(grdEmissao.CurrentRow) Then Exit Sub

        btnSituacao.Enabled = False
        Application.DoEvents()

        DFeID = grdEmissao.CurrentRow.Cells.Item("colChaveDFe").FormattedValue
        lblStatus.Text = "Vefiricando no sefaz... " & DFeID

        Application.DoEvents()

        Dim vCon As New Conector

        If vCon.Consulta_DFe(DFeID) Then
            Dim vRetorno_Codigo As String = vCon.Retorno_Situacao_Codigo
            Dim vCampoID As String = grdEmissao.CurrentRow.Cells.Item("coleId").FormattedValue
            newRow = vlADOCom.FindRow("dfec", vCampoID)
            If vlADOCom.vIDNew = False And Not IsNothing(newRow) Then
                newRow("CodigoRetornoSEFAZ") = vRetorno_Codigo
                newRow("DescricaoRetornoSEFAZ") = vCon.Retorno_Situacao_Mensagem
                newRow("DataRetornoSEFAZ") = Date.Now
                If vRetorno_Codigo = "100" Then
                    newRow("Situacao") = "00"
                End If
                If vRetorno_Codigo = "101" Then
                    newRow("Situacao") = "02"
                End If
                If vRetorno_Codigo = "217" Then
                    newRow("Situacao") = "NT"
                End If

                ' Writes the raw code back into the grid cell, so the Pinta_grdEmissao call below
                ' matches it and restyles the row.
                grdEmissao.CurrentRow.Cells.Item("coleSituacao").Value = newRow("Situacao")
                vlADOCom.UpdateRow(Nothing)
            End If
            grdEmissao.CurrentRow.Cells.Item("colDescSefaz").Value = "Verificação em : " & Date.Now
            If vRetorno_Codigo = "100" Then
                mPNAlert.ShowAlert("DF-e autorizado.", mPNAlert.PNAlertType.Success, "")
                grdEmissao.CurrentRow.Cells.Item("colDescSefaz").Value = "DF-e autorizado."
            End If
            If vRetorno_Codigo = "101" Then
                mPNAlert.ShowAlert("DF-e cancelado.", mPNAlert.PNAlertType.Error, "")
                grdEmissao.CurrentRow.Cells.Item("colDescSefaz").Value = "DF-e cancelado."
            End If
            If vRetorno_Codigo = "217" Then
                mPNAlert.ShowAlert("DF-e não consta na base Sefaz.", mPNAlert.PNAlertType.Warning, "")
                grdEmissao.CurrentRow.Cells.Item("colDescSefaz").Value = "DF-e não consta na base Sefaz."
            End If
            If vRetorno_Codigo = "999" Then
                mPNAlert.ShowAlert("Erro genérico.", mPNAlert.PNAlertType.Warning, vCon.Retorno_Situacao_Mensagem)
                grdEmissao.CurrentRow.Cells.Item("colDescSefaz").Value = "Erro genérico."
            End If

        Else
            mPNAlert.ShowAlert("Não foi possível consultar.", mPNAlert.PNAlertType.Warning, "")
        End If


        Pinta_grdEmissao()

        Application.DoEvents()
        ' Keeps the status text on screen for two seconds before clearing it and enabling the
        ' button again.
        cFuncoes.TempoMilisec(2000, True)
        lblStatus.Text = ""

        btnSituacao.Enabled = True

    End Sub

    ''' <summary>
    ''' Cancels the selected DF-e only after four checks pass in turn: a row is selected, its
    ''' emitter CNPJ is the active company's, the user has "DFe.Cancelar" access, and the user
    ''' confirms. A Nothing return code stops the handler before any repaint. Unlike btnSituacao, no
    ''' return description is stored.
    ''' </summary>
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click

        Dim DFeID As String
        Dim newRow As DataRow

        If IsNothing(grdEmissao.CurrentRow) Then Exit Sub

        If grdEmissao.CurrentRow.Cells.Item("colEmitente").FormattedValue <> vgEmpresaDados.CNPJ Then
            mPNAlert.ShowAlert("DF-e de outro CNPJ Emitente.", mPNAlert.PNAlertType.Warning, "Troque a empresa ativa.")
            Exit Sub
        End If

        If cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "DFe.Cancelar", vgUsuario, vlADOCom) = False Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "DFe.Cancelar")
            Exit Sub
        End If

        Dim mCami As String
        Dim mr As MsgBoxResult

        mCami = grdEmissao.CurrentRow.Cells.Item("coleTipo").FormattedValue
        mCami = mCami & " - " & grdEmissao.CurrentRow.Cells.Item("coleNumeroDFe").FormattedValue
        mCami = mCami & " -> " & grdEmissao.CurrentRow.Cells.Item("coleDestinatario").FormattedValue

        ' DefaultButton2 makes "No" the default, so pressing Enter does not confirm the
        ' cancellation.
        mr = MsgBox("Confirma o cancelamento do DF-e : " & vbNewLine & mCami, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação de Cancelamento")
        If mr = MsgBoxResult.No Then Exit Sub

        DFeID = grdEmissao.CurrentRow.Cells.Item("colChaveDFe").FormattedValue

        Dim vCon As New Conector

        If vCon.Cancela_DFe(DFeID) Then
            Dim vRetorno_Codigo As String = vCon.Retorno_Situacao_Codigo
            If IsNothing(vRetorno_Codigo) Then
                mPNAlert.ShowAlert("Não foi possível cancelar.", mPNAlert.PNAlertType.Warning, "")
                Exit Sub
            End If

            ' A return of 135 is treated the same as 101, so it sets Situacao to "02", triggers
            ' the stock reversal and shows the cancelled alert.
            If vRetorno_Codigo = "135" Then
                vRetorno_Codigo = "101"
            End If

            Dim vCampoID As String = grdEmissao.CurrentRow.Cells.Item("coleId").FormattedValue
            newRow = vlADOCom.FindRow("dfec", vCampoID)
            If vlADOCom.vIDNew = False Then
                newRow("CodigoRetornoSEFAZ") = vRetorno_Codigo
                newRow("DataRetornoSEFAZ") = Date.Now

                If vRetorno_Codigo = "100" Then
                    newRow("Situacao") = "00"
                End If
                If vRetorno_Codigo = "101" Then
                    newRow("Situacao") = "02"
                End If
                If vRetorno_Codigo = "217" Then
                    newRow("Situacao") = "NT"
                End If

                grdEmissao.CurrentRow.Cells.Item("coleSituacao").Value = newRow("Situacao")

                vlADOCom.UpdateRow(Nothing)

                ' Stock is reversed only when the invoice was cancelled and itself moved stock.
                ' This runs after UpdateRow, so the invoice is already saved as cancelled before
                ' any stock entry is written.
                If vRetorno_Codigo = "101" AndAlso newRow("GeraMovEstoque") = "1" Then

                    Dim vConfPNFe As New NFe_VeltaTia

                    vConfPNFe.vcEmpresaDados = vgEmpresaDados

                    ' Loads the full DF-e, including its item list, from the database by the dfec
                    ' id, so each item's quantity and product code can be reversed.
                    vConfPNFe = vConfPNFe.DFe_LeBancoDados(vlADOCom, vCampoID, "", "", "", False)

                    Dim ii As Integer
                    Dim xProd As NFeProduto

                    ' One stock movement is written per item.
                    For ii = 0 To vConfPNFe.NFeProdutos.Count - 1
                        xProd = vConfPNFe.NFeProdutos(ii)
                        Dim vTipoES As String = "E"
                        If vConfPNFe.NFeIDE.TipoES = "0" Then
                            vTipoES = "S"
                        End If
                        ' The stock reversal runs in the opposite direction to the invoice. An
                        ' entry invoice (TipoES "0", as DFe_LeBancoDados maps "E") is undone with an
                        ' exit ("S"), and any other type is undone with an entry. The reference "DFE-" plus the item's invoice id
                        ' matches the key used in dfei.
                        cBDEstoque.Produtos_MovEstoque(vlADOCom, "DFE-" & xProd._DFeId, Date.Now, vgEmpresaCodigo, xProd.CodigoProduto, xProd.Quantidade, vTipoES, "NF-e",
                                            "Cancelamento " & Mid(vConfPNFe.NFeIDE.NaturezaOp, 1, 10) & " DF-e:" & vConfPNFe.NFeIDE.NumeroNFe, 0)
                    Next

                End If

            End If
            If vRetorno_Codigo = "100" Then
                mPNAlert.ShowAlert("DF-e autorizado.", mPNAlert.PNAlertType.Success, "")
            End If
            If vRetorno_Codigo = "101" Then
                mPNAlert.ShowAlert("DF-e cancelado.", mPNAlert.PNAlertType.Error, "")
            End If
            If vRetorno_Codigo = "217" Then
                mPNAlert.ShowAlert("DF-e não consta na base Sefaz.", mPNAlert.PNAlertType.Warning, "")
            End If


        Else
            mPNAlert.ShowAlert("Não foi possível cancelar.", mPNAlert.PNAlertType.Warning, "")
        End If


        ' Repaints so that the raw Situacao code written to the cell above gets its style and
        ' display text.
        Pinta_grdEmissao()


    End Sub


End Class
