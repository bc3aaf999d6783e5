Imports System.IO
Imports System.Text

''' <summary>
''' Leitura e gravação de arquivos .ini simples ([Secao] e Chave=Valor). Seções e chaves não
''' diferenciam maiúsculas; linhas iniciadas por ";" ou "#" são comentários. ConfigSet cria o
''' arquivo (e a pasta) quando faltam.
''' </summary>
Public Class cConfig_Ini

    ''' <summary>
    ''' ConfigGet and ConfigSet both hold this lock, so the threads of this process read and rewrite
    ''' the file one at a time.
    ''' </summary>
    Private Shared ReadOnly iniTrava As New Object

    ''' <summary>
    ''' Os caminhos chegam com "\" (App_Path() &amp; "\Veltatia.ini"); fora do Windows viram "/".
    ''' </summary>
    Private Shared Function iniCaminho(ByVal varArquivo As String) As String
        ' Nothing becomes "", which ConfigGet answers with the default and ConfigSet ignores.
        If IsNothing(varArquivo) Then Return ""
        ' On Windows the separator is "\", so the path is returned unchanged there.
        If Path.DirectorySeparatorChar = "/"c Then varArquivo = varArquivo.Replace("\", "/")
        Return varArquivo
    End Function

    ''' <summary>
    ''' "[ Geral ]" gives "Geral", and a line that is not a header gives Nothing, which is what
    ''' callers test. "[]" gives "".
    ''' </summary>
    Private Shared Function iniSecao(ByVal varLinha As String) As String
        Dim vL As String = varLinha.Trim
        If vL.StartsWith("[") AndAlso vL.EndsWith("]") Then Return vL.Substring(1, vL.Length - 2).Trim
        Return Nothing
    End Function

    ''' <summary>
    ''' Lines before the first header are skipped. The first matching key in a matching section
    ''' wins, and later duplicates are ignored. The default is returned when the file or key is
    ''' missing.
    ''' </summary>
    Public Shared Function ConfigGet(ByVal varArquivo As String, ByVal varSecao As String, ByVal varChave As String, Optional ByVal varPadrao As String = "") As String
        Dim vArquivo As String = iniCaminho(varArquivo)
        SyncLock iniTrava
            If vArquivo = "" OrElse Not File.Exists(vArquivo) Then Return varPadrao
            Dim vSecaoAtual As String = Nothing
            For Each vLinha As String In File.ReadAllLines(vArquivo, Encoding.UTF8)
                Dim vS As String = iniSecao(vLinha)
                If Not IsNothing(vS) Then
                    vSecaoAtual = vS
                    Continue For
                End If
                If IsNothing(vSecaoAtual) OrElse Not String.Equals(vSecaoAtual, varSecao, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim vL As String = vLinha.Trim
                If vL = "" OrElse vL.StartsWith(";") OrElse vL.StartsWith("#") Then Continue For
                Dim vIgual As Integer = vL.IndexOf("="c)
                ' Skips lines with no "=" or with an empty key. The value is everything after the
                ' first "=", so "a=b=c" gives "b=c".
                If vIgual <= 0 Then Continue For
                If String.Equals(vL.Substring(0, vIgual).Trim, varChave, StringComparison.OrdinalIgnoreCase) Then
                    Return vL.Substring(vIgual + 1).Trim
                End If
            Next
        End SyncLock
        Return varPadrao
    End Function

    ''' <summary>
    ''' The whole file is read into memory, edited there and written back while the lock is held.
    ''' </summary>
    Public Shared Sub ConfigSet(ByVal varArquivo As String, ByVal varSecao As String, ByVal varChave As String, ByVal varValor As String)
        Dim vArquivo As String = iniCaminho(varArquivo)
        If vArquivo = "" Then Exit Sub
        If IsNothing(varValor) Then varValor = ""
        SyncLock iniTrava
            Dim vLinhas As New List(Of String)
            If File.Exists(vArquivo) Then
                vLinhas.AddRange(File.ReadAllLines(vArquivo, Encoding.UTF8))
            Else
                Dim vPasta As String = Path.GetDirectoryName(vArquivo)
                If vPasta <> "" AndAlso Not Directory.Exists(vPasta) Then Directory.CreateDirectory(vPasta)
            End If

            Dim vSecaoAtual As String = Nothing
            ' Index where a new key is inserted: just after the last non-blank line of the target
            ' section, or -1 while that section has not been found.
            Dim vFimSecao As Integer = -1
            Dim vGravou As Boolean = False
            For i As Integer = 0 To vLinhas.Count - 1
                Dim vS As String = iniSecao(vLinhas(i))
                If Not IsNothing(vS) Then
                    vSecaoAtual = vS
                    ' A matching header alone points vFimSecao at the next line, so an empty
                    ' section gets its key right under the header.
                    If String.Equals(vS, varSecao, StringComparison.OrdinalIgnoreCase) Then vFimSecao = i + 1
                    Continue For
                End If
                If IsNothing(vSecaoAtual) OrElse Not String.Equals(vSecaoAtual, varSecao, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim vL As String = vLinhas(i).Trim
                ' Blank lines do not move the insertion point, so a new key goes before the blank
                ' line that separates sections. For "[A]","x=1","","[B]", setting A.y inserts at
                ' index 2, giving "[A]","x=1","y=…","","[B]".
                If vL <> "" Then vFimSecao = i + 1
                Dim vIgual As Integer = vL.IndexOf("="c)
                ' The first match is rewritten as the trimmed key in its existing casing plus the
                ' new value, and any indentation is lost.
                If vIgual > 0 AndAlso Not vL.StartsWith(";") AndAlso String.Equals(vL.Substring(0, vIgual).Trim, varChave, StringComparison.OrdinalIgnoreCase) Then
                    vLinhas(i) = vL.Substring(0, vIgual).Trim & "=" & varValor
                    vGravou = True
                    Exit For
                End If
            Next

            If Not vGravou Then
                If vFimSecao < 0 Then
                    ' Adds a blank separator line before the new section unless the file already
                    ' ends with one.
                    If vLinhas.Count > 0 AndAlso vLinhas(vLinhas.Count - 1).Trim <> "" Then vLinhas.Add("")
                    vLinhas.Add("[" & varSecao & "]")
                    vLinhas.Add(varChave & "=" & varValor)
                Else
                    vLinhas.Insert(vFimSecao, varChave & "=" & varValor)
                End If
            End If
            ' UTF8Encoding(False) writes without a byte order mark, and ReadAllLines with UTF8
            ' reads files with or without one.
            File.WriteAllLines(vArquivo, vLinhas, New UTF8Encoding(False))
        End SyncLock
    End Sub

End Class
