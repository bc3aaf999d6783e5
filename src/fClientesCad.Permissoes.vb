' Keeps four shared Boolean flags in a private nested class, each starting False.
Imports MySql.Data.MySqlClient
Imports SolviVo.Estruturas

Partial Public Class fClientesCad
    Inherits System.Windows.Forms.Form

    Private Class cPermissoes
        ''' <summary>
        ''' Being Shared, each flag holds one value for every fClientesCad instance rather than one
        ''' per form.
        ''' </summary>
        Public Shared Incluir As Boolean = False
        Public Shared Ativo As Boolean = False
        Public Shared DadosBasicos As Boolean = False
        Public Shared Credito As Boolean = False
    End Class
End Class
