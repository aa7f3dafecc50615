''' <summary>
''' Checks the password gate at start. StartProgram shows the main form, after which the password
''' form is visible and the main form is disabled; EnterPassword types a password, clicks OK and
''' returns the captions of any message boxes. With the seeded settings, an empty password unlocks,
''' a wrong one is refused and may be retried, and closing the gate disposes the main form.
''' </summary>
Public Class PasswordTests
    Inherits ProgramTest

    <Test>
    Public Sub StartShowsPasswordFormOverDisabledMainForm()
        Dim main = StartProgram()
        Assert.IsTrue(Forms.passwordform.Visible)
        Assert.AreEqual("*"c, Forms.passwordform.TextBox1.PasswordChar)
        Assert.IsTrue(main.Visible)
        ' The disabling is posted with BeginInvoke from the password form's Load, so it has taken
        ' effect only because StartProgram pumps messages.
        Assert.IsFalse(main.Enabled)
    End Sub

    <Test>
    Public Sub EmptyInitialPasswordUnlocksMainForm()
        Dim main = StartProgram()
        ' The reference is kept because, once the form is disposed, Forms.passwordform would
        ' return a new default instance.
        Dim passwordWindow = Forms.passwordform
        Assert.IsEmpty(EnterPassword(""))
        Assert.IsTrue(main.Enabled)
        Assert.IsTrue(passwordWindow.IsDisposed)
        Assert.AreEqual(10, main.TabControl1.TabPages.Count)
    End Sub

    <Test>
    Public Sub WrongPasswordIsRefusedAndMayBeTriedAgain()
        Dim main = StartProgram()
        Assert.AreEqual({"Incorrect Password"}, EnterPassword("wrong"))
        Assert.IsFalse(main.Enabled)
        Assert.IsEmpty(Forms.passwordform.TextBox1.Text)
        Assert.IsEmpty(EnterPassword(""))
        Assert.IsTrue(main.Enabled)
    End Sub

    <Test>
    Public Sub ClosingPasswordFormWithoutPasswordEndsProgram()
        Dim main = StartProgram()
        Forms.passwordform.Close()
        ' DoEvents lets FormClosed run; with no password accepted, it disposes the main form.
        Application.DoEvents()
        Assert.IsTrue(main.IsDisposed)
    End Sub
End Class
