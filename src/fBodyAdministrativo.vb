Imports MySql.Data.MySqlClient

''' <summary>
''' Body page of the administrative sector, docked in fPrincipal.pnlBody by the Adm button and by
''' fBodySetores.btnAdministrativo: the company, this month's sales goal, the open tasks and the
''' active users.
''' </summary>
Public Class fBodyAdministrativo

    Dim vlADOCom As cBancoDados

    ''' <summary>
    ''' The page is docked in pnlBody, not a top-level window, so it is never activated: it loads
    ''' its figures when it is first shown.
    ''' </summary>
    Private Sub fMe_Load(sender As Object, e As EventArgs) Handles Me.Load
        Atualiza_Geral()
    End Sub

    Private Sub btnAtualizar_Click(sender As Object, e As EventArgs) Handles btnAtualizar.Click
        Atualiza_Geral()
    End Sub

    Public Sub Atualiza_Geral()
        If varServidorWebBool Then
            vlADOCom = vgADOComWeb
        Else
            vlADOCom = vgADOComLoc
        End If
        If Not vlADOCom.OpenBD("") Then Exit Sub

        lblEmpresa.Text = vgEmpresaDados.NomeFantasia & "   " & vgEmpresaDados.CNPJ

        lblValorMeta.Text = Format(CDbl("0" & Consulta_Valor("Select Valor from vendametageral Where Data = @Data",
                                                            New Date(Date.Now.Year, Date.Now.Month, 1))), "#,##0.00")
        lblQtdTarefas.Text = Consulta_Valor("Select count(*) from tarefa_cartao Where Fase = 'Aberta' or Fase = 'Negociação'", Nothing)
        lblQtdUsuarios.Text = Consulta_Valor("Select count(*) from usuarios Where Ativo = '1'", Nothing)
    End Sub

    Private Function Consulta_Valor(varSql As String, varData As Object) As String
        Try
            Dim varCom As New MySqlCommand(varSql, vlADOCom.vADOComLoc)
            If Not IsNothing(varData) Then varCom.Parameters.AddWithValue("@Data", varData)
            Dim varRet = varCom.ExecuteScalar()
            If IsNothing(varRet) OrElse IsDBNull(varRet) Then Return ""
            Return varRet.ToString
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
