' Defines a SOAP client for a version service that returns a version string for a system name and
' performs a login, giving back the service's string reply. It derives from ClientBase over the
' WSVersaoSoap contract, so each method only passes its arguments to the base Channel, which sends
' the call to the endpoint. The constructors choose that endpoint, either from a named
' configuration entry, optionally with the address overridden, or from a binding and address given
' in code. Each operation has a blocking form and an Async form that returns a Task.
Option Strict On
Option Explicit On


Namespace pWSVersao
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class WSVersaoSoapClient
        Inherits System.ServiceModel.ClientBase(Of SolviVo.pWSVersao.WSVersaoSoap)
        Implements SolviVo.pWSVersao.WSVersaoSoap
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the one in the named configuration entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, since both the binding and the address are given here.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function VersaoExe(ByVal SistemaNome As String) As String Implements SolviVo.pWSVersao.WSVersaoSoap.VersaoExe
            ' Channel is created on first use, and a service fault or transport failure surfaces
            ' here as an exception.
            Return MyBase.Channel.VersaoExe(SistemaNome)
        End Function
        
        Public Function VersaoExeAsync(ByVal SistemaNome As String) As System.Threading.Tasks.Task(Of String) Implements SolviVo.pWSVersao.WSVersaoSoap.VersaoExeAsync
            ' Returns the pending task without blocking; awaiting it gives the same string as
            ' VersaoExe.
            Return MyBase.Channel.VersaoExeAsync(SistemaNome)
        End Function
        
        Public Function Login(ByVal CNPJ As String, ByVal NTerminal As String, ByVal UsuarioLogin As String, ByVal SistemaNome As String, ByVal SistemaVersao As String, ByVal ChaveCripto As String, ByVal vTexto As String) As String Implements SolviVo.pWSVersao.WSVersaoSoap.Login
            ' All seven strings go to the contract's Login in this order, and the reply is
            ' returned unchanged.
            Return MyBase.Channel.Login(CNPJ, NTerminal, UsuarioLogin, SistemaNome, SistemaVersao, ChaveCripto, vTexto)
        End Function
        
        Public Function LoginAsync(ByVal CNPJ As String, ByVal NTerminal As String, ByVal UsuarioLogin As String, ByVal SistemaNome As String, ByVal SistemaVersao As String, ByVal ChaveCripto As String, ByVal vTexto As String) As System.Threading.Tasks.Task(Of String) Implements SolviVo.pWSVersao.WSVersaoSoap.LoginAsync
            ' Returns the task without waiting; its result is the same reply Login returns.
            Return MyBase.Channel.LoginAsync(CNPJ, NTerminal, UsuarioLogin, SistemaNome, SistemaVersao, ChaveCripto, vTexto)
        End Function
    End Class
End Namespace
