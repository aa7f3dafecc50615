''' <summary>
''' Checks that each settings tab writes its file in the working folder and that a restart reads it
''' back. The main tab and quick presets write msp404mm.dll, the timer tab writes msp403te.dll, the
''' favourites tab writes favz.wlf and setup.wlf, and the password change is checked through the
''' unlock that follows. Restart closes every form and unlocks a new start in the same folder.
''' </summary>
Public Class SettingsTabsTests
    Inherits ProgramTest

    <Test>
    Public Sub MainTabSavesCheckBoxesAndStartRestoresThem()
        Dim main = StartUnlocked()
        main.CheckBox3.Checked = False
        main.CheckBox7.Checked = False
        Assert.AreEqual({"Main Setup Completed"}, Click(main.Button2))
        ' Eight true or false lines; unticking CheckBox3 and CheckBox7 turns exactly the second
        ' and sixth lines false.
        Assert.AreEqual({"true", "false", "true", "true", "true", "false", "true", "true"}, ReadLines("msp404mm.dll"))
        main = Restart()
        Assert.IsFalse(main.CheckBox3.Checked)
        Assert.IsFalse(main.CheckBox7.Checked)
        Assert.IsTrue(main.CheckBox1.Checked)
        Assert.IsTrue(main.CheckBox8.Checked)
    End Sub

    <Test>
    Public Sub QuickSetupPresetsRewriteTheMenuFile()
        Dim main = StartUnlocked()
        Assert.AreEqual({"Main Setup Completed"}, Click(main.Button38))
        ' This preset writes a fixed pattern and shows the same message as the main tab's save.
        Assert.AreEqual({"true", "true", "true", "false", "false", "false", "false", "true"}, ReadLines("msp404mm.dll"))
        Click(main.Button39)
        ' The other preset sets the sixth line true, which after the restart shows as CheckBox7
        ' ticked and CheckBox5 unticked.
        Assert.AreEqual("true", ReadLines("msp404mm.dll")(5))
        main = Restart()
        Assert.IsTrue(main.CheckBox7.Checked)
        Assert.IsFalse(main.CheckBox5.Checked)
    End Sub

    Private Shared Sub Scroll(ByVal bar As HScrollBar, ByVal value As Integer)
        bar.Value = value
        ' Setting Value alone does not raise Scroll; invoking the protected OnScroll raises it as
        ' a thumb drag, so the labels update.
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, value)})
    End Sub

    <Test>
    Public Sub TimerTabSavesBothBarsAndEnabledState()
        Dim main = StartUnlocked()
        Scroll(main.HScrollBar1, 150)
        Scroll(main.HScrollBar2, 12)
        Assert.AreEqual("Timer Duration 150 Minutes", main.Label14.Text)
        Assert.AreEqual("Restart Wait 12 Hours", main.Label15.Text)
        main.CheckBox2.Checked = True
        Assert.AreEqual({"Timer Setup Completed"}, Click(main.Button3))
        ' The file holds only the enabled state, with no line break; the bar values still come
        ' back after the restart.
        Assert.AreEqual("true", File.ReadAllText("msp403te.dll"))
        main = Restart()
        Assert.AreEqual(150, main.HScrollBar1.Value)
        Assert.AreEqual(12, main.HScrollBar2.Value)
        Assert.AreEqual("Timer Duration 150 Minutes", main.Label14.Text)
        Assert.AreEqual("Restart Wait 12 Hours", main.Label15.Text)
        Assert.IsTrue(main.CheckBox2.Checked)
        main.CheckBox2.Checked = False
        Click(main.Button3)
        ' Unticking and saving again must also survive a restart.
        Assert.IsFalse(Restart().CheckBox2.Checked)
    End Sub

    <Test>
    Public Sub FavoritesTabSavesPairsAndHomePages()
        Dim main = StartUnlocked()
        main.favname1.Text = "News"
        main.favurl1.Text = "http://news.example"
        main.favname10.Text = "Maps"
        main.TextBox9.Text = "http://maps.example"
        main.favname2.Text = "Gone"
        main.TextBox1.Text = "http://gone.example"
        Click(main.Button11)
        ' Button11 clears the second name and URL pair.
        Assert.IsEmpty(main.favname2.Text & main.TextBox1.Text)
        main.TextBox10.Text = "http://home.example"
        main.TextBox11.Text = "http://search.example"
        main.favname11.Text = "Other"
        ' favname11 refuses other text and keeps HOME.
        Assert.AreEqual("HOME", main.favname11.Text)
        Assert.AreEqual({"Favorites List Completed"}, Click(main.Button1))
        Dim favz = ReadLines("favz.wlf")
        Assert.AreEqual(21, favz.Length)
        Assert.AreEqual({"10", "News", "http://news.example", "", ""}, favz.Take(5))
        Assert.AreEqual({"Maps", "http://maps.example"}, favz.Skip(19))
        ' Home page, search page, then an empty third line.
        Assert.AreEqual({"http://home.example", "http://search.example", ""}, ReadLines("setup.wlf"))
        main = Restart()
        Assert.AreEqual("News", main.favname1.Text)
        Assert.AreEqual("http://maps.example", main.TextBox9.Text)
        Assert.AreEqual("http://home.example", main.TextBox10.Text)
        Assert.AreEqual("http://search.example", main.TextBox11.Text)
    End Sub

    Private Shared Function ChangePassword(ByVal main As Form1, ByVal current As String, ByVal new1 As String, ByVal new2 As String) As List(Of String)
        Click(main.Button22)
        ' Button22 is expected to reveal the change fields and their OK button.
        Assert.IsTrue(main.TextBox14.Visible AndAlso main.Button23.Visible)
        main.TextBox14.Text = current
        main.TextBox15.Text = new1
        main.TextBox16.Text = new2
        Return Click(main.Button23)
    End Function

    <Test>
    Public Sub NewPasswordUnlocksAfterRestartAndOldOneIsRefused()
        ' A successful change shows no message box; the current password is empty in the seeded
        ' settings.
        Assert.IsEmpty(ChangePassword(StartUnlocked(), "", "s3cret", "s3cret"))
        CloseAll()
        Dim main = StartProgram()
        ' After the change, the old empty password is refused.
        Assert.AreEqual({"Incorrect Password"}, EnterPassword(""))
        Assert.IsFalse(main.Enabled)
        Assert.IsEmpty(EnterPassword("s3cret"))
        Assert.IsTrue(main.Enabled)
    End Sub

    <Test>
    Public Sub PasswordChangeErrorsChangeNothing()
        Dim main = StartUnlocked()
        Assert.AreEqual({"Passwords do not match"}, ChangePassword(main, "", "one", "two"))
        ' After a mismatch, the first new password box is cleared.
        Assert.IsEmpty(main.TextBox15.Text)
        ' A wrong current password gives the same caption as a mismatch.
        Assert.AreEqual({"Passwords do not match"}, ChangePassword(main, "wrong", "one", "one"))
        Assert.AreEqual("", File.ReadAllText("msp403c.dll"))
        ' Restart asserts that the empty password still unlocks.
        Restart("")
    End Sub
End Class
