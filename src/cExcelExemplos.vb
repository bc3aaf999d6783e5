''' <summary>
''' Holds only an empty parameterless constructor and has no other members.
''' </summary>
Public Class cExcelExemplos

    Public Sub New()

    End Sub

End Class
