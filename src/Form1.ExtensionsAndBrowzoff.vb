Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub SYFFavoritesHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFFavoritesHelpToolStripMenuItem.Click
        ' Process.Start with a bare document name hands it to the shell. The shell resolves the
        ' name against the current working directory and opens it with the program associated with
        ' .html. The other help items work the same way.
        Process.Start("favhelp.html")

    End Sub

    Private Sub SYFURLViewerHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFURLViewerHelpToolStripMenuItem.Click
        Process.Start("viewerhelp.html")
    End Sub

    Private Sub SYFPasswordAdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFPasswordAdToolStripMenuItem.Click
        Process.Start("pswdhelp.html")
    End Sub

    Private Sub VisitSYFOnTheInternetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitSYFOnTheInternetToolStripMenuItem.Click
        Process.Start("redir.html")
    End Sub


    ''' <summary>
    ''' Adds the typed extension to the 1-based blockedurlext array and to ListBox3. The count is
    ''' raised first, so slot 0 stays unused and the new entry sits at index numberblockedurlext,
    ''' the range every save and load loop walks. The entry keeps the case it was typed in, while
    ''' entries loaded from file are lowercased.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click

        If TextBox20.Text = "" Then
            MessageBox.Show("This Field Is Required" & vbNewLine & "It Has Been Left Empty", "Required Field Empty", MessageBoxButtons.OK, MessageBoxIcon.Question)
        Else
            numberblockedurlext = numberblockedurlext + 1
            blockedurlext(numberblockedurlext) = TextBox20.Text
            ListBox3.Items.Add(blockedurlext(numberblockedurlext))
            TextBox20.Text = ""
            Label4.Text = "Extension Filters - Blocking " & numberblockedurlext & " URLs extensions"
        End If

    End Sub


    ''' <summary>
    ''' Removes every entry equal to TextBox19, ignoring case, by compacting in place. y counts the
    ''' matches seen so far, and each kept entry moves down y slots. Example: [a, b, a, c] with
    ''' count 4, removing "a", gives y = 2, slots 1..2 = b, c, and count 2. Slots 3..4 keep old text
    ''' but lie past the count that all loops use.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click

        y = 0
        For z = 1 To numberblockedurlext
            If blockedurlext(z).ToLower() = TextBox19.Text.ToLower Then
                y = y + 1 'found something
            Else
                blockedurlext(z - y) = blockedurlext(z)
            End If
        Next
        ' Items.Remove compares exactly and drops only the first list item equal to the text. It
        ' does nothing when no item matches.
        ListBox3.Items.Remove(TextBox19.Text)
        If y = 0 Then
            MessageBox.Show("The Search was completed without finding any instances of your requested word", "Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ListBox3.Show()
            numberblockedurlext = numberblockedurlext - y
            Label4.Text = "Extension Filters - Blocking " & numberblockedurlext & " URLs extensions"
        End If


    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' Copies the picked entry into the delete box so Button29 can remove it.
        TextBox19.Text = ListBox3.SelectedItem

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click

        ' Deleting and then appending rebuilds the file from nothing. DeleteFile raises when
        ' fext.wlf is absent, so the file must already exist before a save.
        My.Computer.FileSystem.DeleteFile("fext.wlf", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Dim fext As System.IO.StreamWriter = System.IO.File.AppendText("fext.wlf")
        ' File layout: the count on the first line, then the non-empty entries, then blank padding
        ' lines.
        fext.WriteLine(numberblockedurlext)
        For z = 1 To numberblockedurlext
            If blockedurlext(z) <> "" Then
                fext.WriteLine(blockedurlext(z))
            End If
        Next
        ' The loop runs from the count up to 120, so it writes 121 minus the count blank lines.
        ' With 5 extensions, 116 blank lines follow them.
        For z = numberblockedurlext To 120
            fext.WriteLine()
        Next
        fext.Close()
        MessageBox.Show("The URL Extension List has been saved", "URL Extension List Saved", MessageBoxButtons.OK, MessageBoxIcon.Question)


    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' Five passes. Each one kills every running browzoff process, then spins for 0.2 s, about
        ' 1 s in all.
        For z = 1 To 5
            Dim p As Process
            ' GetProcessesByName matches the process name without the .exe extension.
            ' CloseMainWindow sends a close request first, then Kill ends the process outright.
            ' Repeating this five times also ends an instance that starts again within the second.
            For Each p In Process.GetProcessesByName("browzoff")
                p.CloseMainWindow()
                p.Kill()
            Next

            Dim Start, Finish As Double
            ' Timer gives the seconds elapsed since midnight. This loop busy-waits on the UI
            ' thread, so the form stays unresponsive during each 0.2 s pause.
            Start = Timer
            Finish = Start + 0.2
            Do While Timer < Finish
            Loop
        Next
        MessageBox.Show("BROWZoff Technology stopped." & vbNewLine & "Access to Internet Browsers allowed", "BROWZoff Technology", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        ' Starts browzoff.exe from the working directory. Button31 later finds it by the process
        ' name browzoff.
        process.start("browzoff.exe")
        MessageBox.Show("BROWZoff Technology started." & vbNewLine & "Access to Internet Browsers DENIED", "BROWZoff Technology", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Try
            ' CopyFile without an overwrite flag raises if the target already exists. It also
            ' raises when the source or the folder is missing. Every such error reaches the Catch
            ' and its message.
            My.Computer.FileSystem.CopyFile("browzoff.exe", "C:\Documents and Settings\All Users\Start Menu\Programs\Startup\browzoff.exe")
            MessageBox.Show("BROWZoff Technology installed in startup." & vbNewLine & "Internet access will be disabled upon system startup." & vbNewLine & vbNewLine & "You must restart your computer for the BROWZoff" & vbNewLine & "technology to take effect!", "BROWZoff Technology", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            MessageBox.Show("BROWZoff could not initiate to add itself" & vbNewLine & "To the start panel", "BROWZoff Technology", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Try
            ' DeleteFile raises when the file is absent, which the Catch reports as shown.
            My.Computer.FileSystem.DeleteFile("C:\Documents and Settings\All Users\Start Menu\Programs\Startup\browzoff.exe", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            MessageBox.Show("BROWZoff removed from startup." & vbNewLine & vbNewLine & "You must restart your computer for these settings to take place!", "BROWZoff Technology", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            MessageBox.Show("Unable to remove BROWZoff from startup." & vbNewLine & "The file may not be present, or it may have been renamed.", "BROWZoff Technology", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Process.Start("bthelp.html")
    End Sub


End Class
