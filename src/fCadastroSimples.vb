Imports MySql.Data.MySqlClient

''' <summary>
''' Code/description editor for the simple tables (profissoes, clientes_esportes, fabricantes,
''' centrocusto). The caller sets lblTitulo and vTabela; the grid lists the rows, a click loads
''' one into the fields, Gravar inserts or updates it and Excluir deletes it. A new row saved
''' with no code gets its Id as a three-digit code.
''' </summary>
Public Class fCadastroSimples

    ''' <summary>
    ''' Connection wrapper chosen on first use by Abre_Conexao, from the web or the local global
    ''' depending on varServidorWebBool. Later calls keep that choice and only reopen it.
    ''' </summary>
    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' The caller sets this before showing the form. Every query here reads it, and while it is
    ''' empty the grid is never loaded.
    ''' </summary>
    Public vTabela As String = ""
    ''' <summary>
    ''' Written only after the grid has been filled, so Activated sees a difference until the new
    ''' table is actually listed.
    ''' </summary>
    Private vTabelaLista As String = ""   'tabela listada na grade

    ''' <summary>
    ''' The statics hold the grab point while no button is down. While dragging, the form moves by
    ''' the pointer's offset from it: grabbed at (10,5) with the pointer now at (14,5), the form
    ''' moves 4 px right.
    ''' </summary>
    Private Sub lblTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles lblTitulo.MouseMove
        Static x As Single
        Static y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            x = e.X
            y = e.Y
        Else
            Me.Left += (e.X - x)
            Me.Top += (e.Y - y)
        End If
    End Sub

    ''' <summary>
    ''' Same drag for the title panel. Its own statics are needed because e.X and e.Y are relative
    ''' to the control that raised the event.
    ''' </summary>
    Private Sub pnlTitulo_MouseMove(sender As Object, e As MouseEventArgs) Handles pnlTitulo.MouseMove
        Static x As Single
        Static y As Single
        If e.Button = Windows.Forms.MouseButtons.None Then
            x = e.X
            y = e.Y
        Else
            Me.Left += (e.X - x)
            Me.Top += (e.Y - y)
        End If
    End Sub

    Private Sub btnFechar_Click(sender As Object, e As EventArgs) Handles btnFechar.Click
        Me.Close()
    End Sub

    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Limpa_Tela()
    End Sub

    ' The open form can be called again for another table.
    Private Sub fMe_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If vTabela <> vTabelaLista Then Limpa_Tela()
    End Sub

    ''' <summary>
    ''' Enter acts like Tab and is swallowed so no beep or newline follows. Esc drops any edit by
    ''' clearing the fields and reloading the grid.
    ''' </summary>
    Private Sub fMe_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
        If e.KeyChar = Chr(13) Then
            Dim c As Control = sender
            c.SelectNextControl(Me.ActiveControl, True, True, True, True)
            e.Handled = True
        End If
        If e.KeyChar = Chr(27) Then   'Esc
            Limpa_Tela()
        End If
    End Sub

    ''' <summary>
    ''' OpenBD runs on every call, so each query or command below opens the connection first.
    ''' </summary>
    Private Sub Abre_Conexao()
        If IsNothing(vlADOCom) Then
            If varServidorWebBool = True Then
                vlADOCom = vgADOComWeb
            Else
                vlADOCom = vgADOComLoc
            End If
        End If
        vlADOCom.OpenBD("")
    End Sub

    ''' <summary>
    ''' Blanking lblID is what makes the next Gravar insert instead of update. Reloading the grid
    ''' also records vTabelaLista.
    ''' </summary>
    Private Sub Limpa_Tela()
        lblID.Text = ""
        txtCodigo.Text = ""
        txtDescricao.Text = ""
        Atualiza_grdCadastro()
        txtCodigo.SetFocus()
    End Sub

    Public Sub Atualiza_grdCadastro()
        Abre_Conexao()
        If vTabela = "" Then Exit Sub
        Dim vlDataT As DataTable = vlADOCom.FillTable(vTabela, "Order by Codigo")
        grdCadastro.DataSource = vlDataT
        vTabelaLista = vTabela
        grdCadastro.ClearSelection()
    End Sub

    Private Sub grdCadastro_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdCadastro.CellClick
        ' A click on the column header row gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        With grdCadastro.Rows(e.RowIndex)
            ' Loading the Id into lblID ties the fields to this row, so Gravar updates it and
            ' Excluir deletes it.
            lblID.Text = .Cells("colId").FormattedValue.ToString
            txtCodigo.Text = .Cells("colCodigo").FormattedValue.ToString
            txtDescricao.Text = .Cells("colDescricao").FormattedValue.ToString
        End With
        txtDescricao.SetFocus()
    End Sub

    Private Sub btnNovo_Click(sender As Object, e As EventArgs) Handles btnNovo.Click
        Limpa_Tela()
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        If Grava_Registro() Then
            ShowAlert("Gravado com sucesso.", PNAlertType.Success, "")
            Limpa_Tela()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only after the description check, the duplicate-code check and a successful
    ''' UpdateRow. Every failure shows its own alert and leaves the fields as typed.
    ''' </summary>
    Private Function Grava_Registro() As Boolean
        Grava_Registro = False
        Abre_Conexao()

        If txtDescricao.Text.Trim = "" Then
            ShowAlert("Informe a descrição.", PNAlertType.Warning, "")
            txtDescricao.SetFocus()
            Exit Function
        End If

        'Código repetido em outro registro
        If txtCodigo.Text.Trim <> "" Then
            ' Id <> @Id leaves out the row being edited. For a new row Val("") is 0, so any other
            ' row with this code counts. An empty code skips the check.
            Using vComando As New MySqlCommand("Select count(*) from " & vTabela & " where Codigo = @Codigo and Id <> @Id", vlADOCom.vADOComLoc)
                vComando.Parameters.AddWithValue("@Codigo", txtCodigo.Text.Trim)
                vComando.Parameters.AddWithValue("@Id", Val(lblID.Text))
                If CInt(vComando.ExecuteScalar()) > 0 Then
                    ShowAlert("Código já cadastrado.", PNAlertType.Warning, txtCodigo.Text)
                    txtCodigo.SetFocus()
                    Exit Function
                End If
            End Using
        End If

        ' An empty lblID finds no row (Id -1), so FindRow hands back a new one.
        Dim vRow As DataRow = vlADOCom.FindRow(vTabela, If(lblID.Text = "", "-1", lblID.Text))
        If IsNothing(vRow) Then
            ShowAlert("Erro ao gravar.", PNAlertType.Error, vlADOCom.vMessage)
            Exit Function
        End If
        ' Read right after FindRow, because it tells whether FindRow handed back a new row. That
        ' decides the automatic code below.
        Dim vNovo As Boolean = vlADOCom.vIDNew

        vRow("Codigo") = txtCodigo.Text.Trim
        vRow("Descricao") = txtDescricao.Text.Trim

        If Not vlADOCom.UpdateRow() Then
            ShowAlert("Erro ao gravar.", PNAlertType.Error, vlADOCom.vMessage)
            Exit Function
        End If

        ' Only a new row saved with a blank code gets a code from SetCodigo with the mask "000".
        ' The result lands in txtCodigo, which Limpa_Tela clears right after the successful save.
        If vNovo And txtCodigo.Text.Trim = "" Then
            txtCodigo.Text = vlADOCom.SetCodigo("Codigo", "000")
        End If

        Grava_Registro = True
    End Function

    Private Sub btnExcluir_Click(sender As Object, e As EventArgs) Handles btnExcluir.Click
        ' Nothing is deleted until a row has been picked in the grid.
        If lblID.Text = "" Then Exit Sub

        ' DefaultButton2 makes No the default, so pressing Enter does not confirm the deletion.
        Dim vResp As MsgBoxResult = MsgBox("Confirma excluir : " & vbNewLine & txtCodigo.Text & " - " & txtDescricao.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Confirmação")
        If vResp <> MsgBoxResult.Yes Then Exit Sub

        Abre_Conexao()
        Using vComando As New MySqlCommand("Delete from " & vTabela & " where Id = @Id", vlADOCom.vADOComLoc)
            vComando.Parameters.AddWithValue("@Id", Val(lblID.Text))
            vComando.ExecuteNonQuery()
        End Using

        ShowAlert("Excluído.", PNAlertType.Success, "")
        Limpa_Tela()
    End Sub

End Class
