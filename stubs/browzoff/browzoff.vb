' Stand-in for browzoff.exe, the browser blocker: another program, not in this repository.
' Enable BROWZoff starts it; it runs until it is stopped.
Module browzoff
    Sub Main()
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
