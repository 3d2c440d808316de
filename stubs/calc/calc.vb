' Stand-in for the Windows calculator, a host program that can't be had here: it starts Debian's
' xcalc in its place.
Module calc
    Sub Main()
        Process.Start("xcalc")
    End Sub
End Module
