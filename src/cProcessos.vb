' Static helpers over System.Diagnostics.Process for finding, killing, listing and starting
' operating system processes, matching either the process name or the main window title. A private
' Win32 wrapper reads a window's title text. ProcuraID and DesligaKill each stop at the first
' match, in the order the system lists processes.
Imports System.Text
Imports System.Diagnostics

Public Class cProcessos

    Private Declare Auto Function GetWindowTextLength Lib "user32.dll" Alias "GetWindowTextLength" ( _
                ByVal handle As IntPtr) As Integer
    '-> To get the name of a window (the application name you see in the title bar), call GetWindowText :

    Private Declare Auto Function GetWindowText Lib "user32.dll" Alias "GetWindowText" ( _
                ByVal handle As IntPtr, ByVal text As StringBuilder, _
                ByVal capacity As Integer) As Integer

    ''' <summary>
    ''' Returns the id of the first process whose name, or failing that whose main window title,
    ''' contains varProcesso ignoring case; it returns -1 when none does. It is a substring test, so
    ''' note finds a process named notepad.
    ''' </summary>
    Public Shared Function ProcuraID(ByVal varProcesso As String) As Integer
        varProcesso = varProcesso.ToLower

        Dim processes() As Process = Process.GetProcesses()

        For Each xProc As Process In processes
            ' A process that ends while the list is read is skipped.
            Try
                Dim xNome As String = xProc.ProcessName
                If InStr(Trim(xNome).ToLower, varProcesso) Then
                    Return xProc.Id
                Else
                    If xProc.MainWindowTitle <> "" Then        'procurando por label tamb
                        xNome = xProc.MainWindowTitle
                        Dim xID As Integer = xProc.Id

                        If InStr(Trim(xNome).ToLower, varProcesso) Then
                            Return xProc.Id
                        End If
                    Else

                    End If
                End If
            Catch ex As InvalidOperationException
            End Try

        Next

        Return -1
    End Function

    ''' <summary>
    ''' Kills the process with this id. Any failure, such as an id no longer running or access being
    ''' refused, returns False instead of throwing.
    ''' </summary>
    Public Shared Function DesligaKill(ByVal varProcesso As Integer) As Boolean
        Try
            Dim xProc As Process = Process.GetProcessById(varProcesso)
            xProc.Kill()
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Exact match, unlike ProcuraID. Process names and window titles are lowered before comparing.
    ''' Only the first match is killed. Exceptions from Kill are not caught here.
    ''' </summary>
    Public Shared Function DesligaKill(ByVal varProcesso As String) As Boolean
        varProcesso = varProcesso.ToLower

        Dim processes() As Process = Process.GetProcesses()

        For Each xProc As Process In processes
            Dim xNome As String = xProc.ProcessName.ToLower
            If xNome = varProcesso Then
                Dim xProc2 As Process = Process.GetProcessById(xProc.Id)
                xProc2.Kill()
                Return True
            Else
                If xProc.MainWindowTitle <> "" Then        'procurando por label tamb
                    xNome = xProc.MainWindowTitle.ToLower
                    Dim xID As Integer = xProc.Id

                    If xNome = varProcesso Then
                        Dim xProc2 As Process = Process.GetProcessById(xProc.Id)
                        xProc2.Kill()
                        Return True
                    End If
                End If
            End If

        Next

        Return False
    End Function

    ''' <summary>
    ''' Writes one line per running process, as id ; name ; window title, to Processo.txt in the
    ''' application folder through cFile.GravaTXT, e.g. 1234 ; notepad ; Untitled - Notepad.
    ''' </summary>
    Public Shared Sub ProcessosTXT()

        Dim processes() As Process = Process.GetProcesses()

        For Each xProc As Process In processes
            Dim xNome As String = xProc.ProcessName
            Dim varLinha As String = xProc.Id & " ; " & xNome & " ; " & xProc.MainWindowTitle
            cFile.GravaTXT(Funcoes.App_Path & "/Processo.txt", varLinha, False, False)
        Next

    End Sub

    ''' <summary>
    ''' Starts varEXE with varDiretorio as working directory and returns True once the start call
    ''' did not throw. It does not wait for the program or check its outcome.
    ''' </summary>
    Public Shared Function Executa(ByVal varEXE As String, ByVal varDiretorio As String) As Boolean
        Dim pinfo As New ProcessStartInfo()

        pinfo.FileName = varEXE
        pinfo.WorkingDirectory = varDiretorio

        Try
            Dim processo As Process = Process.Start(pinfo)
            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns the current process name.
    ''' </summary>
    Public Shared Function GetNomeProcessoAtual() As String
        Return Process.GetCurrentProcess.ProcessName
    End Function

    ''' <summary>
    ''' Returns Nothing when the window has no title text (length 0). Otherwise the buffer is sized
    ''' Length + 1 to leave room for the terminating null that GetWindowText writes.
    ''' </summary>
    Private Shared Function GetWindowName(ByVal handle As IntPtr) As String
        Dim Length As Integer = GetWindowTextLength(handle)
        If Length <= 0 Then Return Nothing

        Dim text As StringBuilder = New StringBuilder(Length + 1)
        GetWindowText(handle, text, text.Capacity)

        Return text.ToString
    End Function

End Class
