' Base of the tests: each test runs the program's own forms in a fresh working folder seeded with
' the settings files that ship with the program, through the default instances MyApplication uses.
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class ProgramTest
    Protected folder As String
    Private startFolder As String

    <SetUp>
    Public Sub SeedFolder()
        startFolder = Directory.GetCurrentDirectory()
        folder = Path.Combine(Path.GetTempPath(), "dravono-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each seedFile In Directory.GetFiles(Path.Combine(TestContext.CurrentContext.TestDirectory, "seed"))
            File.Copy(seedFile, Path.Combine(folder, Path.GetFileName(seedFile)))
        Next
        Directory.SetCurrentDirectory(folder)
    End Sub

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
        Directory.SetCurrentDirectory(startFolder)
        Try
            Directory.Delete(folder, True)
        Catch ex As IOException
        End Try
    End Sub

    Protected Shared Sub CloseAll()
        ' The newest first, so that the password form is closed before the main form
        Dim openForms = Application.OpenForms.Cast(Of Form)().Reverse().ToList()
        For Each openForm In openForms
            openForm.Close()
            openForm.Dispose()
        Next
        Application.DoEvents()
    End Sub

    Friend Shared ReadOnly Property Forms As Global.dravono.My.MyProject.MyForms
        Get
            Return Global.dravono.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts the program as MyApplication does: shows the default Form1.</summary>
    Protected Shared Function StartProgram() As Form1
        Dim main = Forms.Form1
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Types the password into the password form and presses OK; returns the message boxes shown.</summary>
    Protected Shared Function EnterPassword(ByVal typed As String) As List(Of String)
        Forms.passwordform.TextBox1.Text = typed
        Return MessagesDuring(Sub() Forms.passwordform.Button1.PerformClick())
    End Function

    ''' <summary>Starts the program and passes its password form with the password given.</summary>
    Protected Shared Function StartUnlocked(Optional ByVal typed As String = "") As Form1
        Dim main = StartProgram()
        Assert.IsEmpty(EnterPassword(typed))
        Assert.IsTrue(main.Enabled)
        Return main
    End Function

    ''' <summary>Closes the program and starts it again in the same folder.</summary>
    Protected Shared Function Restart(Optional ByVal typed As String = "") As Form1
        CloseAll()
        Return StartUnlocked(typed)
    End Function

    ''' <summary>The texts of the message boxes that the last click or action showed.</summary>
    Protected Shared ReadOnly MessageTexts As New List(Of String)

    ''' <summary>Runs the action, answering each message box it shows; returns their captions.
    ''' Any other modal dialog is handed to answerDialog.</summary>
    Protected Shared Function MessagesDuring(ByVal action As Action, Optional ByVal answerDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim captions As New List(Of String)
        MessageTexts.Clear()
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        ' A box without a caption is known by its text
                        Dim text = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
                        MessageTexts.Add(text)
                        captions.Add(If(box.Text <> "", box.Text, text))
                        box.Close()
                    ElseIf answerDialog IsNot Nothing Then
                        answerDialog(box)
                    End If
                Next
            End Sub
        answer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            answer.Stop()
            answer.Dispose()
        End Try
        Return captions
    End Function

    ''' <summary>Opens the tab that holds the control and clicks it; returns the message boxes shown.</summary>
    Protected Shared Function Click(ByVal target As Control, Optional ByVal answerDialog As Action(Of Form) = Nothing) As List(Of String)
        Dim page = target.Parent
        While page IsNot Nothing AndAlso TypeOf page IsNot TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        If TypeOf target Is IButtonControl Then
            Return MessagesDuring(Sub() CType(target, IButtonControl).PerformClick(), answerDialog)
        End If
        Return MessagesDuring(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty}), answerDialog)
    End Function

    Protected Function ReadLines(ByVal name As String) As String()
        Return File.ReadAllLines(Path.Combine(folder, name))
    End Function
End Class
