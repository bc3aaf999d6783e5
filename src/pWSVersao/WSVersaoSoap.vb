Option Strict On
Option Explicit On

Namespace pWSVersao

    ''' <summary>
    ''' Contrato do serviço de versões (SOAP, namespace tempuri.org) que WSVersaoSoapClient consome.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="pWSVersao.WSVersaoSoap")>
    Public Interface WSVersaoSoap

        ''' <summary>
        ''' ReplyAction "*" lets the client accept a reply with any action header; each operation
        ''' here declares it the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/VersaoExe", ReplyAction:="*")>
        Function VersaoExe(ByVal SistemaNome As String) As String

        ''' <summary>
        ''' This shares VersaoExe's Action, so WCF treats the two as one operation. The Task form
        ''' sends the same SOAP message and completes when the reply arrives, without holding the
        ''' caller's thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/VersaoExe", ReplyAction:="*")>
        Function VersaoExeAsync(ByVal SistemaNome As String) As System.Threading.Tasks.Task(Of String)

        ''' <summary>
        ''' Every argument and the reply are plain strings, so the contract checks nothing about
        ''' what they hold.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Login", ReplyAction:="*")>
        Function Login(ByVal CNPJ As String, ByVal NTerminal As String, ByVal UsuarioLogin As String, ByVal SistemaNome As String, ByVal SistemaVersao As String, ByVal ChaveCripto As String, ByVal vTexto As String) As String

        ''' <summary>
        ''' This is the Task form of Login on the same Action, paired with it as VersaoExeAsync is
        ''' with VersaoExe.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Login", ReplyAction:="*")>
        Function LoginAsync(ByVal CNPJ As String, ByVal NTerminal As String, ByVal UsuarioLogin As String, ByVal SistemaNome As String, ByVal SistemaVersao As String, ByVal ChaveCripto As String, ByVal vTexto As String) As System.Threading.Tasks.Task(Of String)

    End Interface

End Namespace
