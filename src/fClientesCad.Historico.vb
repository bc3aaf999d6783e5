' Handles the history and lookup side of the client form. Lookup buttons open the shared pGeral
' search, and contact grid edits are reformatted. Postal-code and company-registry queries fill
' the address fields. The operations tab builds a WHERE clause from the optional date pickers and
' the client code, loads grdOperacoes, restyles its rows, and then loads products and payments for
' the current operation row. Selection changes in grdOperacoes reload those two detail grids, and
' the monthly summary grid runs its own grouped query.
Imports BarcodeLib
Imports MySql.Data.MySqlClient
Partial Public Class fClientesCad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The shared pGeral form is configured with columns, title, table and LIKE field before
    ''' OpenModal. After it closes, the chosen code and description are read back from its labels.
    ''' It is disposed afterwards, so every lookup sets it up again. Focus is then passed to
    ''' fPrincipal and back to this form.
    ''' </summary>
    Private Sub btnFindProf_Click(sender As Object, e As EventArgs) Handles btnFindProf.Click
        pGeral.grdAddColumn("Codigo", "Código", 120, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Profissões"
        pGeral.vTabela = "profissoes"
        pGeral.vCampoLike = "descricao"
        mForms.cForms.OpenModal(pGeral)
        txtProfissao.Text = pGeral.lblCodigo.Text
        lblProfissao.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub btnFindHobby_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Same lookup sequence as the profession search, run against the clientes_esportes table.
    ''' </summary>
    Private Sub btnFindEsporte_Click(sender As Object, e As EventArgs) Handles btnFindEsporte.Click
        pGeral.grdAddColumn("Codigo", "Código", 120, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa Esporte"
        pGeral.vTabela = "clientes_esportes"
        pGeral.vCampoLike = "descricao"
        mForms.cForms.OpenModal(pGeral)
        txtEsporte.Text = pGeral.lblCodigo.Text
        lblEsporte.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    ''' <summary>
    ''' Delete removes the whole row only when the cursor is in the cNome column. The uncommitted
    ''' new-row placeholder is skipped because a DataGridView cannot remove it.
    ''' </summary>
    Private Sub grdContatos_KeyDown(sender As Object, e As KeyEventArgs) Handles grdContatos.KeyDown
        Dim vColunaAtual As String
        vColunaAtual = sender.Columns(sender.CurrentCell.ColumnIndex).Name
        If e.KeyCode = Keys.Delete And vColunaAtual = "cNome" Then
            If Not sender.CurrentRow.IsNewRow Then sender.Rows.Remove(sender.CurrentRow)
        End If

    End Sub

    Private Sub grdContatos_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdContatos.CellEndEdit
        ' The column index goes through a late-bound string-to-number round trip and ends up as
        ' the same integer.
        Dim vColIndex As Integer = e.ColumnIndex.ToString * 1

        Dim vColuna As String = sender.Columns(vColIndex).Name

        If vColuna = "cNascimento" Then
            ' After a birth date is edited, the cell value is replaced with cFormat.Data applied
            ' to the displayed text, so the stored value is whatever that helper returns.
            sender.Rows(sender.CurrentRow.Index).Cells("cNascimento").Value = cFormat.Data(sender.Rows(sender.CurrentRow.Index).Cells("cNascimento").FormattedValue)

        End If

        If vColuna = "cTelefone" Then
            ' Phone cells are normalised the same way through cFormat.Format_Telefone once editing
            ' ends.
            sender.Rows(sender.CurrentRow.Index).Cells("cTelefone").Value = cFormat.Format_Telefone(sender.Rows(sender.CurrentRow.Index).Cells("cTelefone").FormattedValue)

        End If

    End Sub

    Private Sub txtLimiteCredito_KeyPressEnter(sender As Object, e As EventArgs) Handles txtLimiteCredito.KeyPressEnter
        txtCEP.SetFocus()

    End Sub

    ''' <summary>
    ''' When checked, the label takes the title panel colour, and when unchecked it turns Firebrick;
    ''' chkCredSusp below uses the opposite mapping.
    ''' </summary>
    Private Sub chkAtivo_CheckedChanged(sender As Object, e As EventArgs) Handles chkAtivo.CheckedChanged
        If sender.Checked = True Then
            sender.ForeColor = pnlTitulo.BackColor
        Else
            sender.ForeColor = Color.Firebrick
        End If
    End Sub

    Private Sub btnAVender_Click(sender As Object, e As EventArgs) Handles btnAVender.Click

        tabAbas0.SelectedTab = TabPage6
        ' DoEvents lets the newly selected tab paint before the two synchronous queries block the
        ' UI thread.
        Application.DoEvents()
        Preenche_grdOperacoes()
        Preenche_grdOperTotais()
    End Sub
    ''' <summary>
    ''' The clause starts with Id &lt;&gt; '' so that each optional condition can begin with "And".
    ''' Times 00:00:00 and 23:59:59 make both picked days inclusive. With only the start picker
    ''' checked, the clause has the start bound and the client filter but no upper date limit. The
    ''' result is returned by assigning to the function name.
    ''' </summary>
    Private Function ConfigWhere() As String
        ConfigWhere = "Where opinternac.Id <> '' "
        If dtODataInicio.Checked = True Then
            ConfigWhere += "And opinternac.DataOperacao >= '" & cFormat.DataMySQL(dtODataInicio.Value) & " 00:00:00' "
        End If
        If dtODataFinal.Checked = True Then
            ConfigWhere += "And opinternac.DataOperacao <= '" & cFormat.DataMySQL(dtODataFinal.Value) & " 23:59:59' "
        End If
        ' EscapeString guards the quoted literal, and & "" turns a Nothing text into an empty
        ' string first.
        ConfigWhere += "And opinternac.CodigoCliente = '" & MySqlHelper.EscapeString(txtCodigoCliente.Text & "") & "' "
    End Function
    ''' <summary>
    ''' Unlike the operations list, this summary ignores the date pickers and filters only by client
    ''' code. For month 4 of year Y, RIGHT(CONCAT('0', 4), 2) pads the label to "Y/ 04".
    ''' </summary>
    Public Sub Preenche_grdOperTotais()
        tabAbas.SelectedTab = TabPage1

        Dim vWhere As String = "Where opinternac.Id <> '' "

        vWhere += "And opinternac.CodigoCliente = '" & MySqlHelper.EscapeString(txtCodigoCliente.Text & "") & "' "
        vWhere += "Group By CONCAT( YEAR(opinternac.DataOperacao), MONTH(opinternac.DataOperacao))"

        Dim vTabela As String = ""

        Dim vSQLx = "Select sum(totalliquido) as resTotalLiquido, count(id) as resQuantidade, CAST(CONCAT(YEAR(opinternac.DataOperacao),'/ ', RIGHT(CONCAT('0', month(opinternac.DataOperacao)),2)) AS CHAR) as resAnoMes from opinternac "
        vSQLx &= vTabela & vWhere

        Dim dt As DataTable = vlADOCom.FillTable(vSQLx)
        ' If more than 2000 groups come back, only a notice is shown and the grid keeps its
        ' previous contents.
        If dt.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
        Else
            ' The grid is hidden while cGridview.Fill loads it and shown again afterwards.
            grdResumoMensal.Visible = False
            cGridview.Fill(grdResumoMensal, dt, Nothing)
            grdResumoMensal.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' Group By Id collapses duplicates that the LEFT JOIN could produce if several users share a
    ''' codigo. The LEFT JOIN keeps operations with no matching seller, leaving NomeVendedor null.
    ''' </summary>
    Public Sub Preenche_grdOperacoes()
        tabAbas.SelectedTab = TabPage1

        Dim vWhere As String = ConfigWhere()
        vWhere += "Group By opinternac.Id "

        Dim vTabela As String = ""
        vTabela += "LEFT JOIN usuarios ON usuarios.codigo = opinternac.CodigoVendedor "

        Dim vSQLx = "Select opinternac.*, usuarios.nome as NomeVendedor from opinternac "
        vSQLx &= vTabela & vWhere

        Dim dt As DataTable = vlADOCom.FillTable(vSQLx)
        If dt.Rows.Count > 2000 Then
            MsgBox("A pesquisa resultou em muitos registros, utilize um filtro menor.", MsgBoxStyle.Information, "Aviso")
        Else
            grdOperacoes.Visible = False
            cGridview.Fill(grdOperacoes, dt, Nothing)
            grdOperacoes.Visible = True
            ' Painting has to run after Fill because it styles existing cells and rewrites cTipoOp
            ' values in place.
            Pinta_grdOperacoes()
            ' Details are loaded here only when rows exist; with zero rows, this method leaves
            ' grdProdutos and grdPagamentos as they were.
            If grdOperacoes.Rows.Count > 0 Then
                Preenche_grdProdutos()
                Preenche_grdPagamentos()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rows showing cSituacao "2" get every cell red, italic and struck through. cTotalBruto and
    ''' cDescontoRS are always greyed, while cValorTele is greyed only when it shows "0,00".
    ''' </summary>
    Private Sub Pinta_grdOperacoes()
        Dim vTotalRecebido As Double
        For i As Integer = 0 To grdOperacoes.Rows.Count - 1
            If grdOperacoes.Rows(i).Cells("cSituacao").FormattedValue = "2" Then
                For n As Integer = 0 To grdOperacoes.Columns.Count - 1
                    grdOperacoes.Rows(i).Cells(n).Style.ForeColor = System.Drawing.Color.Firebrick
                    grdOperacoes.Rows(i).Cells(n).Style.Font = New Font("Segoe UI", 10, FontStyle.Italic Or FontStyle.Strikeout)
                Next
            End If

            grdOperacoes.Rows(i).Cells("cTipoOp").Style.Font = New Font("Segoe UI", 10, FontStyle.Bold)

            ' The code cell is overwritten with a short label, so the raw code is no longer in the
            ' grid. A second pass finds "Orç" and similar labels, matches no case, and keeps the
            ' earlier colour. Codes not listed stay as they are, and are bold only.
            Select Case grdOperacoes.Rows(i).Cells("cTipoOp").FormattedValue
                Case "ORC"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = System.Drawing.Color.SteelBlue
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Orç"
                Case "PRE"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = System.Drawing.Color.Black
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Pré"
                Case "VDR"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = System.Drawing.Color.IndianRed
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Res"
                Case "VND"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = System.Drawing.Color.SeaGreen
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Vnd"
                Case "EST"
                    grdOperacoes.Rows(i).Cells("cTipoOp").Style.ForeColor = System.Drawing.Color.Firebrick
                    grdOperacoes.Rows(i).Cells("cTipoOp").Value = "Est"
            End Select

            ' The test matches the comma-decimal text exactly; a zero shown in any other format is
            ' not greyed.
            If grdOperacoes.Rows(i).Cells("cValorTele").FormattedValue = "0,00" Then
                grdOperacoes.Rows(i).Cells("cValorTele").Style.ForeColor = System.Drawing.Color.Silver
                grdOperacoes.Rows(i).Cells("cValorTele").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)
            End If

            grdOperacoes.Rows(i).Cells("cTotalBruto").Style.ForeColor = System.Drawing.Color.Silver
            grdOperacoes.Rows(i).Cells("cTotalBruto").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)

            grdOperacoes.Rows(i).Cells("cDescontoRS").Style.ForeColor = System.Drawing.Color.Silver
            grdOperacoes.Rows(i).Cells("cDescontoRS").Style.Font = New Font("Segoe UI", 10, FontStyle.Italic)

            ' IsNumeric skips blank or non-numeric cells so that the late-bound addition receives
            ' only numbers.
            If IsNumeric(grdOperacoes.Rows(i).Cells("cTotalLiquido").FormattedValue) Then vTotalRecebido += grdOperacoes.Rows(i).Cells("cTotalLiquido").FormattedValue

        Next
    End Sub

    ''' <summary>
    ''' Items are tied to an operation through Id_Referencia = "OPC-" plus the operation Id. With no
    ''' current row, the method exits and the grid is left unchanged.
    ''' </summary>
    Private Sub Preenche_grdProdutos()
        If IsNothing(grdOperacoes.CurrentRow) = True Then Exit Sub

        Dim vIdRegOps As String = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        Dim vSQLx As String = "Select * from opinternai Where opinternai.Id_Referencia = 'OPC-" & MySqlHelper.EscapeString(vIdRegOps & "") & "' "
        Dim dt As DataTable = vlADOCom.FillTable(vSQLx)
        cGridview.Fill(grdProdutos, dt, Nothing)

    End Sub
    Private Sub Preenche_grdPagamentos()
        If IsNothing(grdOperacoes.CurrentRow) = True Then Exit Sub

        Dim vIdRegOps As String = grdOperacoes.CurrentRow.Cells("cId").FormattedValue
        ' Payments use the same "OPC-" reference but exclude rows whose TipoES is 'P'.
        Dim vSQLx As String = "Select * from pagamentos Where Id_Referencia = 'OPC-" & MySqlHelper.EscapeString(vIdRegOps & "") & "' and TipoES <> 'P'"
        Dim dt As DataTable = vlADOCom.FillTable(vSQLx)
        cGridview.Fill(grdPagamentos, dt, Nothing)

    End Sub

    Private Sub chkCredSusp_CheckedChanged(sender As Object, e As EventArgs) Handles chkCredSusp.CheckedChanged
        If sender.Checked = False Then
            sender.ForeColor = pnlTitulo.BackColor
        Else
            sender.ForeColor = Color.Firebrick
        End If
    End Sub

    ''' <summary>
    ''' The CEP is reformatted first, and the lookup runs only if some digit remains, so an empty
    ''' field never calls the service.
    ''' </summary>
    Private Sub txtCEP_LostFocus2(sender As Object, e As EventArgs) Handles txtCEP.LostFocus2
        txtCEP.Text = cFormat.Format_CEP(txtCEP.Text)

        If cFormat.Somente_Numero(txtCEP.Text, "") = "" Then Exit Sub
        Pesquisa_CEP()

    End Sub

    ''' <summary>
    ''' A SOAP body carrying only the digits of the CEP is posted to the endpoint that cWSPN returns
    ''' for "CEP". On success, the first Logradouro, Bairro, UF and Municipio nodes fill the address
    ''' fields. On failure, no field changes and cWSPN.GetSetProximoWS("CEP") is called.
    ''' </summary>
    Private Sub Pesquisa_CEP()

        Dim vCEP As New cConsomeWSAPI
        vCEP.URLWSDL = cWSPN.GetWS("CEP")
        vCEP.ConteudoBody = "<ConsultaCEPxml xmlns='http://tempuri.org/'><varCEP>" & cFormat.Somente_Numero(txtCEP.Text, "") & "</varCEP></ConsultaCEPxml>"

        If vCEP.ExecutaWSe(10000) = True Then
            txtEndereco.Text = cXML.XML_SelectNode(vCEP.SoapRetXML, "Logradouro", 1).InnerText
            txtBairro.Text = cXML.XML_SelectNode(vCEP.SoapRetXML, "Bairro", 1).InnerText
            cboUF.Text = cXML.XML_SelectNode(vCEP.SoapRetXML, "UF", 1).InnerText
            cboMunicipio.Text = cXML.XML_SelectNode(vCEP.SoapRetXML, "Municipio", 1).InnerText
        Else
            cWSPN.GetSetProximoWS("CEP")
        End If
    End Sub


    ''' <summary>
    ''' Leaving the field runs the same search as the text-change handler further down.
    ''' </summary>
    Private Sub txtProfissao_LostFocus2(sender As Object, e As EventArgs) Handles txtProfissao.LostFocus2
        Procura_Profissao
    End Sub


    Private Sub txtEsporte_LostFocus2(sender As Object, e As EventArgs) Handles txtEsporte.LostFocus2
        Procura_Esporte
    End Sub

    ''' <summary>
    ''' fCadastroSimples is opened non-modally for the profissoes table. Code here does not wait,
    ''' and nothing is copied back into this form.
    ''' </summary>
    Private Sub btnAddProf_Click(sender As Object, e As EventArgs) Handles btnAddProf.Click
        fCadastroSimples.lblTitulo.Text = "Cadastro de Profissões"
        fCadastroSimples.vTabela = "profissoes"
        fCadastroSimples.Show()
        fCadastroSimples.Select()
    End Sub
    Private Sub btnAddEsporte_Click(sender As Object, e As EventArgs) Handles btnAddEsporte.Click
        fCadastroSimples.lblTitulo.Text = "Cadastro de Esportes"
        fCadastroSimples.vTabela = "clientes_esportes"
        fCadastroSimples.Show()
        fCadastroSimples.Select()

    End Sub

    ''' <summary>
    ''' Refresh reruns the operations query and its detail grids, but not the monthly summary.
    ''' </summary>
    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Preenche_grdOperacoes()
    End Sub

    ''' <summary>
    ''' Each selection change re-queries products and payments for the new current row; both loaders
    ''' exit when there is none.
    ''' </summary>
    Private Sub grdOperacoes_SelectionChanged(sender As Object, e As EventArgs) Handles grdOperacoes.SelectionChanged
        Preenche_grdProdutos()
        Preenche_grdPagamentos()
    End Sub

    ''' <summary>
    ''' Same lookup sequence as the other searches, run against clientes_grupos.
    ''' </summary>
    Private Sub btnFindGrupo_Click(sender As Object, e As EventArgs) Handles btnFindGrupo.Click
        pGeral.grdAddColumn("Codigo", "Código", 120, HorizontalAlignment.Center, "", True)
        pGeral.grdAddColumn("Descricao", "Descrição", 400, HorizontalAlignment.Left, "", True)
        pGeral.lblTitulo.Text = "Pesquisa de Grupo"
        pGeral.vTabela = "clientes_grupos"
        pGeral.vCampoLike = "descricao"
        mForms.cForms.OpenModal(pGeral)
        txtGrupo.Text = pGeral.lblCodigo.Text
        lblGrupo.Text = pGeral.lblDescricao.Text
        pGeral.Dispose()
        fPrincipal.Select()
        Me.Select()
    End Sub

    Private Sub txtGrupo_TextChangeComplete(sender As Object, e As EventArgs) Handles txtGrupo.TextChangeComplete
        Procura_Grupo()
    End Sub

    ''' <summary>
    ''' Index 1 turns the combo green and index 2 turns it red. Any other index, including -1,
    ''' leaves the previous colour.
    ''' </summary>
    Private Sub cboTermoLGPD_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTermoLGPD.SelectedIndexChanged
        If cboTermoLGPD.SelectedIndex = 1 Then cboTermoLGPD.ForeColor = Color.DarkGreen
        If cboTermoLGPD.SelectedIndex = 2 Then cboTermoLGPD.ForeColor = Color.Firebrick
    End Sub

    Private Sub txtProfissao_TextChangeComplete(sender As Object, e As EventArgs) Handles txtProfissao.TextChangeComplete
        Procura_Profissao
    End Sub

    ''' <summary>
    ''' The receivables form is opened as a child first, then given the client code and CPF. Its
    ''' caption uses the trade name, falling back to txtNome when that is blank, before
    ''' MostraContas(Nothing) loads it.
    ''' </summary>
    Private Sub btnAReceber_Click_1(sender As Object, e As EventArgs) Handles btnAReceber.Click
        mForms.cForms.openChildForm(fContasReceber)
        fContasReceber.txtCodigoCliente.Text = txtCodigoCliente.Text
        fContasReceber.txtCPF.Text = txtCPF.Text
        If txtNomeFantasia.Text <> "" Then
            fContasReceber.lblCliente.Text = txtNomeFantasia.Text
        Else
            fContasReceber.lblCliente.Text = txtNome.Text
        End If
        fContasReceber.MostraContas(Nothing)
    End Sub

    ''' <summary>
    ''' cEmpresas is queried with the CPF field contents. If the returned CNPJ is blank, an error
    ''' alert is shown and no field is touched. If municipality selection leaves the combo empty,
    ''' Pesquisa_CEP runs with the CEP just filled in. Its street and district are then overwritten
    ''' by the registry values, so in that case the postal service supplies only UF and
    ''' municipality.
    ''' </summary>
    Private Sub lblReceita_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LblReceita.LinkClicked
        Dim vEmpresa As New cEmpresas(txtCPF.Text)
        If vEmpresa.vcEmpresa.CNPJ <> "" Then
            mPNAlert.ShowAlert("CNPJ disponível na receita", mPNAlert.PNAlertType.Success, "")
        Else
            mPNAlert.ShowAlert("CNPJ não disponível na receita", mPNAlert.PNAlertType.Error, "")
            Exit Sub
        End If
        txtNome.Text = vEmpresa.vcEmpresa.RazaoSocial
        txtNomeFantasia.Text = vEmpresa.vcEmpresa.NomeFantasia
        txtCEP.Text = vEmpresa.vcEmpresa.EndCEP

        mForms.cCombobox.SetIndex(cboUF, vEmpresa.vcEmpresa.EndUF, -1)
        mForms.cCombobox.SetIndex(cboMunicipio, vEmpresa.vcEmpresa.EndMunicipio, -1)

        Dim vMunicipio As String = mForms.cCombobox.GetTexto(cboMunicipio)
        If vMunicipio = "" Then
            Pesquisa_CEP()
        End If

        txtEndereco.Text = vEmpresa.vcEmpresa.EndLogradouro
        txtNumero.Text = vEmpresa.vcEmpresa.EndNumero
        txtComplemento.Text = vEmpresa.vcEmpresa.EndComplemento
        txtBairro.Text = vEmpresa.vcEmpresa.EndBairro
    End Sub

    Private Sub txtProfissao_Load(sender As Object, e As EventArgs) Handles txtProfissao.Load

    End Sub
End Class
