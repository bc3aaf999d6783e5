''' <summary>
''' Body page of the stock sector, docked in fPrincipal.pnlBody by btnMEstoque while ml_Estoque
''' holds the side menu.
''' </summary>
Public Class fBodyEstoque

End Class
