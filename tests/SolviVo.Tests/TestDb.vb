Imports MySql.Data.MySqlClient

''' <summary>
''' What fSplash sets up, through the program's own code: the globals, vgADOComLoc opened by
''' cBancoDados.OpenBD from the Veltatia.ini beside SolviVo.exe, the company and terminal, and the
''' administrator logged on through cUsuario.LoginCodigo. Tests call Inicia() first.
''' </summary>
Public Module TestDb
    Public Const AdminCodigo As String = "001"
    Public Const AdminSenha As String = "admin"

    Public Sub Inicia()
        If Not IsNothing(vgADOComLoc) AndAlso Not IsNothing(vgEmpresaDados) AndAlso
           Not IsNothing(MUsuarios.vgUsuario) AndAlso MUsuarios.vgUsuario.Id <> "" Then Return

        vgVersaoNome = "SolviVo"
        vgVersaoBuild = GetType(cBancoDados).Assembly.GetName.Version.ToString
        vgSistemaSubVersao = "PI2"
        varServidorWebBool = False

        vgADOComLoc = New cBancoDados(CType(Nothing, MySqlConnection))
        If Not vgADOComLoc.OpenBD("") Then Throw New InvalidOperationException("Banco de dados: " & vgADOComLoc.vMessage)
        vgADOComLoc2 = New cBancoDados(vgADOComLoc)

        Empresa_Dados2()
        PNNumeroTerminal(False)

        MUsuarios.vgUsuario = cUsuario.LoginCodigo(AdminCodigo, AdminSenha, vgADOComLoc)
        If IsNothing(MUsuarios.vgUsuario) Then Throw New InvalidOperationException("Logon do administrador falhou")
    End Sub

    ''' <summary>Rows of a query whose values go as parameters @p0, @p1, ...</summary>
    Public Function Le(vSql As String, ParamArray vValores() As Object) As DataTable
        Dim vCmd As New MySqlCommand(vSql, vgADOComLoc.vADOComLoc)
        For i = 0 To vValores.Length - 1
            vCmd.Parameters.AddWithValue("@p" & i, vValores(i))
        Next
        Dim vTabela As New DataTable
        Using vAdapter As New MySqlDataAdapter(vCmd)
            vAdapter.Fill(vTabela)
        End Using
        Return vTabela
    End Function

    ' What the user does in a PN_Text: types the text and presses Enter.
    Public Sub Digita(vCampo As PN_Text, vTexto As String)
        Dim vCaixa As TextBox = vCampo.Controls.OfType(Of TextBox).First
        vCaixa.Text = vTexto
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(vCaixa, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' What the user does in a grid cell: types the value and leaves the cell.
    Public Sub DigitaCelula(vGrade As DataGridView, vLinha As Integer, vColuna As String, vTexto As String)
        vGrade.CurrentCell = vGrade.Rows(vLinha).Cells(vColuna)
        vGrade.BeginEdit(True)
        vGrade.EditingControl.Text = vTexto
        vGrade.EndEdit()
        Application.DoEvents()
    End Sub

    ' Starts the CEP stand-in placed beside the program (WSPN.ini points the look-up at it).
    Public Sub CepLocal()
        If Responde("127.0.0.1", 8095) Then Return
        Process.Start(New ProcessStartInfo("mono", """" & Funcoes.App_Path() & "/CepLocal/CepLocal.exe"" 8095") With {.UseShellExecute = False})
        For i = 1 To 50
            If Responde("127.0.0.1", 8095) Then Return
            Threading.Thread.Sleep(100)
        Next
    End Sub
    ' Whether a stand-in answers at vHost:vPorta.
    Public Function Responde(vHost As String, vPorta As Integer) As Boolean
        Try
            Using vTcp As New Net.Sockets.TcpClient(vHost, vPorta)
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Answers the message boxes that open while a job runs (the confirmations the code asks).
    ''' </summary>
    Public Class Resposta
        Implements IDisposable
        Private WithEvents vTimer As New Timer With {.Interval = 100}
        Private ReadOnly vResp As DialogResult
        Public Sub New(vResposta As DialogResult)
            vResp = vResposta
            vTimer.Start()
        End Sub
        Private Sub vTimer_Tick(sender As Object, e As EventArgs) Handles vTimer.Tick
            For Each vF As Form In Application.OpenForms.Cast(Of Form).ToList
                If vF.GetType.Name.Contains("MessageBox") Then vF.DialogResult = vResp
            Next
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            vTimer.Stop()
            vTimer.Dispose()
        End Sub
    End Class
End Module
