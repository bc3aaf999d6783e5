Imports MySql.Data.MySqlClient

''' <summary>
''' Users and their rights: usuarios (Codigo, Nome, Senha through cFuncoes.Cripto, Email, Ativo,
''' Vendedor, Administrador, Grupo, Setor) and, per function, the usuarios_acessos row of the
''' current company that cUsuario.Usuario_Acesso reads.
''' </summary>
Public Class fUsuarios
    ''' <summary>
    ''' Chosen in Load: the web connection when varServidorWebBool is set, otherwise the local one.
    ''' Every query in this form goes through it.
    ''' </summary>
    Private vlADOCom As cBancoDados
    ''' <summary>
    ''' Id of the user in the editor. An empty value means a user not yet saved: Grava_Registro then
    ''' inserts, and Preenche_grdAcessos shows only defaults.
    ''' </summary>
    Private vIdUsuario As String = ""

#Region "Movimentação da tela"
    ''' <summary>
    ''' Dragging the title label moves the form. With no button held, the statics remember where the
    ''' cursor sits inside the label. While a button is held, the form moves by the distance from
    ''' that point; for example, grabbed at X=50 and now at X=60 gives Left += 10.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTitulo.MouseMove
        Static cur_X As Single
        Static cur_Y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            cur_X = e.X
            cur_Y = e.Y
        Else
            Me.Left = Me.Left + (e.X - cur_X)
            Me.Top = Me.Top + (e.Y - cur_Y)
        End If
    End Sub

    ''' <summary>
    ''' The same drag for the title panel, with its own static offsets.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTitulo.MouseMove
        Static cur_X As Single
        Static cur_Y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            cur_X = e.X
            cur_Y = e.Y
        Else
            Me.Left = Me.Left + (e.X - cur_X)
            Me.Top = Me.Top + (e.Y - cur_Y)
        End If
    End Sub
#End Region

#Region "Carrega - Mostra"
    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the form inside fPrincipal's body, a third of the spare height below the title
        ' bar. For example, a body of 600 and a form of 300 give 100 px. Horizontally it sits 20
        ' px right of the fixed left menu.
        Me.Top = fPrincipal.Top + fPrincipal.pnlTitulo.Height + ((fPrincipal.pnlBody.Height - Me.Height) / 3)
        Me.Left = fPrincipal.Left + fPrincipal.pnlMenuLFixo.Width + 20

        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
    End Sub

    ''' <summary>
    ''' Runs once, after the form first shows: connection, access check, then the lists.
    ''' </summary>
    Private Sub fMe_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' When the connection cannot be opened, the form closes before any check or query runs.
        If Not vlADOCom.OpenBD("") Then
            MsgBox("Problemas ao conectar servidor de dados.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Aviso")
            Me.Close()
            Exit Sub
        End If
        ' The permission key is the form title plus "Usuarios.Acessar", checked for the logged
        ' user. Without it the form closes.
        If Not cUsuario.Usuario_Acesso(vgEmpresaDados.CNPJ, lblTitulo.Text, "Usuarios.Acessar", vgUsuario, vlADOCom) Then
            mPNAlert.ShowAlert("Usuário sem acesso.", mPNAlert.PNAlertType.Warning, "")
            Me.Close()
            Exit Sub
        End If
        ' The combo must be filled before Limpa_Tela, because Limpa_Tela selects index 0, the
        ' "(Nenhum)" entry.
        Carrega_cboGrupo()
        Preenche_grdUsuarios()
        Limpa_Tela()
    End Sub

    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter moves focus to the next control as Tab would, except inside a grid, which keeps
        ' its own Enter handling.
        If e.KeyChar = Chr(13) And Not TypeOf Me.ActiveControl Is DataGridView Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Sub e Funções"
    Private Sub Carrega_cboGrupo()
        cboGrupo.Items.Clear()
        ' This first item carries the value "", so GetValue gives "" for no group, and SetIndex
        ' falls back to index 0.
        cCombobox.AddItem(cboGrupo, "(Nenhum)", "")
        Dim vlDataT As DataTable = vlADOCom.FillTable("Select Id, Grupo from usu_grupos order by Grupo")
        If IsNothing(vlDataT) Then Exit Sub
        For Each vlRow As DataRow In vlDataT.Rows
            cCombobox.AddItem(cboGrupo, vlRow("Grupo").ToString, vlRow("Id").ToString)
        Next
    End Sub

    Private Sub Preenche_grdUsuarios()
        grdUsuarios.Rows.Clear()
        Dim vlDataT As DataTable = vlADOCom.FillTable("Select Id, Codigo, Nome, Ativo from usuarios order by Codigo")
        If IsNothing(vlDataT) Then Exit Sub
        For Each vlRow As DataRow In vlDataT.Rows
            ' The Id goes in colUId, which CellClick reads back. Ativo "1" shows Sim, and any
            ' other value shows Não.
            grdUsuarios.Rows.Add(vlRow("Id").ToString, vlRow("Codigo").ToString, vlRow("Nome").ToString, If(vlRow("Ativo").ToString = "1", "Sim", "Não"))
        Next
    End Sub

    Private Sub Limpa_Tela()
        ' Emptying the Id makes the next save insert a new user, and the access grid reloads with
        ' function defaults.
        vIdUsuario = ""
        txtCodigo.Text = ""
        txtNome.Text = ""
        txtSenha.Text = ""
        txtEmail.Text = ""
        txtSetor.Text = ""
        chkAtivo.Checked = True
        chkVendedor.Checked = False
        chkAdministrador.Checked = False
        cCombobox.SetIndex(cboGrupo, "", 0)
        Preenche_grdAcessos()
    End Sub

    ''' <summary>
    ''' Keeps only the digits of varId. When FindRow returns nothing or a new row (vIDNew), the
    ''' editor keeps what it had. The password box stays empty, because the stored value is
    ''' encrypted and is only replaced when something is typed.
    ''' </summary>
    Public Sub Carrega_Usuario(varId As String)
        Dim vlRow As DataRow = vlADOCom.FindRow("usuarios", cFormat.Somente_Numero(varId, ""))
        If IsNothing(vlRow) OrElse vlADOCom.vIDNew Then Exit Sub
        vIdUsuario = vlRow("Id").ToString
        txtCodigo.Text = vlRow("Codigo").ToString
        txtNome.Text = vlRow("Nome").ToString
        txtSenha.Text = ""
        txtEmail.Text = vlRow("Email").ToString
        txtSetor.Text = vlRow("Setor").ToString
        chkAtivo.Checked = (vlRow("Ativo").ToString = "1")
        chkVendedor.Checked = (vlRow("Vendedor").ToString = "1")
        chkAdministrador.Checked = (vlRow("Administrador").ToString = "1")
        ' A Grupo that matches no item's value or text selects index 0, "(Nenhum)".
        cCombobox.SetIndex(cboGrupo, vlRow("Grupo").ToString, 0)
        Preenche_grdAcessos()
    End Sub

    ''' <summary>
    ''' One row per known function (usu_funcoes, or already in the user's usuarios_acessos). The
    ''' box shows the user's TipoAcesso for this company, or the function's default when the user
    ''' has no row yet.
    ''' </summary>
    Private Sub Preenche_grdAcessos()
        grdAcessos.Rows.Clear()
        Dim vlAcessos As New Dictionary(Of String, String)
        ' A user not yet saved has no rows, so the dictionary stays empty and every function shows
        ' its ValorPadrao.
        If vIdUsuario <> "" Then
            Dim vlCom As New MySqlCommand("Select Funcao, TipoAcesso from usuarios_acessos Where UsuarioId = @UsuarioId and EmpresaDestino = @Empresa", vlADOCom.vADOComLoc)
            vlCom.Parameters.AddWithValue("@UsuarioId", vIdUsuario)
            vlCom.Parameters.AddWithValue("@Empresa", vgEmpresaDados.CNPJ)
            Using vlReader = vlCom.ExecuteReader()
                While vlReader.Read()
                    ' If a function appears twice for this user and company, the last row read
                    ' wins.
                    vlAcessos(vlReader("Funcao").ToString) = vlReader("TipoAcesso").ToString
                End While
            End Using
        End If

        ' Grouping by CodigoFuncao with max() turns a function linked to several screens into one
        ' row. The Left Join keeps functions with no screen, whose NomeTela comes out empty.
        Dim vlDataT As DataTable = vlADOCom.FillTable("Select usu_funcoes.CodigoFuncao, max(usu_telas.NomeTela) as NomeTela, max(usu_funcoes.ValorPadrao) as ValorPadrao " &
                                                     "from usu_funcoes Left Join usu_telas on usu_telas.Id = usu_funcoes.TelaId " &
                                                     "Group by usu_funcoes.CodigoFuncao Order by usu_funcoes.CodigoFuncao")
        Dim vlListados As New List(Of String)
        If Not IsNothing(vlDataT) Then
            For Each vlRow As DataRow In vlDataT.Rows
                Dim vlFuncao As String = vlRow("CodigoFuncao").ToString
                Dim vlValor As String = vlRow("ValorPadrao").ToString
                ' The user's own value overrides the default. For example, ValorPadrao "0" with a
                ' user row of "1" gives a checked box.
                If vlAcessos.ContainsKey(vlFuncao) Then vlValor = vlAcessos(vlFuncao)
                ' The box is checked only when the value is exactly "1".
                grdAcessos.Rows.Add(vlFuncao, vlRow("NomeTela").ToString, vlValor = "1")
                vlListados.Add(vlFuncao)
            Next
        End If
        For Each vlFuncao In vlAcessos.Keys
            ' Functions the user has rows for but that are absent from usu_funcoes still get a row
            ' with an empty screen name, so saving writes them back.
            If Not vlListados.Contains(vlFuncao) Then grdAcessos.Rows.Add(vlFuncao, "", vlAcessos(vlFuncao) = "1")
        Next
    End Sub

    ''' <summary>
    ''' The name is always required; the password is required only for a new user. Any failure
    ''' returns False, and btnGravar then shows no success and does not reload the list.
    ''' </summary>
    Private Function Grava_Registro() As Boolean
        If txtNome.Text.Trim = "" Then
            mPNAlert.ShowAlert("Informe o nome do usuário", mPNAlert.PNAlertType.Warning, "")
            txtNome.SetFocus()
            Return False
        End If
        If vIdUsuario = "" And txtSenha.Text = "" Then
            mPNAlert.ShowAlert("Informe a senha do usuário", mPNAlert.PNAlertType.Warning, "")
            txtSenha.SetFocus()
            Return False
        End If

        ' "-1" finds no row, so FindRow hands back a new one.
        Dim vlRow As DataRow = vlADOCom.FindRow("usuarios", If(vIdUsuario = "", "-1", vIdUsuario))
        If IsNothing(vlRow) Then Return False
        ' Read straight after FindRow, while it still tells whether this save inserts or updates.
        Dim vlNovo As Boolean = vlADOCom.vIDNew
        If vlNovo Then vlRow("DataCadastro") = Date.Now
        vlRow("Nome") = txtNome.Text.Trim
        ' On an update with an empty box, the stored password is left as it was.
        If txtSenha.Text <> "" Then vlRow("Senha") = cFuncoes.Cripto(txtSenha.Text)
        vlRow("Email") = txtEmail.Text.Trim
        vlRow("Setor") = txtSetor.Text.Trim
        vlRow("Grupo") = cCombobox.GetValue(cboGrupo)
        vlRow("Ativo") = If(chkAtivo.Checked, "1", "0")
        vlRow("Vendedor") = If(chkVendedor.Checked, "1", "0")
        vlRow("Administrador") = If(chkAdministrador.Checked, "1", "0")
        ' On failure the alert shows cBancoDados.vMessage, and the accesses are not saved.
        If Not vlADOCom.UpdateRow(Nothing) Then
            mPNAlert.ShowAlert("Erro ao gravar: " & vlADOCom.vMessage, mPNAlert.PNAlertType.Error, "")
            Return False
        End If
        If vlNovo Then
            ' After an insert, the new Id comes from GetRowID, and Codigo is then set by SetCodigo
            ' with the pattern "000" and shown in the editor.
            vIdUsuario = vlADOCom.GetRowID.ToString
            txtCodigo.Text = vlADOCom.SetCodigo("Codigo", "000")
        End If

        ' Runs after the user row is written, so a new user already has the vIdUsuario the access
        ' rows point to.
        Grava_Acessos()
        Return True
    End Function

    ''' <summary>
    ''' Saves each grid row for this user and company, updating first. When the Update reports zero
    ''' rows affected, the same command and parameters are reused for an Insert. For example, a
    ''' function with no row yet gives 0 on Update, and the Insert follows.
    ''' </summary>
    Private Sub Grava_Acessos()
        For Each vlLinha As DataGridViewRow In grdAcessos.Rows
            ' An unchecked or empty cell gives "0".
            Dim vlTipo As String = If(CBool(vlLinha.Cells("colAAcesso").Value), "1", "0")
            Dim vlCom As New MySqlCommand("Update usuarios_acessos Set TipoAcesso = @Tipo Where UsuarioId = @UsuarioId and EmpresaDestino = @Empresa and Funcao = @Funcao", vlADOCom.vADOComLoc)
            vlCom.Parameters.AddWithValue("@Tipo", vlTipo)
            vlCom.Parameters.AddWithValue("@UsuarioId", vIdUsuario)
            vlCom.Parameters.AddWithValue("@Empresa", vgEmpresaDados.CNPJ)
            vlCom.Parameters.AddWithValue("@Funcao", vlLinha.Cells("colAFuncao").Value.ToString)
            If vlCom.ExecuteNonQuery() = 0 Then
                vlCom.CommandText = "Insert into usuarios_acessos (EmpresaDestino, UsuarioId, Funcao, TipoAcesso) Values (@Empresa, @UsuarioId, @Funcao, @Tipo)"
                vlCom.ExecuteNonQuery()
            End If
        Next
    End Sub
#End Region

#Region "Botões"
    Private Sub grdUsuarios_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdUsuarios.CellClick
        ' Header clicks arrive with RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        Carrega_Usuario(grdUsuarios.Rows(e.RowIndex).Cells("colUId").Value.ToString)
    End Sub

    Private Sub btnNovo_Click(sender As Object, e As EventArgs) Handles btnNovo.Click
        ' Clears the editor so the next save inserts a new user.
        Limpa_Tela()
        txtNome.SetFocus()
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        If Grava_Registro() Then
            mPNAlert.ShowAlert("Usuário gravado", mPNAlert.PNAlertType.Success, "")
            ' Reloads the list so a new user, or a changed name or Ativo, appears; the saved user
            ' stays in the editor.
            Preenche_grdUsuarios()
        End If
    End Sub
#End Region

End Class
