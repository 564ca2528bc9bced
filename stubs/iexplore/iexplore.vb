' Stand-in for Internet Explorer, which can't be had here: the help menus start "iexplore.exe"
' with a URL, and this prints the URL it was given.
Module iexplore
    Sub Main(ByVal args As String())
        Console.WriteLine("iexplore: " & String.Join(" ", args).Trim())
    End Sub
End Module
