' Stands in for Windows Explorer, which Song Bank's Open Containing Folder starts as
' explorer /select,"<file>": prints the file's folder and the files in it, the selected one marked ">".
Module Program
    Sub Main(ByVal args As String())
        Dim file = IO.Path.GetFullPath(String.Join(" ", args).Replace("/select,", "").Replace("\", "/").Trim(""""c))
        Dim folder = IO.Path.GetDirectoryName(file)
        Console.WriteLine(folder)
        For Each f In IO.Directory.GetFiles(folder).OrderBy(Function(n) n)
            Console.WriteLine(If(f = file, "> ", "  ") & IO.Path.GetFileName(f))
        Next
    End Sub
End Module
