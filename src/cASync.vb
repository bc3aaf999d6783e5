Imports System.Runtime.CompilerServices
Imports System.Threading
Imports System.Threading.Tasks

Public Class cASync
    ''' <summary>
    ''' Lifecycle of RunASync: SemProcesso from construction, Processando while the delegate runs,
    ''' Finalizado once it returns.
    ''' </summary>
    Enum Processando As Integer
        SemProcesso = 0
        Processando = 1
        Finalizado = 9
    End Enum
    Public vProcessando As Processando
    Public Resultado As Object

    ''' <summary>
    ''' Uses the default thread-pool scheduler, so the async delegate starts on a pool thread rather
    ''' than the caller's synchronization context. Blocking on it then avoids continuations queued
    ''' to a busy UI thread.
    ''' </summary>
    Private Shared ReadOnly _TaskFactory As New TaskFactory(CancellationToken.None,
                                                            TaskCreationOptions.None,
                                                            TaskContinuationOptions.None,
                                                            TaskScheduler.Default)

    Public Sub New()
        vProcessando = Processando.SemProcesso
    End Sub

    Private Sub ExemploUSo()
    End Sub
    Public Shared Function RunSync(Of RT)(ByVal fFunction As Func(Of Task(Of RT)),
                                          Optional ByVal vToken As CancellationToken = Nothing) As RT
        ' StartNew yields a Task(Of Task(Of RT)). Unwrap flattens it, and GetAwaiter().GetResult()
        ' blocks and rethrows the original exception rather than an AggregateException.
        Return _TaskFactory.StartNew(fFunction, vToken).Unwrap().GetAwaiter().GetResult()
    End Function

    Public Shared Sub RunSync(ByVal fFunction As Func(Of Task),
                              Optional ByVal vToken As CancellationToken = Nothing)
        _TaskFactory.StartNew(fFunction, vToken).Unwrap().GetAwaiter().GetResult()
    End Sub

    <DebuggerStepThrough()>
    Public Async Function RunASync(Of T)(funcao As Func(Of T)) As Task(Of T)
        vProcessando = Processando.Processando
        ' If funcao throws, the await rethrows, vProcessando stays Processando and Resultado keeps
        ' its old value.
        Dim vRetorno As T = Await Task.Run(Function() funcao())
        vProcessando = Processando.Finalizado
        Resultado = vRetorno
        Return vRetorno
    End Function

End Class
