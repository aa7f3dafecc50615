''' <summary>
''' Tests drive the URL viewer's main form, started with StartUnlocked, through its controls to open
''' a .ulf file with the file dialog, print it, and delete URL files. Each test writes its .ulf
''' files first, then clicks controls and checks the text box, the files on disk, or the list
''' returned by Click or MessagesDuring. The print tests detect output by comparing the PDF files in
''' the user's PDF folder before and after the click, and read a new PDF's text with pdftotext.
''' </summary>
Public Class UrlViewerTests
    Inherits ProgramTest

    ''' <summary>
    ''' The print tests treat any new PDF appearing here as the printed output.
    ''' </summary>
    Private Shared ReadOnly PdfFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>Opens the file through the viewer's Open button and its file dialog.</summary>
    Private Shared Function OpenThroughDialog(ByVal main As Form1, ByVal file As String, ByVal accept As Boolean) As List(Of String)
        main.OpenURLfiledialog.FileName = file
        ' The callback receives the open dialog and closes it with its accept or cancel button, so
        ' passing False exercises the cancel path.
        Return Click(main.OpenURLbutton, Sub(dialog) If accept Then dialog.AcceptButton.PerformClick() Else dialog.CancelButton.PerformClick())
    End Function

    Private Shared Function PdfFiles() As String()
        ' A missing folder yields an empty array, so before and after comparisons still work and
        ' simply find nothing new.
        Return If(Directory.Exists(PdfFolder), Directory.GetFiles(PdfFolder, "*.pdf"), {})
    End Function

    <Test>
    Public Sub OpenShowsTheFileAndCancelKeepsIt()
        File.WriteAllLines("monday.ulf", {"http://www.example.com/", "http://news.example.org/today"})
        File.WriteAllLines("tuesday.ulf", {"http://tuesday.example/"})
        Dim main = StartUnlocked()
        Assert.IsEmpty(OpenThroughDialog(main, Path.Combine(folder, "monday.ulf"), True))
        Assert.AreEqual(File.ReadAllText("monday.ulf"), main.UrlTextBox.Text)
        ' Cancelling for tuesday.ulf must keep monday's content, so a URL found only in monday.ulf
        ' is still shown.
        OpenThroughDialog(main, Path.Combine(folder, "tuesday.ulf"), False)
        StringAssert.Contains("news.example.org", main.UrlTextBox.Text)
    End Sub

    <Test>
    Public Sub PrintWritesTheOpenedFileToThePrinter()
        File.WriteAllLines("print.ulf", {"http://printed.example/first", "http://printed.example/second"})
        Dim main = StartUnlocked()
        OpenThroughDialog(main, Path.Combine(folder, "print.ulf"), True)
        Dim before = PdfFiles()
        Assert.IsEmpty(Click(main.PictureBox1))
        Dim printed As String() = {}
        Dim waited = Stopwatch.StartNew()
        ' Polls every 500 ms for up to 60 seconds until a PDF missing from the earlier snapshot
        ' appears.
        While printed.Length = 0 AndAlso waited.Elapsed.TotalSeconds < 60
            Threading.Thread.Sleep(500)
            printed = PdfFiles().Except(before).ToArray()
        End While
        Assert.AreEqual(1, printed.Length, "no PDF came out of the printer")
        Threading.Thread.Sleep(1000)
        ' With "-" as the output, pdftotext writes the text to standard output, which is read to
        ' the end before waiting for exit.
        Dim reader = Process.Start(New ProcessStartInfo("pdftotext", """" & printed(0) & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = reader.StandardOutput.ReadToEnd()
        reader.WaitForExit()
        ' Both URLs must appear in file order on consecutive lines, joined by a line feed.
        StringAssert.Contains("http://printed.example/first" & vbLf & "http://printed.example/second", text)
    End Sub

    <Test>
    Public Sub PrintWithoutAnOpenedFileShowsTheErrorAndPrintsNothing()
        Dim main = StartUnlocked()
        Dim before = PdfFiles()
        Assert.AreEqual(1, Click(main.PictureBox1).Count)
        ' This gives a stray print job three seconds to produce a PDF before the folder is
        ' compared with its snapshot.
        Threading.Thread.Sleep(3000)
        Assert.AreEqual(before, PdfFiles())
    End Sub

    <Test>
    Public Sub DeleteDialogExitKeepsFilesAndRemoveDeletesOnlyUrlFiles()
        File.WriteAllText("a.ulf", "http://a.example/")
        File.WriteAllText("b.ulf", "http://b.example/")
        Dim main = StartUnlocked()
        Click(main.PictureBox3)
        Assert.IsTrue(Forms.deleteurlfiles.Visible)
        Forms.deleteurlfiles.Button2.PerformClick()
        Assert.IsTrue(File.Exists("a.ulf") AndAlso File.Exists("b.ulf"))
        Click(main.PictureBox3)
        Dim dialog = Forms.deleteurlfiles
        ' Button1 must show exactly one message, "done", dispose the dialog and remove every .ulf
        ' file while msp404mm.dll stays.
        Assert.AreEqual({"done"}, MessagesDuring(Sub() dialog.Button1.PerformClick()))
        Assert.IsTrue(dialog.IsDisposed)
        Assert.IsEmpty(Directory.GetFiles(folder, "*.ulf"))
        Assert.IsTrue(File.Exists("msp404mm.dll"))
    End Sub
End Class
