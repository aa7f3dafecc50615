Imports System.Runtime.InteropServices

''' <summary>
''' Each test starts from the seeded folder plus copies of SYF.exe and browzoff.exe, taken from the
''' folder that holds the program assembly.
''' </summary>
Public Class OutsideProgramTests
    Inherits ProgramTest

    <DllImport("libc")>
    Private Shared Function dup(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function dup2(ByVal oldfd As Integer, ByVal newfd As Integer) As Integer
    End Function

    Private Shared ReadOnly ProgramFolder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)

    <SetUp>
    Public Sub AddOutsidePrograms()
        For Each program In {"SYF.exe", "browzoff.exe"}
            ' File.Copy without overwrite throws if the file exists; the working folder is new for
            ' each test, so it does not.
            File.Copy(Path.Combine(ProgramFolder, program), Path.Combine(folder, program))
        Next
    End Sub

    <Test>
    Public Sub RestartBrowserStartsTheBrowserAndClosesThePanel()
        Dim main = StartUnlocked()
        ' What the browser prints goes to this process's standard output: send it to a file meanwhile
        Dim printed As String = ""
        Using output As New FileStream("browser-output.txt", FileMode.Create)
            ' dup(1) keeps a second descriptor for the real standard output, so that it can be put
            ' back afterwards.
            Dim standardOutput = dup(1)
            ' Descriptor 1 now writes into the file.
            dup2(CInt(output.SafeFileHandle.DangerousGetHandle()), 1)
            Try
                Click(main.Button24)
                Dim waited = Stopwatch.StartNew()
                ' Polls every 200 ms until a whole line has arrived or 30 seconds have passed.
                ' After a timeout, printed is incomplete and the assertion fails.
                While Not printed.Contains(vbLf) AndAlso waited.Elapsed.TotalSeconds < 30
                    Threading.Thread.Sleep(200)
                    printed = File.ReadAllText("browser-output.txt")
                End While
            Finally
                ' This is in Finally, so standard output is restored even when the click or the
                ' polling throws.
                dup2(standardOutput, 1)
            End Try
        End Using
        ' The printed folder must equal the test folder, so the browser was started with the
        ' test's working folder as its current directory.
        Assert.AreEqual("SYF filter browser (stand-in) started in " & folder & vbLf, printed)
        ' Starting the browser also disposes the main form.
        Assert.IsTrue(main.IsDisposed)
    End Sub

    <Test>
    Public Sub EnableThenDisableLeavesNoBlockerRunning()
        Dim main = StartUnlocked()
        Try
            Click(main.Button32)
            ' MessageTexts holds only the texts from the last click, so Single also checks that
            ' exactly one box appeared.
            StringAssert.StartsWith("BROWZoff Technology started.", MessageTexts.Single())
            Assert.IsNotEmpty(Process.GetProcessesByName("browzoff"))
            Click(main.Button31)
            StringAssert.StartsWith("BROWZoff Technology stopped.", MessageTexts.Single())
            Assert.IsEmpty(Process.GetProcessesByName("browzoff"))
        Finally
            ' Kills any leftover blocker, which otherwise sleeps forever, so that a failed test
            ' does not leave it running.
            For Each blocker In Process.GetProcessesByName("browzoff")
                blocker.Kill()
            Next
        End Try
    End Sub

    <Test>
    Public Sub StartUpInstallAndRemoveRefuseTheSecondTime()
        Const startUpCopy = "C:\Documents and Settings\All Users\Start Menu\Programs\Startup\browzoff.exe"
        Dim main = StartUnlocked()
        Click(main.Button34)
        StringAssert.StartsWith("BROWZoff Technology installed in startup.", MessageTexts.Single())
        Assert.IsTrue(File.Exists(startUpCopy))
        ' A second install while the copy exists is refused, and so is a second remove once the
        ' copy is gone.
        Click(main.Button34)
        StringAssert.StartsWith("BROWZoff could not initiate to add itself", MessageTexts.Single())
        Click(main.Button35)
        StringAssert.StartsWith("BROWZoff removed from startup.", MessageTexts.Single())
        Assert.IsFalse(File.Exists(startUpCopy))
        Click(main.Button35)
        StringAssert.StartsWith("Unable to remove BROWZoff from startup.", MessageTexts.Single())
    End Sub

    <Test>
    Public Sub EveryPageTheHandlersOpenShipsWithTheProgram()
        For Each page In {"mmhelp.html", "wfhelp.html", "urlhelp.html", "efhelp.html", "tmhelp.html", "favhelp.html",
                          "viewerhelp.html", "pswdhelp.html", "bthelp.html", "scm.pdf", "update.html"}
            ' Each page must sit beside the program assembly; the page name is the failure
            ' message.
            Assert.IsTrue(File.Exists(Path.Combine(ProgramFolder, page)), page)
        Next
        ' A real PDF begins with the "%PDF-" header.
        StringAssert.StartsWith("%PDF-", File.ReadAllText(Path.Combine(ProgramFolder, "scm.pdf")))
    End Sub

    <Test>
    Public Sub FileExitClosesThePanel()
        Dim main = StartUnlocked()
        main.ExitToolStripMenuItem.PerformClick()
        ' DoEvents lets the close run before disposal is checked.
        Application.DoEvents()
        Assert.IsTrue(main.IsDisposed)
    End Sub
End Class
