''' <summary>
''' Situação de rede do computador (domínio ou grupo de trabalho), usada por cWinInfo.GetNomeRede.
''' Fora do Windows não há ingresso em domínio: o computador está num grupo de trabalho, cujo nome
''' é o domínio DNS da máquina (ou "WORKGROUP").
''' </summary>
Public Class NetworkInformation

    Public Enum JoinStatus
        Unknown = 0
        Unjoined = 1
        Workgroup = 2
        Domain = 3
    End Enum

    Public ReadOnly Property Status As JoinStatus
    Public ReadOnly Property DomainName As String
    Public ReadOnly Property ComputerName As String

    Private Sub New(ByVal varStatus As JoinStatus, ByVal varDomainName As String, ByVal varComputerName As String)
        Status = varStatus
        DomainName = varDomainName
        ComputerName = varComputerName
    End Sub

    Public Shared ReadOnly Property LocalComputer As NetworkInformation
        Get
            Dim vDominio As String = ""
            Try
                vDominio = Global.System.Net.NetworkInformation.IPGlobalProperties.GetIPGlobalProperties().DomainName
            Catch ex As Exception
            End Try
            If String.IsNullOrEmpty(vDominio) OrElse vDominio = "(none)" Then vDominio = "WORKGROUP"
            Return New NetworkInformation(JoinStatus.Workgroup, vDominio, Environment.MachineName)
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return ComputerName & " - " & Status.ToString & " " & DomainName
    End Function

End Class
