''' <summary>
''' Respostas de cUpdate.ExisteUpdate/UpdateEXE. Nao (nada a fazer) é 0; Alerta é maior que zero,
''' pois mSistema.Verifica_AtualizaoEXE mostra vMensagem quando o retorno passa de zero.
''' </summary>
Public Enum ConstMsgBox
    Nao = 0
    Sim = 1
    Alerta = 2
End Enum
