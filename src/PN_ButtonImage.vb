''' <summary>
''' Estilo de imagem de um PN_BtnFA (PN_Style), usado pelos designers.
''' </summary>
Public Enum PN_ButtonImage
    None = 0
End Enum
