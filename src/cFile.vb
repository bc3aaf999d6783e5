''' <summary>
''' Static helpers for files and folders: appending and reading text, binary and Base64 I/O, folder
''' listing and recursive search, deletion, copy and move. GravaTXT resolves a path against
''' Funcoes.App_Path unless it has a drive colon, a UNC prefix or a leading "/", and AddLogArqTXT
''' passes it dated log names under the Logs folder. MKDirSub is the shared folder creator. It is
''' called by AddLogArqTXT and MoveDirectory, and by the writers when their create-folder flag is
''' set, and it accepts a file path. Most writers return False instead of raising, while ReadLines,
''' ReadBinario, DirList and CopyDirectory let library exceptions through.
''' </summary>
Public Class cFile

    ''' <summary>
    ''' Appends one line plus CRLF to a text file, creating the file if it is missing, and returns
    ''' False instead of raising when opening or writing fails. With varOutput the old file is
    ''' deleted first, so the line becomes the whole content.
    ''' </summary>
    Public Shared Function GravaTXT(ByVal varArquivoTXT As String,
                                    ByVal varLinhaTXT As String,
                                    Optional ByVal varOutput As Boolean = False,
                                    Optional ByVal varCriarPasta As Boolean = False) As Boolean
        Dim vArquivoTXT As String
        Dim vReader As IO.StreamWriter = Nothing

        ' "\\" here is two literal backslashes, a UNC prefix. A path with neither that, a drive
        ' colon nor a leading "/" (a full path here) is taken as relative to App_Path, including one
        ' with single backslashes like "Logs\a.txt".
        If InStr(varArquivoTXT, "\\") = 0 And InStr(varArquivoTXT, ":") = 0 And Left(varArquivoTXT, 1) <> "/" Then
            vArquivoTXT = Funcoes.App_Path() & "\" & varArquivoTXT
        Else
            vArquivoTXT = varArquivoTXT
        End If

        ' MKDirSub receives the file path itself; the file name is not made a folder because a
        ' path level containing a dot is skipped there.
        If varCriarPasta Then MKDirSub(vArquivoTXT)

        If varOutput And Exists(vArquivoTXT) Then Apaga_Arquivo(vArquivoTXT)

        Try
            vReader = IO.File.AppendText(vArquivoTXT)
            vReader.Write(varLinhaTXT & vbCrLf)
            vReader.Flush()
            vReader.Close()
            Return True
        Catch ex As Exception
            ' The inner Try keeps a failing Close during cleanup from turning the False result
            ' into an exception.
            Try
                If vReader IsNot Nothing Then vReader.Close()
            Catch
            End Try
            Return False
        End Try

    End Function

    Public Shared Function Procura_LinhaTXT(ByVal vArquivoTXT As String,
                                            ByVal varSearch As String,
                                            Optional ByVal varPos As Integer = -1) As String
        Dim vRetorno As String = ""

        If Not IO.File.Exists(vArquivoTXT) Then Return ""

        Dim lines As String() = IO.File.ReadAllLines(vArquivoTXT)

        Dim vPos As Integer = -1
        For vCont As Integer = 0 To lines.Count - 1

            If lines(vCont).Contains(varSearch) Then
                vRetorno = lines(vCont)
                vPos += 1
                If varPos = vPos Then Exit For
            End If

        Next

        Return vRetorno

    End Function

    ''' <summary>
    ''' Grava um arquivo de log na pasta logs
    ''' </summary>
    ''' <param name="varLog">Log a ser gravado</param>
    ''' <param name="varNomeArqLog">Nome para o arquivo</param>
    Public Shared Sub AddLogArqTXT(ByVal varLog As String, Optional ByVal varNomeArqLog As String = "")
        '/Se direitório não existir será criado nesta função
        MKDirSub(Funcoes.App_Path() & "\Logs\")

        If Not varNomeArqLog.Contains(":") Then '->Se já não estiver sendo informado o caminho completo na variável de arq...
            If Not varNomeArqLog = "" Then varNomeArqLog &= "-" '->Caso o nome não esteja vazio, é inserido um tracinho para separar o nome do arquivo e a data...
        End If

        ' Example: varNomeArqLog "Erro" gives App_Path\Logs\Log-Erro- plus the yyyyMMdd date and
        ' ".TXT", so there is one file per day per name; an empty name gives Log- plus the date.
        Dim vArqLog As String = Funcoes.App_Path() & "\Logs\Log-" & varNomeArqLog & Format(DateTime.Now, "yyyyMMdd") & ".TXT"
        ' A name containing a colon is used as the full log path, and the dated name built above
        ' is dropped.
        If varNomeArqLog.Contains(":") Then vArqLog = varNomeArqLog

        ' Always appends (varOutput False), and each entry starts with the current date-time in
        ' its default string form.
        cFile.GravaTXT(vArqLog, DateTime.Now & " - " & varLog, False, False)

    End Sub

    ''' <summary>
    ''' Returns Nothing rather than raising when the file cannot be read; without an encoding
    ''' argument, Encoding.Default is used.
    ''' </summary>
    Public Shared Function ReadAll(ByVal varArquivoTXT As String, Optional ByVal varEncoding As System.Text.Encoding = Nothing) As String
        Dim vRetorno As String = Nothing

        Try
            If IsNothing(varEncoding) Then varEncoding = System.Text.Encoding.Default
            vRetorno = IO.File.ReadAllText(varArquivoTXT, varEncoding)
        Catch ex As Exception
        End Try

        Return vRetorno

    End Function

    Public Shared Function RenameFile(ByVal varArquivoO As String,
                                      ByVal varArquivoD As String) As Boolean
        Try
            Rename(varArquivoO, varArquivoD)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function FileInfo(ByVal varArquivo As String) As IO.FileInfo
        Return New IO.FileInfo(varArquivo)
    End Function

    Public Shared Function DirInfo(ByVal varPasta As String) As IO.DirectoryInfo
        Return New IO.DirectoryInfo(varPasta)
    End Function

    Public Enum TipoRet
        FileName
        FileFullName
        Directory
        DirectoryFullName
    End Enum

    ''' <summary>
    ''' varArquivo is the GetFiles search pattern for the two file modes and is ignored when listing
    ''' subfolders; only the immediate level of varPath is read.
    ''' </summary>
    Public Shared Function DirList(ByVal varPath As String, ByVal varArquivo As String, ByVal vTipoRet As TipoRet) As List(Of String)
        Dim varDirInfoList As New List(Of String)

        Dim varDirInfo As New IO.DirectoryInfo(varPath)

        If vTipoRet = TipoRet.Directory Or vTipoRet = TipoRet.DirectoryFullName Then
            For Each varArq In varDirInfo.GetDirectories()
                If vTipoRet = TipoRet.Directory Then
                    varDirInfoList.Add(varArq.Name)
                End If
                If vTipoRet = TipoRet.DirectoryFullName Then
                    varDirInfoList.Add(varArq.FullName)
                End If
            Next
        Else
            For Each varArq In varDirInfo.GetFiles(varArquivo)
                If vTipoRet = TipoRet.FileName Then
                    varDirInfoList.Add(varArq.Name)
                End If
                If vTipoRet = TipoRet.FileFullName Then
                    varDirInfoList.Add(varArq.FullName)
                End If
            Next
        End If

        Return varDirInfoList

    End Function

    Public Shared Function ReadLines(ByVal varArquivoTXT As String, Optional ByVal varEncoding As System.Text.Encoding = Nothing) As List(Of String)
        Dim varLinhas As New List(Of String)

        ' File.ReadLines is lazy, so copying into the list here reads the whole file and releases
        ' it before returning.
        For Each line In If(varEncoding Is Nothing, IO.File.ReadLines(varArquivoTXT), IO.File.ReadLines(varArquivoTXT, varEncoding))
            varLinhas.Add(line)
        Next

        Return varLinhas
    End Function

    Public Shared Function ReadBinario(ByVal varPath As String) As Byte()
        Return IO.File.ReadAllBytes(varPath)
    End Function

    Public Shared Function ReadtoBase64(ByVal varPath As String) As String
        Return Convert.ToBase64String(IO.File.ReadAllBytes(varPath))
    End Function

    ''' <summary>
    ''' Decoding happens outside SaveBinario's Try, so text that is not valid Base64 raises
    ''' FormatException from Convert instead of returning False.
    ''' </summary>
    Public Shared Function SaveBinariofromBase64(ByVal varPath As String, ByVal varDadosB64 As String) As Boolean
        Dim vBinario As Byte() = Convert.FromBase64String(varDadosB64)
        Return cFile.SaveBinario(varPath, vBinario)
    End Function

    ''' <summary>
    ''' With varCriarPasta the target's folders are created first, and MKDirSub leaves the dotted
    ''' file name out.
    ''' </summary>
    Public Shared Function SaveText(ByVal varPath As String, ByVal varDados As String, Optional ByVal varCriarPasta As Boolean = False) As Boolean
        If varCriarPasta Then cFile.MKDirSub(varPath)
        Try
            IO.File.WriteAllText(varPath, varDados)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Shared Function SaveBinario(ByVal varPath As String, ByVal varDados As Byte()) As Boolean
        Try
            IO.File.WriteAllBytes(varPath, varDados)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the last path segment after turning "/" into "\" and dropping one trailing
    ''' separator. Example: "C:/dados/nota.xml" gives "nota.xml" and "C:\dados\pasta\" gives
    ''' "pasta".
    ''' </summary>
    Public Shared Function NomeArquivo(ByVal varPath As String) As String
        If Right(varPath, 1) = "\" Or Right(varPath, 1) = "/" Then varPath = cFormat.Left(varPath, varPath.Length - 1)

        varPath = varPath.Replace("/", "\")
        varPath = varPath.Replace("\\", "\")

        ' Each pass drops everything up to and including the first backslash, so the loop ends
        ' holding the text after the last one.
        Do Until InStr(varPath, "\") = 0
            varPath = Mid(varPath, InStr(varPath, "\") + 1, varPath.Length)
        Loop

        Return varPath
    End Function

    Public Shared Function Exists(ByVal varArquivo As String) As Boolean
        Return IO.File.Exists(varArquivo)
    End Function

    ''' <summary>
    ''' Creates each missing folder level of varPathCriar and returns True, or False when a creation
    ''' throws. A level whose prefix contains a dot is skipped unless varTrataPontos is set, so a
    ''' file path can be passed without its file name becoming a folder.
    ''' </summary>
    Public Shared Function MKDirSub(ByVal varPathCriar As String, Optional ByVal varTrataPontos As Boolean = False) As Boolean
        If IO.Directory.Exists(varPathCriar) Then Return True

        ' Mono maps the "\" of a Windows path when a file is opened but not when a folder is made:
        ' there the folders go through "/" (a last name with a dot is the file and is left out).
        If IO.Path.DirectorySeparatorChar = "/"c Then
            Dim vPasta As String = varPathCriar.Replace("\", "/").TrimEnd("/"c)
            ' Example: "Logs\a.txt" becomes "Logs/a.txt", and its last name has a dot, so only
            ' "Logs" is created.
            If InStr(IO.Path.GetFileName(vPasta), ".") > 0 And Not varTrataPontos Then vPasta = IO.Path.GetDirectoryName(vPasta)
            Try
                If vPasta <> "" Then IO.Directory.CreateDirectory(vPasta)
            Catch ex As Exception
                Return False
            End Try
            Return True
        End If

        ' The trailing backslash makes the scan below find a separator for the last level and lets
        ' vPath_Atual finally equal varPathCriar, which ends the loop.
        If Right(varPathCriar, 1) <> "\" Then varPathCriar &= "\"

        ' Separators are normalised only for drive paths, because replacing "\\" in a UNC path
        ' would collapse its leading prefix.
        If Mid(varPathCriar, 2, 1) = ":" Then

            varPathCriar = varPathCriar.Replace("/", "\")
            varPathCriar = varPathCriar.Replace("\\", "\")

        End If

        Dim vPath_Atual As String = ""

        Do Until vPath_Atual = varPathCriar
            ' Each pass extends vPath_Atual to the next backslash. Example: "C:\Dados\x.txt\"
            ' yields "C:\", then "C:\Dados\" (created), then "C:\Dados\x.txt\" (skipped for its
            ' dot).
            vPath_Atual = Mid(varPathCriar, 1, InStr(Len(vPath_Atual) + 1, varPathCriar, "\"))

            ' A prefix without a drive colon goes on only when text follows its first backslash
            ' once "\\" is removed, so the first segment is never created: for "\\srv\share\" the
            ' prefixes "\", "\\" and "\\srv\" are skipped and "\\srv\share\" goes on.
            If InStr(vPath_Atual, ":") = 0 Then
                Dim vDir As String = vPath_Atual.Replace("\\", "")
                If InStr(vDir, "\") <> 0 Then
                    vDir = Mid(vDir, InStr(vDir, "\") + 1, 999)
                    If vDir = "" Then Continue Do
                Else
                    Continue Do
                End If
            End If

            If IO.Directory.Exists(vPath_Atual) Then Continue Do
            If vPath_Atual.Replace("\", "") = "" Then Continue Do

            Try
                If InStr(vPath_Atual, ".") = 0 Or varTrataPontos Then
                    MkDir(vPath_Atual)
                End If
            Catch ex As Exception
                Return False
            End Try
        Loop

        Return True

    End Function

    ''' <summary>
    ''' Saves the image as PNG through a file stream, so the path is opened as any other file
    ''' (Mono's Image.Save hands the path to the native library as it is).
    ''' </summary>
    Public Shared Sub SalvaImagem(ByVal varImagem As Image, ByVal varPath As String)
        ' FileMode.Create overwrites an existing file, and Using closes the stream even when Save
        ' throws.
        Using vArquivo As New IO.FileStream(varPath, IO.FileMode.Create)
            varImagem.Save(vArquivo, Imaging.ImageFormat.Png)
        End Using
    End Sub

    Public Shared Function Apaga_Arquivo(ByVal varPath As String) As Boolean
        Try
            Kill(varPath)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Deletes the top-level files of varPathDir last written strictly before varData and returns
    ''' how many deletions succeeded. Files that fail are skipped silently, and subfolders are not
    ''' entered.
    ''' </summary>
    Public Shared Function Apaga_ArquivosAntigos(ByVal varPathDir As String, ByVal varData As Date) As Int64
        Dim varContReg As Int64 = 0

        Dim di As New IO.DirectoryInfo(varPathDir)

        For Each fi In di.GetFiles()
            If fi.LastWriteTime < varData Then
                Try
                    fi.Delete()
                    varContReg += 1
                Catch ex As Exception
                End Try
            End If
        Next

        Return varContReg

    End Function

    ''' <summary>
    ''' Realiza a busca de um determinado arquivo dentro do path especificado retornando o primeiro path e nome encontrado
    ''' </summary>
    ''' <param name="varArquivo">Arquivo pesquisado</param>
    ''' <param name="varPath">Path de onde a pasta deve ser buscada</param>
    Public Shared Function Search(ByVal varArquivo As String, ByVal varPath As String, Optional ByVal vPosition As Int32 = 0) As String
        Dim vRetorno As String = ""

        If Not IO.Directory.Exists(varPath) Then Return ""

        Dim di As New IO.DirectoryInfo(varPath)

        ' varArquivo may hold several patterns separated by "|", searched in turn through all
        ' subfolders, and vPosition counts matches across them. Example: "*.xml|*.txt" with one
        ' XML and two TXT files and vPosition 2 returns the second TXT file; a position past the
        ' last match returns "".
        Dim vArquivos As String() = varArquivo.Split("|")
        Dim vPos As Int32 = 0
        For vCont As Int32 = 0 To vArquivos.Count - 1
            For Each fi In di.GetFiles(vArquivos(vCont), IO.SearchOption.AllDirectories)
                vRetorno = fi.FullName
                If vPos = vPosition Then Return vRetorno
                vPos += 1
            Next
        Next

        Return ""

    End Function

    ''' <summary>
    ''' Realiza a busca de um determinado arquivo dentro do path especificado retornando TODASs a resposta esperada.
    ''' </summary>
    ''' <param name="varArquivo">Arquivo pesquisado</param>
    ''' <param name="varPath">Path de onde a pasta deve ser buscada</param>
    Public Shared Function SearchAll(ByVal varArquivo As String, ByVal varPath As String) As List(Of String)

        Dim vRetorno As New List(Of String)

        Dim di As New IO.DirectoryInfo(varPath)

        ' Unlike Search there is no existence check, so a missing varPath raises from GetFiles.
        For Each fi In di.GetFiles(varArquivo, IO.SearchOption.AllDirectories)
            vRetorno.Add(fi.FullName)
        Next

        Return vRetorno

    End Function

    ''' <summary>
    ''' Empties targetDirectory by deleting files and then whole subfolders, ignoring each item that
    ''' fails; the folder itself is removed only with varApagaDiretorio.
    ''' </summary>
    Public Shared Sub KillDirectory(ByVal targetDirectory As String, Optional ByVal varApagaDiretorio As Boolean = False)
        If Not IO.Directory.Exists(targetDirectory) Then Return

        Dim directoryInfo As IO.DirectoryInfo = New IO.DirectoryInfo(targetDirectory)

        For Each file As IO.FileInfo In directoryInfo.GetFiles()
            Try
                file.Delete()
            Catch ex As Exception

            End Try
        Next

        For Each subDirectory As IO.DirectoryInfo In directoryInfo.GetDirectories()
            Try
                subDirectory.Delete(True)
            Catch ex As Exception

            End Try
        Next

        If varApagaDiretorio Then
            Try
                ' This delete is not recursive, so it fails silently if anything above could not
                ' be removed.
                IO.Directory.Delete(targetDirectory)
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Creates the target, moves the top-level files one by one and then moves each subfolder
    ''' whole.
    ''' </summary>
    Public Shared Sub MoveDirectory(ByVal sourceDirectory As String, ByVal targetDirectory As String)

        If Not IO.Directory.Exists(sourceDirectory) Then Return

        MKDirSub(targetDirectory)

        Dim filePaths As String() = IO.Directory.GetFiles(sourceDirectory)

        For Each filePath As String In filePaths
            Dim fileName As String = IO.Path.GetFileName(filePath)
            Dim dest As String = IO.Path.Combine(targetDirectory, fileName)
            IO.File.Move(filePath, dest)
        Next

        For Each filePath As String In IO.Directory.GetDirectories(sourceDirectory)
            Dim dirName As String = IO.Path.GetFileName(filePath)
            Dim dest As String = IO.Path.Combine(targetDirectory, dirName)
            Try
                IO.Directory.Move(filePath, dest)
            Catch ex As Exception
                CopyDirectory(sourceDirectory, targetDirectory)
                KillDirectory(sourceDirectory)
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Copies files first and then recurses into each subfolder. File.Copy here does not overwrite,
    ''' so an existing target file raises and stops the copy.
    ''' </summary>
    Public Shared Sub CopyDirectory(ByVal sourceDirectory As String, ByVal targetDirectory As String)

        If Not IO.Directory.Exists(targetDirectory) Then IO.Directory.CreateDirectory(targetDirectory)

        Dim filePaths As String() = IO.Directory.GetFiles(sourceDirectory)

        For Each filePath As String In filePaths
            Dim fileName As String = IO.Path.GetFileName(filePath)
            Dim dest As String = IO.Path.Combine(targetDirectory, fileName)

            IO.File.Copy(filePath, dest)
        Next

        For Each filePath As String In IO.Directory.GetDirectories(sourceDirectory)
            Dim dirName As String = IO.Path.GetFileName(filePath)
            Dim dest As String = IO.Path.Combine(targetDirectory, dirName)

            CopyDirectory(filePath, dest)
        Next

    End Sub

    ''' <summary>
    ''' With varCriarPasta the target's folders are created through MKDirSub; the copy does not
    ''' overwrite an existing target.
    ''' </summary>
    Public Shared Sub CopyFile(ByVal sourceFile As String, ByVal targetFile As String, Optional ByVal varCriarPasta As Boolean = False)
        If varCriarPasta Then cFile.MKDirSub(targetFile)

        IO.File.Copy(sourceFile, targetFile)
    End Sub

End Class
