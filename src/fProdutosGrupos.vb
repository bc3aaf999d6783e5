''' <summary>
''' Register of product groups (produtos_grupos: Codigo, Descricao, GMargem), opened by
''' fProdutosCad.btnAddGrupo and fProdutosS21.PN_BtnFA1. GMargem is the group's margin that
''' fComprasAdd suggests for a product of the group.
''' </summary>
Public Class fProdutosGrupos
    ''' <summary>
    ''' Connection used by every query and write on this form, chosen once in fMe_Load.
    ''' </summary>
    Dim vlADOCom As cBancoDados
    Dim vTBGrupos As DataTable
    Dim vMouseX, vMouseY As Single                                                   '=== Usadas para deslocar o form pela barra de título

    ''' <summary>
    ''' While no button is held, the cursor position inside the title is stored. While a button is
    ''' held, the form moves by the offset from that stored point. The title moves with the form, so
    ''' e.X returns near vMouseX after each step and the offsets do not pile up. For example, a
    ''' point grabbed at X=40 and dragged to X=55 moves Left by 15.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove, pnlTitulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.None Then
            vMouseX = e.X : vMouseY = e.Y
        Else
            Left += e.X - vMouseX : Top += e.Y - vMouseY
        End If
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' vlADOCom must be set before Preenche_grdGrupos runs, because that method and all the save
    ''' and delete handlers read through it.
    ''' </summary>
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        Call Preenche_grdGrupos()
    End Sub

    ''' <summary>
    ''' vTBGrupos is both the grid's source and the list that Procura_IdGrupo searches. It must be
    ''' reloaded after each write, or a code saved a moment ago would still map to "-1".
    ''' </summary>
    Private Sub Preenche_grdGrupos()
        vTBGrupos = vlADOCom.FillTable("Select Id, Codigo, Descricao, GMargem from produtos_grupos Order by Codigo")
        grdGrupos.Rows.Clear()
        For Each vRow As DataRow In vTBGrupos.Rows
            grdGrupos.Rows.Add(vRow("Codigo").ToString, vRow("Descricao").ToString, vRow("GMargem").ToString)
        Next
    End Sub

    Private Sub Limpa_Tela()
        txtCodigo.Text = "" : txtDescricao.Text = "" : txtGMargem.Text = ""
        txtCodigo.Select()
    End Sub

    ''' <summary>
    ''' Id of the group with this code among those listed, or "-1" (a new row for FindRow).
    ''' </summary>
    Private Function Procura_IdGrupo(varCodigo As String) As String
        ' The search runs over the table loaded into memory, not over the database, and it needs
        ' an exact text match with the trimmed code.
        For Each vRow As DataRow In vTBGrupos.Rows
            If vRow("Codigo").ToString = varCodigo Then Return vRow("Id").ToString
        Next
        Return "-1"
    End Function

    Private Sub grdGrupos_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdGrupos.CellClick
        ' A click on the header row arrives with RowIndex -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' After a row is clicked, the code in txtCodigo matches a loaded group, so Gravar updates
        ' that group and Excluir can find its Id.
        txtCodigo.Text = grdGrupos.Rows(e.RowIndex).Cells("colCodigo").FormattedValue
        txtDescricao.Text = grdGrupos.Rows(e.RowIndex).Cells("colDescricao").FormattedValue
        txtGMargem.Text = grdGrupos.Rows(e.RowIndex).Cells("colGMargem").FormattedValue
    End Sub

    Private Sub btnNovo_Click(sender As Object, e As EventArgs) Handles btnNovo.Click
        Call Limpa_Tela()
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        If Trim(txtCodigo.Text) = "" Or Trim(txtDescricao.Text) = "" Then
            mPNAlert.ShowAlert("Informe o código e a descrição do grupo.", mPNAlert.PNAlertType.Warning)
            Exit Sub
        End If
        ' An empty margin is accepted here and stored as 0 further down. Any other text must be
        ' numeric.
        If txtGMargem.Text <> "" And Not IsNumeric(txtGMargem.Text) Then
            mPNAlert.ShowAlert("Margem inválida.", mPNAlert.PNAlertType.Warning)
            Exit Sub
        End If

        ' The code decides between edit and insert. A known code gives its Id and edits that row,
        ' while an unknown code gives "-1" and adds a new row. Editing the code of a selected
        ' group therefore creates a second group instead of renaming the first.
        Dim vRow As DataRow = vlADOCom.FindRow("produtos_grupos", Procura_IdGrupo(Trim(txtCodigo.Text)))
        vRow("Codigo") = Trim(txtCodigo.Text)
        vRow("Descricao") = Trim(txtDescricao.Text)
        vRow("GMargem") = If(txtGMargem.Text = "", 0, CDbl(txtGMargem.Text))
        ' The grid is refreshed and the fields are cleared only on success. On failure the typed
        ' values stay and vMessage is shown.
        If vlADOCom.UpdateRow() Then
            mPNAlert.ShowAlert("Grupo gravado.", mPNAlert.PNAlertType.Success)
            Call Preenche_grdGrupos()
            Call Limpa_Tela()
        Else
            mPNAlert.ShowAlert("Erro ao gravar o grupo.", mPNAlert.PNAlertType.Error, vlADOCom.vMessage)
        End If
    End Sub

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        Dim vID As String = Procura_IdGrupo(Trim(txtCodigo.Text))
        ' Only a code present in the loaded list can be deleted.
        If vID = "-1" Then Exit Sub
        If MsgBox("Excluir o grupo " & txtCodigo.Text & " - " & txtDescricao.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Aviso") <> MsgBoxResult.Yes Then Exit Sub

        Dim vRow As DataRow = vlADOCom.FindRow("produtos_grupos", vID)
        vRow.Delete()
        ' Reloading after the write keeps vTBGrupos, and with it Procura_IdGrupo, in step with the
        ' table.
        vlADOCom.UpdateRow()
        Call Preenche_grdGrupos()
        Call Limpa_Tela()
    End Sub

End Class
