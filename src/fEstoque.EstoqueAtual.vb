' Stock-on-hand screen that lets the user drag the window by its title area, toggle a side menu,
' move between fields with Enter and Up, and load a per-group stock summary into grdEstoque. Load
' picks the connection object vlADOCom, which every later query uses. Each activation opens that
' connection, and the first successful one runs Active_Load to set the filter controls. Clicking
' btnAEstoque then runs Preenche_grdEstoque, which gets its filter from Config_WhereEst. The vLoad
' flag makes the setup run once and limits the full form clear to that first run.
Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient
Partial Public Class fEstoque
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' bv/bw hold the last cursor position over lblTitulo, and bx/bz hold it over pnlTitulo, so
    ''' each title control drags the form with its own offset.
    ''' </summary>
    Private bv, bw, bx, bz As Integer

    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        ' With no button down the cursor offset is recorded. With a button down the form moves by
        ' the difference, so the grabbed point stays under the cursor: with 10,5 recorded and the
        ' cursor at 14,5, Left grows by 4.
        If e.Button = Windows.Forms.MouseButtons.None Then
            bv = e.X : bw = e.Y
        Else
            Me.Left = Me.Left + (e.X - bv) : Me.Top = Me.Top + (e.Y - bw)
        End If
    End Sub
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            bx = e.X : bz = e.Y
        Else
            Me.Left = Me.Left + (e.X - bx) : Me.Top = Me.Top + (e.Y - bz)
        End If
    End Sub
    Private Sub btnMenuH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMenuH.Click
        pnlMenuL.Visible = Not pnlMenuL.Visible
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub btnMFechar_Click(sender As Object, e As EventArgs) Handles btnMFechar.Click
        pnlMenuL.Visible = False
    End Sub
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Centres the form a third of the way down the main window's body, below its title. With a
        ' 600 body and a 300 form it sits 100 below the title panel.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Activated fires each time the form regains focus, so the connection is reopened every
        ' time. On failure the form closes before any setup runs.
        If vlADOCom.OpenBD("") = False Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information, "Aviso")
            Me.Close()
            Exit Sub
        End If

        ' vLoad is set True only at the end of Active_Load, so setup runs on the first successful
        ' activation alone.
        If vLoad = False Then
            Active_Load()
        End If
    End Sub
    Private Sub fMe_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Enter acts like Tab and moves to the next control, except in the three fields named
        ' here, where Enter is left to the control.
        If (e.KeyChar = ChrW(Keys.Enter)) Then
            If Me.ActiveControl.Name = "txtCPF" Then Exit Sub
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "txtLimiteCredito" Then Exit Sub
            Dim frm As Control = sender : frm.SelectNextControl(Me.ActiveControl, True, True, True, True) : e.Handled = True
        End If

    End Sub
    Private Sub fMe_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Up sends Shift+Tab to move back a field. It is skipped in the observation box and the
        ' contacts grid, which use the arrow themselves.
        If e.KeyCode = Keys.Up Then
            If Me.ActiveControl.Name = "txtObservacao" Then Exit Sub
            If Me.ActiveControl.Name = "grdContatos" Then Exit Sub
            My.Computer.Keyboard.SendKeys("+{TAB}")
            e.Handled = True
        End If
    End Sub

    Private Sub Active_Load()

        ' Limpa_Tela runs while vLoad is still False, so it clears the whole form before the combo
        ' defaults below are applied.
        btnAEstoque.PN_Checked = True

        Procura_Local1()
        Carrega_CboTipoMov()
        Limpa_Tela()

        ' Zeroing stock is enabled only if the user has the "Produtos.Estoque.Zerar" permission.
        btnExcluir.Enabled = cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Produtos.Estoque.Zerar", MUsuarios.vgUsuario, vlADOCom)

        cboModRel.SelectedIndex = 0
        cboQuantidade.SelectedIndex = 0

        ' The selected value becomes the prefix of the cost column in Preenche_grdEstoque, such as
        ' M giving MCusto_NotaFiscalGeral.
        mForms.cCombobox.SetIndex(cboCusto, vlADOCom.Config_Get("Estoque.Custo", "M", "*"), -1)

        Application.DoEvents()
        vLoad = True
    End Sub

    ''' <summary>
    ''' Resets the filters to defaults: all movement types, active products, the last 7 days, and
    ''' for dtpParados the result of Data_MesIni for three months ago. Controls are fully cleared
    ''' only before the first load.
    ''' </summary>
    Private Sub Limpa_Tela()
        If vLoad = False Then
            mForms.cForms.Clear(Me)
        End If

        mForms.cCombobox.SetIndex(cboTipoMov, "(Todos)", -1)
        cboDirecao.SelectedIndex = 0
        mForms.cCombobox.SetIndex(cboAtivos, "1", -1)
        dtMovDataInicio.Value = Date.Now.AddDays(-7)
        dtMovDataFinal.Value = Date.Now
        dtpParados.Value = cFuncoes.Data_MesIni(Date.Now.AddMonths(-3))
    End Sub

    Private Sub Procura_Local1()
        Dim vTable As DataTable
        vTable = vgADOComLoc.FillTable("Empresas", "ID <> ''")
    End Sub
    ''' <summary>
    ''' Only the first click queries. Later clicks just show the tab, so the grid is not refreshed
    ''' while it has rows.
    ''' </summary>
    Private Sub btnAEstoque_Click(sender As Object, e As EventArgs) Handles btnAEstoque.Click
        If grdEstoque.Rows.Count = 0 Then
            Preenche_grdEstoque()
        Else
            tabAbas.SelectedTab = TabPage1
        End If
    End Sub
    Private Function Config_WhereEst() As String
        Dim vRetorno As String
        Dim vLocal As String

        ' The location text becomes part of a column name, so every character except letters,
        ' digits and underscore is dropped: "00-01" becomes "0001".
        vLocal = Regex.Replace(txtECLocal.Text & "", "[^0-9A-Za-z_]", "")

        ' Limits products to tipoitem 00 or 04. Preenche_grdEstoque narrows this further to 00.
        vRetorno = "Where produtos.Id <> '' " & _
                   "and (produtos.tipoitem = '00' or produtos.tipoitem = '04') "

        ' Only one quantity choice can match. Each compares the chosen location's column when
        ' lblECLocal has text and EstoqueTotal otherwise. Any other choice adds no quantity
        ' filter.
        If mForms.cCombobox.GetTexto(cboQuantidade) = "Somente Positivos" Then
            If lblECLocal.Text <> "" Then
                vRetorno = vRetorno & " and produtos.EstQuantidade_" & vLocal & " > 0 "
            Else
                vRetorno = vRetorno & " and produtos.EstoqueTotal > 0 "
            End If
        End If
        If mForms.cCombobox.GetTexto(cboQuantidade) = "Somente Negativos" Then
            If lblECLocal.Text <> "" Then
                vRetorno = vRetorno & " and produtos.EstQuantidade_" & vLocal & " < 0 "
            Else
                vRetorno = vRetorno & " and produtos.EstoqueTotal < 0 "
            End If
        End If
        If mForms.cCombobox.GetTexto(cboQuantidade) = "Somente Zerados" Then
            If lblECLocal.Text <> "" Then
                vRetorno = vRetorno & " and produtos.EstQuantidade_" & vLocal & " = 0 "
            Else
                vRetorno = vRetorno & " and produtos.EstoqueTotal = 0 "
            End If
        End If
        ' The Ativo filter is added only when the combo has a value. Limpa_Tela sets it to "1".
        If mForms.cCombobox.GetValue(cboAtivos) <> "" Then vRetorno = vRetorno & " and produtos.Ativo = '" & mForms.cCombobox.GetValue(cboAtivos) & "' "

        Config_WhereEst = vRetorno
    End Function

    Private Sub Preenche_grdEstoque()
        Dim vCampoCusto As String
        Dim vCSQL As String
        Dim vWhere As String
        Dim vLeftJoin As String
        Dim vGrupo As String
        Dim vLocal As String

        lblStatus.Text = "Pesquisando estoque atual..."

        Application.DoEvents()

        ' Totals are recalculated before summing. The updates below turn nulls into zero or empty
        ' so that sums, products and grouping don't hit nulls.
        cBDEstoque.Calcula_EstoqueTotal(vlADOCom)

        vlADOCom.Comando_SQL("Update produtos set Grupo = '' where Grupo is null", False)
        vlADOCom.Comando_SQL("Update produtos set UCusto_NotaFiscalGeral = '0' where UCusto_NotaFiscalGeral is null", False)
        vlADOCom.Comando_SQL("Update produtos set MCusto_NotaFiscalGeral = '0' where MCusto_NotaFiscalGeral is null", False)
        vlADOCom.Comando_SQL("Update produtos set EstQuantidade_000001 = '0' Where EstQuantidade_000001 is null ", False)

        tabAbas.SelectedTab = TabPage1
        tabEstoque.SelectedTab = TabPage7

        ' Grouping defaults to the first 3 characters of Grupo, so "001002" falls under "001".
        ' With subgroups checked the full code is used, and the join uses the same expression to
        ' fetch the description.
        vGrupo = " mid(produtos.Grupo,1,3) "

        If chkEstoqueSubgrupos.Checked Then
            vGrupo = " produtos.Grupo "
        End If

        vCampoCusto = mForms.cCombobox.GetValue(cboCusto)
        vWhere = Config_WhereEst()
        ' Group By is appended to the WHERE text, so vWhere must stay last in the query.
        vWhere = vWhere & " and produtos.tipoitem = '00' Group By " & vGrupo
        vLeftJoin = "Left Join produtos_grupos on produtos_grupos.Codigo = " & vGrupo

        vCSQL = "Select produtos.*, produtos_grupos.Descricao as 'GrupoDescricao', "
        vCSQL = vCSQL & "Count(produtos.Id) As 'QtdProd', Sum(produtos.EstoqueTotal) AS TotEstoque, Sum(produtos.PrecoVenda * produtos.EstoqueTotal) as 'TotalVenda', "
        vCSQL = vCSQL & "Sum( produtos." & vCampoCusto & "Custo_NotaFiscalGeral * produtos.EstoqueTotal) As 'TotalCusto' from produtos "
        vCSQL = vCSQL & vLeftJoin & vWhere

        ' With a location chosen, the query is rebuilt summing that location's column instead of
        ' EstoqueTotal, keeping the same join and filter.
        If lblECLocal.Text <> "" Then
            vLocal = Regex.Replace(txtECLocal.Text & "", "[^0-9A-Za-z_]", "")
            vCSQL = "Select produtos.*, produtos_grupos.Descricao as 'GrupoDescricao', "
            vCSQL = vCSQL & "Count(produtos.Id) As 'QtdProd', Sum(produtos.EstQuantidade_" & vLocal & ") AS TotEstoque, Sum(produtos.PrecoVenda * produtos.EstQuantidade_" & vLocal & ") as 'TotalVenda', "
            vCSQL = vCSQL & "Sum( produtos." & vCampoCusto & "Custo_NotaFiscalGeral * produtos.EstQuantidade_" & vLocal & ") As 'TotalCusto' from produtos "
            vCSQL = vCSQL & vLeftJoin & vWhere
        End If

        ' The grid is filled first and then Pinta_grdEstoque runs over its rows. DoEvents lets the
        ' status label repaint.
        Dim vTabela As DataTable = vlADOCom.FillTable(vCSQL)
        mForms.cGridview.Fill(grdEstoque, vTabela, Nothing)


        Pinta_grdEstoque()

        lblStatus.Text = ""
        Application.DoEvents()
    End Sub

End Class
