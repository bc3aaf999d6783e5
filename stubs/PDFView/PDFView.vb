' Stand-in for the PDF printing program (SumatraPDF, shipped as P.Auxiliares\SumatraPDF\PDFView.exe),
' written for this project (SolviVo). cPDF.PDFPrint runs it as  PDFView.exe "<pdf>" "<printer>"  and
' deletes its copy of the PDF on the next print. There is no printer here: each job is spooled as a copy
' of the PDF in Impressoes\<printer> beside this program ("Padrao" when no printer is named), and a line
' "date;printer;source;copy" is added to Impressoes\impressoes.log. A missing PDF ends with code 1.
Imports System.IO

Module PDFView

    Function Main(vArgs As String()) As Integer
        If vArgs.Length = 0 OrElse Not File.Exists(vArgs(0)) Then Return 1
        Dim vImpressora As String = If(vArgs.Length > 1, vArgs(1).Trim, "")
        If vImpressora = "" Then vImpressora = "Padrao"
        For Each c In Path.GetInvalidFileNameChars()
            vImpressora = vImpressora.Replace(c, "_"c)
        Next

        ' Started by a path written with "\" (cPDF), the folder is read from the program's own path.
        Dim vExe As String = Reflection.Assembly.GetExecutingAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar)
        Dim vSpool As String = Path.Combine(Path.GetDirectoryName(vExe), "Impressoes")
        Dim vPasta As String = Path.Combine(vSpool, vImpressora)
        Directory.CreateDirectory(vPasta)
        Dim vCopia As String = Path.Combine(vPasta, DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & Path.GetFileName(vArgs(0).Replace("\"c, Path.DirectorySeparatorChar)))
        File.Copy(vArgs(0), vCopia, True)
        File.AppendAllText(Path.Combine(vSpool, "impressoes.log"),
                           DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & ";" & vImpressora & ";" & vArgs(0) & ";" & vCopia & Environment.NewLine)
        Return 0
    End Function

End Module
