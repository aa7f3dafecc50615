' Stand-in for browzoff.exe, the browser blocker: another program, not in this repository.
' Enable BROWZoff starts it; it runs until it is killed. Disable first asks it to close its main
' window, which under Mono sends SIGTERM: having no window, it ignores that, as on Windows.
Module browzoff
    <Runtime.InteropServices.DllImport("libc")>
    Private Function signal(ByVal signum As Integer, ByVal handler As IntPtr) As IntPtr
    End Function

    Sub Main()
        Const SIGTERM = 15
        signal(SIGTERM, New IntPtr(1)) 'SIG_IGN
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
