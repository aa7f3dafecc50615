''' <summary>
''' Runs the same two tests once for each row of Tabs, whose nine control and file names line up in
''' order with the test parameters. Part finds a named control anywhere on the main form, Add types
''' an entry and clicks its add button, and Entries reads a list's items. Each tab's list is edited,
''' counted, saved and reloaded after a restart in the same folder.
''' </summary>
Public Class FilterListTests
    Inherits ProgramTest

    ' Each tab: show, add, remove, save buttons, add and remove boxes, list, count label, file
    Private Shared ReadOnly Tabs As Object() = {
        New Object() {"Button4", "Button7", "Button8", "Button9", "TextBox12", "TextBox13", "ListBox1", "Label2", "loader.wlf"},
        New Object() {"Button5", "Button27", "Button26", "Button25", "TextBox18", "TextBox17", "ListBox2", "Label3", "loadurl.wlf"},
        New Object() {"Button6", "Button30", "Button29", "Button28", "TextBox20", "TextBox19", "ListBox3", "Label4", "fext.wlf"}}

    Private Shared Function Part(ByVal main As Form1, ByVal name As String) As Control
        ' Single throws when no control, or more than one, carries the name, so a renamed or
        ' duplicated control fails the test here.
        Return main.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Entries(ByVal list As Control) As String()
        ' Cast(Of String) throws if any list item is not a string.
        Return CType(list, ListBox).Items.Cast(Of String)().ToArray()
    End Function

    Private Shared Sub Add(ByVal main As Form1, ByVal addButton As String, ByVal addBox As String, ByVal entry As String)
        Part(main, addBox).Text = entry
        ' An empty caption list means the entry was added without any message box.
        Assert.IsEmpty(Click(Part(main, addButton)))
    End Sub

    ''' <summary>
    ''' TestCaseSource spreads each inner array over the nine parameters, so the row layout and the
    ''' parameter order must match.
    ''' </summary>
    <TestCaseSource(NameOf(Tabs))>
    Public Sub ListIsShownEditedSavedAndReloaded(show As String, addButton As String, removeButton As String, saveButton As String, addBox As String, removeBox As String, list As String, label As String, file As String)
        Dim main = StartUnlocked()
        Click(Part(main, show))
        Assert.IsTrue(Part(main, list).Visible)
        For Each entry In {"alpha", "beta", "gamma"}
            Add(main, addButton, addBox, entry)
        Next
        ' The trailing space keeps "Blocking 3 " from also matching a count such as 30.
        StringAssert.Contains("Blocking 3 ", Part(main, label).Text)
        ' Selecting an item must copy it into the remove box, which is checked before removing.
        CType(Part(main, list), ListBox).SelectedItem = "beta"
        Assert.AreEqual("beta", Part(main, removeBox).Text)
        Assert.IsEmpty(Click(Part(main, removeButton)))
        Assert.AreEqual({"alpha", "gamma"}, Entries(Part(main, list)))
        StringAssert.Contains("Blocking 2 ", Part(main, label).Text)
        Add(main, addButton, addBox, "delta")
        ' Saving shows exactly one message box; its caption is not checked.
        Assert.AreEqual(1, Click(Part(main, saveButton)).Count)
        ' The file starts with the count, then the entries in list order: after beta is removed
        ' and delta added, that is 3, alpha, gamma, delta.
        Assert.AreEqual({"3", "alpha", "gamma", "delta"}, ReadLines(file).Take(4))
        ' Restart opens new forms in the same working folder, so the list can only come from the
        ' saved file.
        main = Restart()
        Assert.AreEqual({"alpha", "gamma", "delta"}, Entries(Part(main, list)))
        StringAssert.Contains("Blocking 3 ", Part(main, label).Text)
    End Sub

    <TestCaseSource(NameOf(Tabs))>
    Public Sub EmptyAddAndMissingRemoveChangeNothing(show As String, addButton As String, removeButton As String, saveButton As String, addBox As String, removeBox As String, list As String, label As String, file As String)
        Dim main = StartUnlocked()
        Add(main, addButton, addBox, "alpha")
        Part(main, addBox).Text = ""
        ' With the add box empty, the click shows "Required Field Empty" instead of adding.
        Assert.AreEqual({"Required Field Empty"}, Click(Part(main, addButton)))
        Part(main, removeBox).Text = "missing"
        Assert.AreEqual({"Not Found"}, Click(Part(main, removeButton)))
        ' Neither failed action changed the list, so alpha remains its only entry.
        Assert.AreEqual({"alpha"}, Entries(Part(main, list)))
        StringAssert.Contains("Blocking 1 ", Part(main, label).Text)
    End Sub
End Class
