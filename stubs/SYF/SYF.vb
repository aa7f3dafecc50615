' Stand-in for SYF.exe, the filter browser: another program, not in this repository. Restart
' Browser starts it; it prints that it started and in which folder, then ends.
Module SYF
    Sub Main()
        Console.WriteLine("SYF filter browser (stand-in) started in " & IO.Directory.GetCurrentDirectory())
    End Sub
End Module
