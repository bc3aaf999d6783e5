''' <summary>
''' Program entry point. It enables visual styles and requests per-monitor DPI awareness. It then
''' downloads the config file and any support DLLs missing beside the executable. Next it runs the
''' splash form as the message loop, and disposes the two global database connections after that
''' loop ends.
''' </summary>
Module app
    Private Declare Function SetProcessDpiAwareness Lib "Shcore.dll" (ByVal PROCESS_DPI_AWARENESS As Integer) As Integer

    Private Enum DpiAwareness As Integer
        None = 0
        SystemAware = 1
        PerMonitorAware = 2
    End Enum

    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Try
            ' The call is best-effort, and any failure leaves the process with default DPI
            ' behavior.
            SetProcessDpiAwareness(DpiAwareness.PerMonitorAware)
        Catch ex As Exception   ' Shcore.dll existe só no Windows 8.1 ou superior
        End Try

        'Verifica DLLs => Tive que colocar a verificação aqui pois o SolviVo.exe perde a sua referência aqui!
        Dim vArq = ""
        Dim oDown As New cDown
        Dim vAppName As String = Application.ProductName
        ' Each file is downloaded only when absent, so existing copies are never refreshed. All
        ' downloads finish before the splash form starts.
        If Not cFile.Exists(App_Path() & "/" & vAppName & ".exe.config") Then
            vArq = "https://downloads.example/Downs/App/" & vAppName & ".exe.txt"
            oDown.Web_Down(vArq, App_Path() & "/SolviVo.exe.config", Nothing)
        End If
        If Not cFile.Exists(App_Path() & "/unrar.dll") Then
            vArq = "https://downloads.example/Downs/DLLs/unrar.dll"
            oDown.Web_Down(vArq, App_Path() & "/unrar.dll", Nothing)
        End If
        If Not cFile.Exists(App_Path() & "/Newtonsoft.Json.dll") Then
            vArq = "https://downloads.example/Downs/DLLs/Newtonsoft.Json.dll"
            oDown.Web_Down(vArq, App_Path() & "/Newtonsoft.Json.dll", Nothing)
        End If
        If Not cFile.Exists(App_Path() & "/FontAwesome.Sharp.dll") Then
            vArq = "https://downloads.example/Downs/DLLs/FontAwesome.Sharp.dll"
            oDown.Web_Down(vArq, App_Path() & "/FontAwesome.Sharp.dll", Nothing)
        End If
        oDown = Nothing

        ' Unhandled exceptions on the UI thread are shown in a critical message box instead of the
        ' default exception dialog.
        AddHandler Application.ThreadException, Sub(sender, e) MsgBox(e.Exception.Message, MsgBoxStyle.Critical, "Erro")
        Application.Run(New fSplash())

        ' Application.Run returns only when the splash loop ends. Each shared connection is
        ' checked first because it may never have been created.
        If Not IsNothing(mVariaveisG.vgADOComLoc) Then mVariaveisG.vgADOComLoc.Dispose()
        If Not IsNothing(mVariaveisG.vgADOComWeb) Then mVariaveisG.vgADOComWeb.Dispose()

    End Sub

End Module
