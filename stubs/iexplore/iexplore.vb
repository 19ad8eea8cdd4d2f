' Stand-in for Internet Explorer, which the help menus start as "\Internet Explorer\iexplore.exe"
' with the path of manual.htm. Put on PATH under that literal name, it prints which page it was
' asked to open (backslashes turned to slashes) and fails when that file doesn't exist.
Module iexplore

    Function Main(ByVal args As String()) As Integer
        Dim page As String = String.Join(" ", args).Replace("\", "/")
        Console.WriteLine("iexplore: " & page)
        If IO.File.Exists(page) Then Return 0
        Console.Error.WriteLine("iexplore: no such file: " & page)
        Return 1
    End Function
End Module
