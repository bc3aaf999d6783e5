''' <summary>
''' Resultado da procura de um registro (cBancoDados.FindRow): linha nova, linha existente ou erro.
''' </summary>
Public Enum vRowRet
    Novo = 0
    Existe = 1
    Erro = 2
End Enum
