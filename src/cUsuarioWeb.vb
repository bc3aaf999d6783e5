''' <summary>
''' Holds a web user's Id, e-mail, name, SenhaPUK and login flag, copied from a cUsuario when one is
''' passed to New; each instance also creates its own cPNAuth.
''' </summary>
Public Class cUsuarioWeb
    Public Id As String = ""
    Public Email As String = ""
    Public Nome As String = ""
    Public SenhaPUK As String = ""
    Public Logado As Boolean = False
    Public vcPNAuth As New cPNAuth

    Public Sub New(Optional ByVal varUsuario As cUsuario = Nothing)
        If Not IsNothing(varUsuario) Then
            Id = varUsuario.Id
            Email = varUsuario.Email
            Nome = varUsuario.Nome
            SenhaPUK = varUsuario.SenhaPUK
            Logado = varUsuario.Logado
        End If
    End Sub

End Class
