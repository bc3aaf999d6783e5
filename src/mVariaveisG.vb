''' <summary>
''' Holds process-wide state read by the other modules: the local, second and web database handles,
''' the current company, version and terminal names, and the shared cPNAuth instance.
''' </summary>
Module mVariaveisG

    Public vgADOComLoc As cBancoDados
    Public vgADOComLoc2 As cBancoDados
    Public vgADOComWeb As cBancoDados
    Public varServidorWebBool As Boolean
    Public vgEmpresaDados As NFeEmitente

    Public vgVersaoNome As String = ""
    Public vgVersaoBuild As String = ""
    Public vgSistemaSubVersao As String = ""
    Public vgNTerminal As String = ""
    Public vgEmpresaCodigo As String = "000001"
    Public vgSitePrefixoBD As String = "#00"  ' #00 - Principal  #01 - Fortaleza   #02 - Sao Jose  #03 - Teresina

    Public vgPNAuth As New cPNAuth
End Module
