Imports System.Windows.Forms
Imports System.Text
Imports System.Runtime.InteropServices

Module mZipWinrar

    Public Enum RarOperations
        OP_EXTRACT = 0
        OP_TEST = 1
        OP_LIST = 2
    End Enum


    ''' <summary>
    ''' Passed ByRef to RAROpenArchive, which writes OpenResult back. Field order and types must
    ''' match the native structure, because VB structures are marshalled with sequential layout.
    ''' </summary>
    Public Structure RAROpenArchiveData
        Public ArcName As String
        Public OpenMode As UInt32
        Public OpenResult As UInt32
        Public CmtBuf As String
        Public CmtBufSize As UInt32
        Public CmtSize As UInt32
        Public CmtState As UInt32
    End Structure

    Public Structure RAROpenArchiveDataEx
        Public ArcName As String
        Public ArcNameW As String
        Public OpenMode As UInt32
        Public OpenResult As UInt32
        Public CmtBuf As String
        Public CmtBufSize As UInt32
        Public CmtSize As UInt32
        Public CmtState As UInt32
        Public Flags As UInt32
        Public Reserved As UInt32
    End Structure

    Public Structure RARHeaderData
        ''' <summary>
        ''' Fixed 260-character buffers held inside the structure, so the native side can write
        ''' archive and entry names into it.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)>
        Public ArcName As String
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=260)>
        Public FileName As String
        Public Flags As Int32
        Public PackSize As Int32
        Public UnpSize As Int32
        Public HostOS As Int32
        Public FileCRC As Int32
        Public FileTime As Int32
        Public UnpVer As Int32
        Public Method As Int32
        Public FileAttr As Int32
        Public CmtBuf As String
        Public CmtBufSize As Int32
        Public CmtSize As Int32
        Public CmtState As Int32
    End Structure

    ''' <summary>
    ''' Return codes of the UnRAR functions. RAR_Descompacta only tests results for zero or
    ''' non-zero.
    ''' </summary>
    Public Const ERAR_END_ARCHIVE As Integer = 10
    Public Const ERAR_NO_MEMORY As Integer = 11
    Public Const ERAR_BAD_DATA As Integer = 12
    Public Const ERAR_BAD_ARCHIVE As Integer = 13
    Public Const ERAR_UNKNOWN_FORMAT As Integer = 14
    Public Const ERAR_EOPEN As Integer = 15
    Public Const ERAR_ECREATE As Integer = 16
    Public Const ERAR_ECLOSE As Integer = 17
    Public Const ERAR_EREAD As Integer = 18
    Public Const ERAR_EWRITE As Integer = 19
    Public Const ERAR_SMALL_BUF As Integer = 20

    ''' <summary>
    ''' RAR_OM_EXTRACT is required for RARProcessFile to unpack; RAR_OM_LIST would only allow
    ''' reading headers.
    ''' </summary>
    Public Const RAR_OM_LIST As Integer = 0
    Public Const RAR_OM_EXTRACT As Integer = 1

    Public Const RAR_SKIP As Integer = 0
    Public Const RAR_TEST As Integer = 1
    Public Const RAR_EXTRACT As Integer = 2

    Public Const RAR_VOL_ASK As Integer = 0
    Public Const RAR_VOL_NOTIFY As Integer = 1

    <DllImport("unrar.dll", EntryPoint:="RAROpenArchive")>
    Public Function RAROpenArchive(ByRef ArchiveData As RAROpenArchiveData) As IntPtr
    End Function

    <DllImport("unrar.dll", EntryPoint:="RARCloseArchive")>
    Public Function RARCloseArchive(ByVal hArcData As IntPtr) As Integer
    End Function

    <DllImport("unrar.dll", EntryPoint:="RARReadHeader")>
    Public Function RARReadHeader(ByVal hArcData As IntPtr, ByRef HeaderData As RARHeaderData) As Integer
    End Function

    <DllImport("unrar.dll", EntryPoint:="RAROpenArchiveEx")>
    Public Function RAROpenArchiveEx(ByRef ArchiveData As RAROpenArchiveDataEx) As IntPtr
    End Function

    <DllImport("unrar.dll", EntryPoint:="RARProcessFile")>
    Public Function RARProcessFile(ByVal hArcData As IntPtr, ByVal Operation As Integer, ByVal DestPath As String, ByVal DestName As String) As Integer
    End Function

    <DllImport("unrar.dll", EntryPoint:="RARGetDllVersion")>
    Public Function RARGetDllVersion() As Integer
    End Function

    Public Declare Ansi Function CharToOem Lib "user32" Alias "CharToOemA" (ByVal lpszSrc As String, ByVal lpszDst As String) As Integer

    ''' <summary>
    ''' Extracts every entry of a RAR archive into varDestino through unrar.dll, adding a trailing
    ''' backslash when it is missing ("C:\x" becomes "C:\x\"). Each header read returning 0 is
    ''' followed by one RAR_EXTRACT call. The loop stops at the first non-zero header result, such
    ''' as end of archive.
    ''' </summary>
    Sub RAR_Descompacta(ByVal strFileName As String, Optional varDestino As String = "C:\")
        If cFormat.Rigth(varDestino, 1) <> "\" Then varDestino = varDestino & "\"
        Dim arcHD As New RAROpenArchiveData
        Dim hd As New RARHeaderData
        'Open RAR file
        Dim hArc As IntPtr
        Dim Result As Integer

        ' The archive name is null-terminated for the native call.
        arcHD.ArcName = strFileName & Chr(0)
        arcHD.OpenMode = RAR_OM_EXTRACT

        arcHD.CmtBuf = Nothing
        Dim CommentBuffer = New StringBuilder()
        hArc = RAROpenArchive(arcHD)

        ' A non-zero OpenResult means the handle cannot be used. The sub returns without calling
        ' RARCloseArchive.
        If arcHD.OpenResult <> 0 Then
            MessageBox.Show("Unable to open the Archieve -2 !!!" & vbCrLf & strFileName)
            Exit Sub
        End If

        While RARReadHeader(hArc, hd) = 0
            Result = RARProcessFile(hArc, RAR_EXTRACT, varDestino, Nothing)
            ' On a failed entry, a message is shown and the archive file is deleted, ignoring
            ' errors. The loop still goes on to the next header, and On Error Resume Next stays
            ' active for the rest of the sub.
            If Result <> 0 Then
                MessageBox.Show("Unable to open the Archieve -3!!!" & vbCrLf & strFileName)
                On Error Resume Next
                Kill(strFileName)
            End If

        End While
        ' The handle is closed once header reading stops; the close result is not checked.
        Result = RARCloseArchive(hArc)

    End Sub

End Module
