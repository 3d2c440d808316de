' Stand-in for Internet Explorer, a host program that can't be had here: it prints the address that
' it was asked to open, and opens nothing.
Module iexplore
    Sub Main(ByVal args As String())
        Console.WriteLine("iexplore.exe " & String.Join(" ", args))
    End Sub
End Module
