Imports System.Management
Imports System.Net
Imports System.Runtime.InteropServices

''' <summary>
''' Retorna informações do Windows.
''' </summary>
Public Class cWinInfo
    ''' <summary>
    ''' Declared Auto, so the Unicode variant of SetComputerName is bound on Windows; only
    ''' TrocaNomeComputador calls it.
    ''' </summary>
    Private Declare Auto Function SetComputerName Lib "kernel32.dll" (ByVal lpComputerName As String) As Boolean
    ''' <summary>
    ''' Real MemoryTotal do computador em GB
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetMemoryTotal() As String
        Dim vR As Double = (My.Computer.Info.TotalPhysicalMemory)
        ' Bytes to GiB: 8589934592 bytes gives 8.00; Format follows the current culture, so pt-BR
        ' shows "8,00 G".
        vR = vR / 1024 / 1024 / 1024


        Return Format(vR, "0.00") & " G"
    End Function
    ''' <summary>
    ''' Nome do sistema operacional. Por Ex.:  Microsoft Windows 8.1 Pro
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetOSFullName() As String
        Return My.Computer.Info.OSFullName
    End Function
    ''' <summary>
    ''' Resula uma string com a resolução do monitor principal. Por Ex.: 1366x768, 1600x900
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetResolucaoMonitor() As String
        Dim x As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim y As Integer = Screen.PrimaryScreen.Bounds.Height
        Return x & "x" & y
    End Function
    ''' <summary>
    ''' Retorna o Serial Number do drive informado.
    ''' </summary>
    ''' <param name="drive"></param>
    ''' <returns>String</returns>
    Public Shared Function GetDriveSerialNumber(drive As String) As String
        Try
            Dim SerialNumber As String = String.Empty

            ' get the root of the path provided
            Dim DriveLetter As String = System.IO.Path.GetPathRoot(drive)
            ' GetPathRoot gives Nothing only for Nothing input; a relative path gives "", which
            ' matches no disk and ends as an empty serial.
            If DriveLetter Is Nothing Then
                Return SerialNumber 'default to an empty value for the serial number
            End If
            ' take the backslash off the root
            DriveLetter = DriveLetter.Replace("\", "")

            ' store the select statement in a WMI-friendly format
            If (DriveLetter.Length = 1) Then
                ' Win32_LogicalDisk.Name has the "C:" form, e.g. "C:\Temp" gives root "C:\" and
                ' then "C:". A UNC root just loses its backslashes and matches no disk.
                DriveLetter &= ":"
            End If
            Dim oSelect As String = String.Format("SELECT VolumeSerialNumber FROM Win32_LogicalDisk Where Name = '{0}'", DriveLetter)

            ' perform the WMI query, to get the LogicalDisk that matches
            ' the drive letter we found above.
            Using search As New ManagementObjectSearcher(oSelect)
                Using disks As ManagementObjectCollection = search.Get()
                    ' If several disks matched, the last one wins; none leaves the empty string.
                    For Each disk As ManagementObject In disks.Cast(Of ManagementObject)()
                        ' return the serial number
                        SerialNumber = Convert.ToString(disk("VolumeSerialNumber"))
                    Next disk
                End Using
            End Using
            Return SerialNumber
        Catch ex As Exception
            ' A WMI failure also returns empty, so callers cannot tell it apart from a disk
            ' without a serial.
            Return String.Empty
        End Try

    End Function
    ''' <summary>
    ''' Real espaço livre do drive informado. drive Ex.: C, D, E, M
    ''' </summary>
    ''' <param name="drive"></param>
    ''' <returns>String</returns>
    Public Shared Function GetDriveSpace(drive As String) As String
        Dim vR As String

        ' DriveInfo accepts "C", "C:" or "C:\"; an invalid drive name throws here, outside any
        ' Try.
        Dim VarDrive As New IO.DriveInfo(drive)

        If (VarDrive.IsReady) Then
            vR = VarDrive.TotalFreeSpace
        Else
            vR = "--"
            Return vR
        End If

        ' vTB ends at 1024^4 = 1099511627776. Tests are strict, so exactly 1 TiB prints as
        ' "1024.00 G Bytes"; 500000000000 free bytes print "465.66 G Bytes".
        Dim vTB As Long = 1024
        vTB = vTB * 1024
        vTB = vTB * 1024
        vTB = vTB * 1024
        If CDbl(vR) * 1.0# > vTB Then
            vR = Format(CDbl(vR) / vTB, "0.00") & " T Bytes"
        Else
            ' Dividing with / yields a Double assigned back to Long; exact, since every step is a
            ' power of two.
            vTB = vTB / 1024
            If CDbl(vR) * 1.0# > vTB Then
                vR = Format(CDbl(vR) / vTB, "0.00") & " G Bytes"
            Else
                vTB = vTB / 1024
                If CDbl(vR) * 1.0# > vTB Then
                    vR = Format(CDbl(vR) / vTB, "0.00") & " M Bytes"
                Else
                    vTB = vTB / 1024
                    ' Anything up to 1 MiB, including 0, lands here, e.g. "0.00 K Bytes".
                    vR = Format(CDbl(vR) / vTB, "0.00") & " K Bytes"
                End If
            End If
        End If
        Return vR
    End Function
    ''' <summary>
    ''' Mostra versão do Windows e build. Ex.: Microsoft Windows 7 Profissional   V. 6.1.7601   Inst. 20121111224227.000000-180
    ''' </summary>
    ''' <returns>String</returns>
    Public Shared Function GetWindowsVersion() As String
        Dim vR As String = ""
        Dim lstWMI As ManagementObjectSearcher
        lstWMI = New ManagementObjectSearcher("Select * From Win32_OperatingSystem")
        Dim lstMOC As ManagementObjectCollection
        lstMOC = lstWMI.Get()
        Dim lstMO As ManagementObject
        For Each lstMO In lstMOC
            ' Only the last instance is kept. InstallDate stays in raw CIM datetime text.
            ' GetPlacaMaeSerialNumber reads the tail of this string, so changing the layout
            ' changes that ID.
            vR = lstMO("Caption") & "   V." & lstMO("BuildNumber") & "   Inst." & lstMO("InstallDate")
        Next
        Return vR
    End Function
    ''' <summary>
    ''' Mostra a chave de instalação do Windows só funciona em versões Windows 7
    ''' </summary>
    ''' <returns>String</returns>
    Public Shared Function GetWindowsKey() As String
        Dim lstWMI As ManagementObjectSearcher
        lstWMI = New ManagementObjectSearcher("Select * From Win32_OperatingSystem")
        Dim lstMOC As ManagementObjectCollection
        lstMOC = lstWMI.Get()
        Dim lstMO As ManagementObject
        Dim vR As String = ""
        ' The Try covers only the loop; a failing query above is not caught.
        Try
            For Each lstMO In lstMOC
                vR = lstMO("SerialNumber")
            Next
        Catch ex As Exception

        End Try

        Return vR
    End Function
    ''' <summary>
    ''' Retorna o GUID da Placa Mãe
    ''' </summary>
    ''' <returns>String</returns>
    Public Shared Function GetPlacaMaeSerialNumber() As String
        Dim objItem As Object
        Dim objServices As Object
        Dim colItems As Object
        Dim vR As String = ""
        Dim strManufacture As String = ""

        ' Late-bound COM WMI; these member calls resolve at run time.
        objServices = GetObject("WinMgmts:")
        colItems = objServices.InstancesOf("Win32_BaseBoard")

        'Enumera os itens na coleção.
        For Each objItem In colItems
            vR &= ", " & objItem.SerialNumber
            strManufacture = objItem.manufacturer
        Next

        If vR.Length > 0 Then
            ' Drops the leading ", ", so two boards give "A, B".
            vR = vR.Substring(2)
        End If
        'Se vir zeros, então contrói um GUID bem estranho, mas consistente e permanente
        If InStr(vR, "00000") <> 0 Or Trim(vR) = "" Then
            ' The fallback ID joins the manufacturer's ASCII sum with one from the last 28
            ' characters of GetWindowsVersion, mostly the install date. It stays stable until
            ' Windows is reinstalled.
            vR = cFormat.Soma_ASCII(cFormat.ASCII_Puro(strManufacture.Trim))
            vR = vR & "-W" & cFormat.Soma_ASCII_Exp(cFormat.Rigth(GetWindowsVersion, 28))

        End If
        Return vR
    End Function
    ''' <summary>
    ''' Retorna o GUID do Windows 7
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetWindowsInstalCryptography() As Object
        ' "defaultValue" is the missing-value sentinel; a real MachineGuid with that text would
        ' count as absent.
        Dim value As Object = Microsoft.Win32.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Cryptography", "MachineGuid", "defaultValue")
        If value Is Nothing OrElse value.ToString = "defaultValue" Then
            ' A 32-bit process is redirected to WOW6432Node, where MachineGuid is usually absent,
            ' so the 64-bit view is read explicitly.
            Dim x64Reg64 = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry64)
            Dim x64Cv = x64Reg64.OpenSubKey("SOFTWARE\Microsoft\Cryptography", Microsoft.Win32.RegistryKeyPermissionCheck.ReadSubTree)
            If x64Cv Is Nothing Then Return String.Empty   ' sem a chave (fora do Windows), como sem o valor
            value = x64Cv.GetValue("MachineGuid", "defaultValue")
            x64Reg64.Close()
            x64Cv.Close()
            If Not value Is Nothing AndAlso value.ToString <> "defaultValue" Then
                Return value.ToString
            Else
                Return String.Empty
            End If
        Else
            Return value.ToString
        End If
    End Function
    ''' <summary>
    ''' Retorna o ID do CPU.
    ''' </summary>
    ''' <returns>String</returns>
    Public Shared Function GetCpuSerialNumber() As String
        Dim strComputer As String = "."
        Try
            ' Get CPU information
            Dim vR As String
            ' "." means the local machine.
            Dim objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")
            Dim cpus = objWMIService.ExecQuery("Select * from Win32_Processor")

            vR = ""
            For Each cpu In cpus
                vR = vR & ", " & cpu.ProcessorId
            Next

            If vR.Length > 0 Then
                vR = vR.Substring(2)
            End If
            ' Only the last 10 characters of the joined text survive, e.g. "BFEBFBFF000306A9"
            ' becomes "FF000306A9"; with several CPUs only the tail of the last one remains.
            vR = Trim(cFormat.Rigth(vR, 10))
            Return vR
        Catch ex As Exception
            ' Failure returns a fixed marker instead of empty, which callers can compare against.
            Return "999999999"
        End Try

    End Function
    ''' <summary>
    ''' Retorna o IP do Computador
    ''' 
    ''' </summary>
    ''' <returns>String</returns>
    Public Shared Function GetEnderecoIP() As String
        ' Only the first resolved address is used; its order comes from the resolver.
        Dim oHostEntry As Net.IPHostEntry = Net.Dns.GetHostByName(Net.Dns.GetHostName())
        ' Address is the legacy IPv4 value as Long; rebuilding the object yields the dotted text.
        Dim oIP As New Net.IPAddress(oHostEntry.AddressList(0).Address)
        Return oIP.ToString
    End Function
    ''' <summary>
    ''' Muda o Netbiosname do computador
    ''' </summary>
    ''' <param name="varNomeNovo"></param>
    ''' <returns>Se deu certo ou não</returns>
    Public Shared Function TrocaNomeComputador(varNomeNovo As String) As Boolean
        Try
            Dim mgObjPath As New System.Management.ManagementPath()
            mgObjPath.Server = System.Net.Dns.GetHostName()
            mgObjPath.NamespacePath = "root\CIMV2"
            ' Targets this computer's Win32_ComputerSystem instance by its current name.
            mgObjPath.RelativePath = "Win32_Computersystem.Name='" & mgObjPath.Server & "'"

            Dim ManagementObj As New System.Management.ManagementObject(mgObjPath)
            Dim args() As Object = New Object() {varNomeNovo}
            ' The WMI result and any error are discarded; the return value depends only on
            ' SetComputerName below.
            ManagementObj.InvokeMethod("Rename", args)
        Catch ex As Exception

        End Try

        ' SetComputerName stores the new NetBIOS name, which applies only after a restart.
        Dim varR = SetComputerName(varNomeNovo)
        Return varR
    End Function
    ''' <summary>
    ''' Retorna a Netbiosname do computador
    ''' </summary>
    ''' <returns>String</returns>
    Public Shared Function GetNomeComputador() As String
        ' get the machine name (aka host name)
        Return Environment.MachineName
    End Function
    ''' <summary>
    ''' Retorna a Netbiosname do computador a partir do End.IP
    ''' </summary>
    ''' <param name="IP"></param>
    ''' <returns></returns>
    Public Shared Function GetHostNameFromIP(ByRef IP As String) As String
        ' IP is not modified despite ByRef; an unresolvable address throws.
        Dim hostEntry As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(IP)
        Return hostEntry.HostName
    End Function
    ''' <summary>
    ''' Dá o nome da Rede Domain ou Workgroup
    ''' </summary>
    ''' <returns>String</returns>
    Public Shared Function GetNomeRede() As String
        Dim vR As String = ""
        ' Get the object for the local computer
        Dim computerInfo As NetworkInformation = NetworkInformation.LocalComputer

        ' Display the class information
        Console.WriteLine(computerInfo.ToString())

        ' Test the status of the local computer
        If computerInfo.Status = NetworkInformation.JoinStatus.Workgroup Then
            Console.WriteLine("You are part of a workgroup")
            Console.WriteLine(computerInfo.DomainName)
            ' The workgroup and domain branches set vR, so a standalone machine gets
            ' "".
            vR = computerInfo.DomainName
        ElseIf computerInfo.Status = NetworkInformation.JoinStatus.Domain Then
            Console.WriteLine("You are part of a domain")
            Console.WriteLine(computerInfo.DomainName)
            vR = computerInfo.DomainName
        Else
            Console.WriteLine("You are not in a domain or workgroup")
        End If

        Return vR
    End Function
    ''' <summary>
    '''  Retorna o MAC Address do computador
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function GetMACAddress() As String
        Dim mc As New Management.ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As Management.ManagementObjectCollection = mc.GetInstances()
        Dim MacAddress As String = String.Empty
        For Each mo As Management.ManagementObject In moc
            If (MacAddress.Equals(String.Empty)) Then
                ' The first IP-enabled adapter wins; later objects are skipped and not disposed.
                If (CBool(mo("IPEnabled"))) Then MacAddress = mo("MacAddress").ToString()
                mo.Dispose()
            End If
            ' "00:1A:2B:3C:4D:5E" becomes "001A2B3C4D5E"; repeating this on later iterations
            ' changes nothing.
            MacAddress = MacAddress.Replace(":", String.Empty)
        Next
        Return MacAddress
    End Function
    ''' <summary>
    ''' Descrição do CPU E Placa Mãe E Discos E Memórias
    ''' </summary>
    ''' <param name="varShort" >SE retorna apenas nome do CPU?</param>
    ''' <returns>String</returns>
    Public Shared Function GetCpuDescription(varShort As Boolean) As String
        ' Get CPU information
        Dim strComputer As String = "."
        Dim objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & strComputer & "\root\cimv2")
        Dim cpus = objWMIService.ExecQuery("Select * from Win32_Processor")

        Dim vR As String
        vR = ""
        For Each cpu In cpus
            vR = vR & ", " & cpu.Name
        Next

        If vR.Length > 0 Then
            vR = vR.Substring(2)
        End If

        ' The full form appends board maker, each disk's Model and Signature, and each memory
        ' module's Capacity and Speed.
        If varShort = False Then
            ' Get Device information
            cpus = objWMIService.ExecQuery("Select * from Win32_BaseBoard")
            For Each cpu In cpus
                vR = vR & ", " & cpu.Manufacturer
            Next

            ' Get Drive information
            cpus = objWMIService.ExecQuery("Select * from Win32_DiskDrive")
            For Each cpu In cpus
                vR = vR & ", " & cpu.Model & ", " & cpu.Signature
            Next

            ' Get Memory information
            cpus = objWMIService.ExecQuery("Select * from Win32_PhysicalMemory")
            For Each cpu In cpus
                vR = vR & ", Mem." & cpu.Capacity & " / " & cpu.Speed
            Next
        End If
        Return vR
    End Function
    ''' <summary>
    ''' Mata um processo do SO
    ''' </summary>
    ''' <param name="varProcesso"></param>
    ''' <returns></returns>
    Public Shared Function Processo_Kill(varProcesso As String) As Boolean
        ' The target is lowercased and compared with ProcessName lowercased (no ".exe"), and
        ' window titles are lowercased first.
        varProcesso = varProcesso.ToLower

        For Each prog As Process In Process.GetProcesses
            Dim P1 As String
            ' Evitando erros de acentuação. Alguns processos devem possuir nome com acentos.
            ' Não obtive sucesso com o kernel32.dll. ele atribui caracteres estranhos no lugar de acentos.
            P1 = prog.ProcessName.ToLower
            If P1 = varProcesso Then
                Dim processAGerenciar As Process = Process.GetProcessById(prog.Id)
                processAGerenciar.Kill()
                ' Stops after the first match, so only one process is ended per call.
                Return True
            End If
            Dim P2 As String
            If prog.MainWindowTitle <> "" Then
                P2 = prog.MainWindowTitle.ToLower
                Dim I2 As Integer = prog.Id
                If P2 = varProcesso Then
                    Dim processAGerenciar As Process = Process.GetProcessById(prog.Id)
                    processAGerenciar.Kill()
                    Return True
                End If
            End If

        Next
        Return False
    End Function

End Class
