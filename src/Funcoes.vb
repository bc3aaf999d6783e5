''' <summary>
''' Returns the folder that contains the running assembly's file, taken from the assembly location
''' with the file name removed.
''' </summary>
Module Funcoes
    Function App_Path() As String
        Dim appPath As String = System.Reflection.Assembly.GetExecutingAssembly.Location
        Dim path As String = System.IO.Path.GetDirectoryName(appPath)
        Dim fileName As String = System.IO.Path.GetFileName(appPath)
        Return path
    End Function
End Module
