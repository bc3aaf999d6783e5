''' <summary>
''' O usuário que entrou no sistema (preenchido no logon). Antes do logon é um cUsuario vazio.
''' </summary>
Public Module MUsuarios
    Public vgUsuario As New cUsuario
End Module
