''' <summary>
''' Stateless access check that builds a new cAuth per call.
''' </summary>
Public Class cAuthWeb
    Public Shared Function UsuarioAcessoBack(vPUK As String, varNomeTela As String, varCodigoFuncao As String) As Boolean
        Dim vgAuth As New cAuth
        Return vgAuth.Usuario_Acesso(vPUK, varNomeTela, varCodigoFuncao)
    End Function
End Class
