Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Steps in order: show the password form, decode the stored password, restore the timer
    ''' values, the main settings and the timer switch, then load favorites and the three filter
    ''' lists, and finally set the captions. Only the two timer reads sit in Try blocks. A missing
    ''' msp403c.dll, msp404mm.dll, setup.wlf, favz.wlf, loader.wlf, loadurl.wlf or fext.wlf raises
    ''' out of Load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Below the Password Form will popup 
        passwordselect()

        ' Moves focus to the password form that was just shown.
        passwordform.Select()


        'Password Load
        passwdload = My.Computer.FileSystem.ReadAllText("msp403c.dll")

        ' Decodes by subtracting 68 from each character code, the inverse of Button23's encoding.
        ' A stored Chr(165) gives code 97, "a". Each decoded character is appended to password,
        ' which Button23 later compares with the old-password box.
        For z = 0 To passwdload.Length - 1
            midstr = passwdload.Substring(z, 1)
            tch = Asc(midstr)
            tci = tch - 68
            password = password & Chr(tci)

        Next z
        'Load settings for Timer 
        Try
            tsavstr = My.Computer.FileSystem.ReadAllText("msp403t.dll")
            ' The timer file holds two characters whose codes are the scroll values, as Button3
            ' writes them. A 30-minute duration is stored as Chr(30), and Asc reads it back as 30.
            ' A file that is too short, or a code outside a scroll bar's range, raises here, and
            ' the empty Catch leaves the designer values.
            HScrollBar1.Value = Asc(tsavstr.Substring(0, 1))
            HScrollBar2.Value = Asc(tsavstr.Substring(1, 1))
            HScrollBar1.Update()
            HScrollBar2.Update()
            Label14.Text = "Timer Duration " & HScrollBar1.Value & " Minutes"
            Label15.Text = "Restart Wait " & HScrollBar2.Value & " Hours"
        Catch ex As Exception
        End Try

        ' mainmenuload reads msp404mm.dll with no Try, so Load stops here if that file is missing.
        mainmenuload()

        'Settings for Timer Enable
        Dim tsavstrs As String
        Try
            tsavstrs = My.Computer.FileSystem.ReadAllText("msp403te.dll")
            ' Only the exact text "true" ticks CheckBox2. Any other content, or a missing file,
            ' leaves the box as designed.
            If tsavstrs = "true" Then
                Me.CheckBox2.Checked = True
            End If
        Catch ex As Exception
        End Try


        printhead1 = "SYF Safer Internet Filter " & vbCr & vbCr & "URL List - "

        'Load Boot Timer Settings
        Dim tsetup As IO.StreamReader
        ' Reads the three lines in the order Button1 writes them. errorpagestring is read here and
        ' written back by Button1 as it stands.
        tsetup = New IO.StreamReader("setup.wlf")
        TextBox10.Text = tsetup.ReadLine
        TextBox11.Text = tsetup.ReadLine
        errorpagestring = tsetup.ReadLine
        tsetup.Close()


        'Load Favz
        Dim tfavz As IO.StreamReader
        tfavz = New IO.StreamReader("favz.wlf")
        ' The first line gives the number of pairs, and each pair is a name line followed by a URL
        ' line. Button1 always writes 10 pairs. Slots 1 to 10 are shown below whatever the count,
        ' so a file with fewer pairs leaves the later boxes with whatever those array slots held.
        nlines = tfavz.ReadLine
        For lnumber = 1 To nlines
            furltext(lnumber) = tfavz.ReadLine
            favurl(lnumber) = tfavz.ReadLine
        Next lnumber
        tfavz.Close()
        ' Favorite 1's URL goes to favurl1, but favorites 2 to 10 go to TextBox1 to TextBox9, one
        ' number lower. Button1 and the clear buttons use the same mapping.
        favname1.Text = furltext(1)
        favname2.Text = furltext(2)
        favname3.Text = furltext(3)
        favname4.Text = furltext(4)
        favname5.Text = furltext(5)
        favname6.Text = furltext(6)
        favname7.Text = furltext(7)
        favname8.Text = furltext(8)
        favname9.Text = furltext(9)
        favname10.Text = furltext(10)
        favurl1.Text = favurl(1)
        TextBox1.Text = favurl(2)
        TextBox2.Text = favurl(3)
        TextBox3.Text = favurl(4)
        TextBox4.Text = favurl(5)
        TextBox5.Text = favurl(6)
        TextBox6.Text = favurl(7)
        TextBox7.Text = favurl(8)
        TextBox8.Text = favurl(9)
        TextBox9.Text = favurl(10)

        'Load Word Filter List
        Dim twords As IO.StreamReader

        twords = New IO.StreamReader("loader.wlf")
        ' The count line is converted to a number. Each word is lowercased on load, which the
        ' case-insensitive delete in Button8 also matches.
        badwordtotal = twords.ReadLine
        For loopnumber = 1 To badwordtotal
            ' When the file runs out early, ReadLine returns Nothing and ToLower raises. The Catch
            ' skips that slot and the count stays as read.
            Try
                badword(loopnumber) = twords.ReadLine.ToLower
                ListBox1.Items.Add(badword(loopnumber))
            Catch ex As Exception
            End Try

        Next
        twords.Close()
        Label2.Text = "Word Filters - Blocking " & badwordtotal & " Words From View"


        'Load URL Filter List

        Dim turls As IO.StreamReader
        turls = New IO.StreamReader("loadurl.wlf")
        ' Same layout as the word list: a count, then one entry per line. Blank padding lines
        ' after the count are never read.
        numberblockedurl = turls.ReadLine
        For loopnumber = 1 To numberblockedurl
            blockedurl(loopnumber) = turls.ReadLine.ToLower
            ListBox2.Items.Add(blockedurl(loopnumber))

        Next
        turls.Close()
        Label3.Text = "URL Filters - Blocking " & numberblockedurl & " URLs subdomains and variants"

        'Load ext filters
        Dim fext As IO.StreamReader
        fext = New IO.StreamReader("fext.wlf")
        ' Reads the file Button28 writes, in the same count-then-entries layout.
        numberblockedurlext = fext.ReadLine
        For loopnumber = 1 To numberblockedurlext
            blockedurlext(loopnumber) = fext.ReadLine.ToLower
            ListBox3.Items.Add(blockedurlext(loopnumber))

        Next
        fext.Close()
        Label4.Text = "Extension Filters - Blocking " & numberblockedurlext & " URLs extensions"

        ' Label text for buttons on the setup buttons.

        Label30.Text = "BROWZoff technology prevents internet access through a variety of browsers without compromising " & vbCrLf & "other programs accessing the internet. BROWZoff works with Internet Explorer, Netscape," & vbCrLf & "Opera and Mozilla browsers.   "
        ' vbCrLf splits each caption over several lines on the larger buttons.
        Button34.Text = "Enable BROWZoff Technology " & vbCrLf & "----- During -----" & vbCrLf & "Computer Start Up"
        Label33.Text = "BROWZoff technology prevents internet access through a variety of browsers without " & vbCrLf & "compromising other programs accessing the internet. This setting loads BROWZoff technology " & vbCrLf & "when the computer boots.  The only way to access the internet will be the SYF browser,  " & vbCrLf & "or returning to this control panel to disable the BROWZoff technology."
        Label34.Text = "BROWZoff technology prevents internet access through a variety of browsers without " & vbCrLf & "compromising other programs accessing the internet. This setting removes BROWZoff " & vbCrLf & "technology when the computer boots.  Internet access is allowed with all browsers." & vbCrLf
        Button38.Text = "Relaxed Control " & vbCrLf & "-----" & vbCrLf & "Only URL Logger Enabled"
        Button39.Text = "Moderate Control " & vbCrLf & "-----" & vbCrLf & "URL Filter Enabled"
        Button44.Text = "Tight Control " & vbCrLf & "-----" & vbCrLf & "All Filters Enabled"
        Button45.Text = "Full Control " & vbCrLf & "-----" & vbCrLf & "Browse only by Favorites"
        Button46.Text = "Tight Word List " & vbCrLf & "-----" & vbCrLf & "This word list selects key words and their derivitives."
        Button47.Text = "Selective Word List " & vbCrLf & "-----" & vbCrLf & "This word list will be more selective in blocking words.  No derivitives will be blocked."
        Button48.Text = "Short Word List " & vbCrLf & "-----" & vbCrLf & "This is the short word list does not block all offensive words."
        Button49.Text = "Default List " & vbCrLf & "-----" & vbCrLf & "Reset the word list to the original list."

        ' The word-list preset buttons and their two labels start out hidden.
        Label41.Visible = False
        Label42.Visible = False
        Button46.Visible = False
        Button47.Visible = False
        Button48.Visible = False
        Button49.Visible = False


        Button50.Text = "Check for Updates " & vbCrLf & "-----" & vbCrLf & "Visit SYF on the web to check for critical updates to the program."


    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Listbox1 display words
        ListBox1.Visible = True

    End Sub


    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        ' Keeps the label in step while the thumb moves. Load sets the same text after restoring
        ' the value.
        Label14.Text = "Timer Duration " & HScrollBar1.Value & " Minutes"
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    Private Sub HScrollBar2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        Label15.Text = "Restart Wait " & HScrollBar2.Value & " Hours"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Listbox2 show domain urls
        ListBox2.Visible = True
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Listbox3 show extensions
        ListBox3.Visible = True
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        'Add Badword
        If TextBox12.Text = "" Then
            MessageBox.Show("This Field Is Required" & vbCrLf & "It Has Been Left Empty", "Required Field Empty", MessageBoxButtons.OK, MessageBoxIcon.Question)
        Else

            ' Same add pattern as the extension list: raise the count, store the word in the
            ' 1-based slot, and add it to ListBox1. A new word keeps the case it was typed in.
            badwordtotal = badwordtotal + 1
            badword(badwordtotal) = TextBox12.Text
            ListBox1.Items.Add(badword(badwordtotal))
            TextBox12.Text = ""
            Label2.Text = "Word Filters - Blocking " & badwordtotal & " Words From View"
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'Delete Word from badword list
        y = 0
        ' Case-insensitive compaction: each kept word moves down by the number of matches seen so
        ' far. Example: total 3 with one match at slot 2 moves slot 3 into slot 2, and the total
        ' becomes 2.
        For z = 1 To badwordtotal
            If badword(z).ToLower = TextBox13.Text.ToLower Then
                y = y + 1
            Else
                badword(z - y) = badword(z)
            End If
        Next
        ' Items.Remove compares exactly and removes only the first equal item.
        ListBox1.Items.Remove(TextBox13.Text)

        If y = 0 Then
            MessageBox.Show("The Search was completed without finding any instances of your requested word", "Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ListBox1.Show()
            badwordtotal = badwordtotal - y
            Label2.Text = "Word Filters - Blocking " & badwordtotal & " Words From View"
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Selecting a word fills TextBox13 so Button8 can delete it. A cleared selection gives
        ' Nothing, which leaves the box empty.
        TextBox13.Text = ListBox1.SelectedItem
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'Save WordList
        My.Computer.FileSystem.DeleteFile("loader.wlf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Dim twords As IO.StreamWriter
        ' The file was just deleted (DeleteFile raises if it was missing), so AppendText starts an
        ' empty file.
        twords = IO.File.AppendText("loader.wlf")
        twords.WriteLine(badwordtotal)
        For z = 1 To badwordtotal
            ' Empty slots are skipped, but the count line above still includes them. The blank
            ' padding then supplies lines for those reads on load.
            If badword(z) <> "" Then
                twords.WriteLine(badword(z))
            End If
        Next

        ' Pads from count + 1 up to 1200. With 40 words, 1160 blank lines follow them.
        For z = badwordtotal + 1 To 1200
            twords.WriteLine()
        Next
        twords.Close()

        MessageBox.Show("The Filter List has been saved", "Filter List Saved", MessageBoxButtons.OK, MessageBoxIcon.Question)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'favorites save button

        My.Computer.FileSystem.DeleteFile("favz.wlf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Dim tfavz As IO.StreamWriter
        tfavz = IO.File.AppendText("favz.wlf")
        ' The count is the literal 10, followed by exactly ten name/URL pairs in the order Load
        ' reads them.
        tfavz.WriteLine("10")
        tfavz.WriteLine(favname1.Text)
        tfavz.WriteLine(favurl1.Text)
        tfavz.WriteLine(favname2.Text)
        tfavz.WriteLine(TextBox1.Text)
        tfavz.WriteLine(favname3.Text)
        tfavz.WriteLine(TextBox2.Text)
        tfavz.WriteLine(favname4.Text)
        tfavz.WriteLine(TextBox3.Text)
        tfavz.WriteLine(favname5.Text)
        tfavz.WriteLine(TextBox4.Text)
        tfavz.WriteLine(favname6.Text)
        tfavz.WriteLine(TextBox5.Text)
        tfavz.WriteLine(favname7.Text)
        tfavz.WriteLine(TextBox6.Text)
        tfavz.WriteLine(favname8.Text)
        tfavz.WriteLine(TextBox7.Text)
        tfavz.WriteLine(favname9.Text)
        tfavz.WriteLine(TextBox8.Text)
        tfavz.WriteLine(favname10.Text)
        tfavz.WriteLine(TextBox9.Text)
        tfavz.Close()


        ' Rewrites setup.wlf with its three lines in Load's read order. errorpagestring goes back
        ' out as it was read.
        My.Computer.FileSystem.DeleteFile("setup.wlf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Dim tsetup As IO.StreamWriter
        tsetup = IO.File.AppendText("setup.wlf")
        tsetup.WriteLine(TextBox10.Text)
        tsetup.WriteLine(TextBox11.Text)
        tsetup.WriteLine(errorpagestring)
        tsetup.Close()

        MessageBox.Show("Your Favorites List Has Been Saved", "Favorites List Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    Public Sub passwordselect()
        ' Show opens the password form without waiting, so Load keeps running behind it.
        passwordform.Show()

    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        TextBox11.Text = ""
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        TextBox10.Text = ""
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        favname10.Text = ""
        TextBox9.Text = ""
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        TextBox8.Text = ""
        favname9.Text = ""
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TextBox7.Text = ""
        favname8.Text = ""
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TextBox6.Text = ""
        favname7.Text = ""
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TextBox5.Text = ""
        favname6.Text = ""
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TextBox4.Text = ""
        favname5.Text = ""
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TextBox3.Text = ""
        favname4.Text = ""
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TextBox2.Text = ""
        favname3.Text = ""
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TextBox1.Text = ""
        favname2.Text = ""
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        favname1.Text = ""
        favurl1.Text = ""
    End Sub

    Private Sub favname11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles favname11.TextChanged
        ' Setting Text inside its own TextChanged pins the box to HOME. The second assignment
        ' equals the current text, so no further event fires and the handler does not loop.
        favname11.Text = "HOME"
    End Sub

    Private Sub favname12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles favname12.TextChanged
        ' Pins this box to SEARCH the same way.
        favname12.Text = "SEARCH"
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        'change password reveal
        Label19.Visible = True
        ' Reveals the change-password fields. Button23 then performs the change.
        Label20.Visible = True
        Label21.Visible = True
        TextBox14.Visible = True
        TextBox15.Visible = True
        TextBox16.Visible = True
        Button23.Visible = True

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        'Re Encode Password Change
        passwordnew1 = ""

        ' Two checks must both pass: the new password must be typed the same twice, and TextBox14
        ' must equal the decoded current password. Either failure shows the same message and
        ' clears all three boxes.
        If TextBox15.Text = TextBox16.Text Then


            If TextBox14.Text = password Then
                ' Encodes by adding 68 to each character code, the inverse of Load's decoding. "a"
                ' (97) becomes Chr(165).
                For z = 0 To TextBox15.Text.Length - 1
                    midstr = TextBox15.Text.Substring(z, 1)
                    tch = Asc(midstr)
                    tci = tch + 68
                    passwordnew1 = passwordnew1 & Chr(tci)
                Next

                My.Computer.FileSystem.DeleteFile("msp403c.dll", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
                ' The third argument 1 converts to True, meaning append. The file was just deleted
                ' (DeleteFile raises if it was absent), so it ends up holding only the new encoded
                ' text.
                My.Computer.FileSystem.WriteAllText("msp403c.dll", passwordnew1, 1)
                ' Updating the in-memory password means a second change in the same session is
                ' checked against the new value.
                password = TextBox15.Text

            Else
                MessageBox.Show("Passwords do not match, they will not be changed", "Passwords do not match", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox14.Text = ""
                TextBox15.Text = ""
                TextBox16.Text = ""
            End If
        Else
            MessageBox.Show("Passwords do not match, they will not be changed", "Passwords do not match", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox14.Text = ""
            TextBox15.Text = ""
            TextBox16.Text = ""
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'save timer settings
        tsavstr = Chr(HScrollBar1.Value) & Chr(HScrollBar2.Value)
        Try
            ' The empty Catch lets a missing file pass, so the first save also works.
            My.Computer.FileSystem.DeleteFile("msp403t.dll", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception
        End Try

        ' Appending to the just-deleted file leaves exactly the two characters.
        My.Computer.FileSystem.WriteAllText("msp403t.dll", tsavstr, 1)

        Try
            My.Computer.FileSystem.DeleteFile("msp403te.dll", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception
        End Try

        ' Load ticks CheckBox2 only when it reads back exactly "true".
        If CheckBox2.Checked = True Then
            My.Computer.FileSystem.WriteAllText("msp403te.dll", "true", 1)
        Else
            My.Computer.FileSystem.WriteAllText("msp403te.dll", "false", 1)
        End If

        MessageBox.Show("Timer changes are now in effect!", "Timer Setup Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Public Sub mainmenuload()

        'GET MainMenu Settings
        Dim mysettings As IO.StreamReader
        ' Reads the eight lines in the order Button2 and the presets write them: boxes 1, 3, 4, 5,
        ' 6, 7, 8, 9. Load calls this before it reads the timer switch.
        mysettings = New IO.StreamReader("msp404mm.dll")
        mmck1 = mysettings.ReadLine
        mmck3 = mysettings.ReadLine
        mmck4 = mysettings.ReadLine
        mmck5 = mysettings.ReadLine
        mmck6 = mysettings.ReadLine
        mmck7 = mysettings.ReadLine
        mmck8 = mysettings.ReadLine
        mmck9 = mysettings.ReadLine
        mysettings.Close()

        ' Any value other than "true" unchecks the box. That includes Nothing, which ReadLine
        ' returns when the file has fewer than eight lines.
        If mmck1 = "true" Then : CheckBox1.Checked = True : Else : CheckBox1.Checked = False : End If
        If mmck3 = "true" Then : CheckBox3.Checked = True : Else : CheckBox3.Checked = False : End If
        If mmck4 = "true" Then : CheckBox4.Checked = True : Else : CheckBox4.Checked = False : End If
        If mmck5 = "true" Then : CheckBox5.Checked = True : Else : CheckBox5.Checked = False : End If
        If mmck6 = "true" Then : CheckBox6.Checked = True : Else : CheckBox6.Checked = False : End If
        If mmck7 = "true" Then : CheckBox7.Checked = True : Else : CheckBox7.Checked = False : End If
        If mmck8 = "true" Then : CheckBox8.Checked = True : Else : CheckBox8.Checked = False : End If
        If mmck9 = "true" Then : CheckBox9.Checked = True : Else : CheckBox9.Checked = False : End If


    End Sub

    Private Sub OpenURLbutton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenURLbutton.Click
        'open a URL file and show it in the viewer
        If OpenURLfiledialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Keeps the chosen path in urlfile so Printing can reopen the same file.
            urlfile = OpenURLfiledialog.FileName
            urltext = My.Computer.FileSystem.ReadAllText(urlfile)
            UrlTextBox.Text = urltext
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Printing()

    End Sub

    ''' <summary>
    ''' PrintDocument calls this once per page. Each call continues reading streamToPrint where the
    ''' last page stopped, so the stream position carries the state between pages. Example: a margin
    ''' height of 900 and a font height of 15 give 60 lines, drawn at yPos = top + count × 15.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As System.Object, _
              ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        Dim linesPerPage As Single = 0
        Dim yPos As Single = 0
        Dim count As Integer = 0
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = ev.MarginBounds.Top
        Dim line As String = Nothing

        ' Calculate the number of lines per page.
        linesPerPage = ev.MarginBounds.Height / _
           printFont.GetHeight(ev.Graphics)

        ' Print each line of the file.
        While count < linesPerPage
            line = streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit While
            End If
            yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))

            ev.Graphics.DrawString(line, printFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())

            count += 1
        End While

        ' If more lines exist, print another page.
        If (Not line Is Nothing) Then
            ' A non-Nothing line means the loop stopped because the page was full, so
            ' PrintDocument raises another page event.
            ev.HasMorePages = True

        Else
            ev.HasMorePages = False
        End If
    End Sub

    Public Sub Printing()

        ' Opens urlfile into the shared streamToPrint and sets printFont, both of which
        ' pd_PrintPage reads. Print raises the page events before it returns, so the Finally
        ' closes the stream only after the last page. Any error, such as a path the reader cannot
        ' open, is shown by the outer Catch.
        Try
            ' Open the file.
            streamToPrint = _
               New IO.StreamReader(urlfile)
            Try
                ' Create the printer font.
                printFont = New Font("Arial", 10)
                Dim pd As New Drawing.Printing.PrintDocument()
                ' Each call builds a new PrintDocument, so only one handler is ever attached to a
                ' document.
                AddHandler pd.PrintPage, AddressOf Me.pd_PrintPage
                pd.Print()
            Finally
                streamToPrint.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'save the main menu settings
        My.Computer.FileSystem.DeleteFile("msp404mm.dll", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Dim mysettings As IO.StreamWriter
        mysettings = IO.File.AppendText("msp404mm.dll")

        If CheckBox1.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If

        If CheckBox3.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If


        If CheckBox4.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If
        If CheckBox5.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If
        If CheckBox6.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If
        If CheckBox7.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If
        If CheckBox8.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If
        If CheckBox9.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If

        MessageBox.Show("Main setting changes are now complete", "Main Setup Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The lines reach the disk when the writer is closed, after the message box is dismissed.
        mysettings.Close()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        'exit and return to safer internet filter
        System.Diagnostics.Process.Start("SYF.exe")
        Me.Close()

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

        System.Diagnostics.Process.Start("SYF.exe")
        Me.Close()

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        deleteurlfiles.Show()

    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'exit the administration panel
        Me.Close()
    End Sub


    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        'Add Badurl to list
        If TextBox18.Text = "" Then
            MessageBox.Show("This Field Is Required" & vbCrLf & "It Has Been Left Empty", "Required Field Empty", MessageBoxButtons.OK, MessageBoxIcon.Question)
        Else

            ' Same add pattern as the other lists: raise the count, store the URL in its 1-based
            ' slot, then list it and update the label.
            numberblockedurl = numberblockedurl + 1
            blockedurl(numberblockedurl) = TextBox18.Text
            ListBox2.Items.Add(blockedurl(numberblockedurl))
            TextBox18.Text = ""
            Label3.Text = "URL Filters - Blocking " & numberblockedurl & " URLs subdomains and variants"
        End If

    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Fills TextBox17 so Button26 can delete the picked URL.
        TextBox17.Text = ListBox2.SelectedItem
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        'delete the word and the word found in the listbox
        y = 0
        ' Case-insensitive in-place compaction, as for the word list. Kept entries move down by
        ' the number of matches seen so far, and the count drops by y.
        For z = 1 To numberblockedurl
            If blockedurl(z).ToLower = TextBox17.Text.ToLower Then
                y = y + 1
            Else
                blockedurl(z - y) = blockedurl(z)
            End If
        Next
        ' Items.Remove compares exactly and removes only the first equal item.
        ListBox2.Items.Remove(TextBox17.Text)

        If y = 0 Then
            MessageBox.Show("The Search was completed without finding any instances of your requested word", "Not Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ListBox2.Show()
            numberblockedurl = numberblockedurl - y
            Label3.Text = "URL Filters - Blocking " & numberblockedurl & " URLs subdomains and variants"
        End If

    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        'save URL list

        My.Computer.FileSystem.DeleteFile("loadurl.wlf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently)
        Dim turls As IO.StreamWriter
        turls = IO.File.AppendText("loadurl.wlf")
        turls.WriteLine(numberblockedurl)
        For z = 1 To numberblockedurl
            If blockedurl(z) <> "" Then
                turls.WriteLine(blockedurl(z))
            End If
        Next

        ' Runs from the count up to 120, so it writes 121 minus the count blank lines. With 20
        ' URLs, 101 blank lines follow them.
        For z = numberblockedurl To 120
            turls.WriteLine()
        Next
        turls.Close()

        MessageBox.Show("The URL List has been saved", "URL List Saved", MessageBoxButtons.OK, MessageBoxIcon.Question)
    End Sub

    Private Sub SYFMainMenuHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFMainMenuHelpToolStripMenuItem.Click

        ' Each help item hands its page to the shell, which resolves it against the working
        ' directory.
        System.Diagnostics.Process.Start("mmhelp.html")


    End Sub

    Private Sub SYFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFToolStripMenuItem.Click
        System.Diagnostics.Process.Start("wfhelp.html")
    End Sub

    Private Sub SYFURLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFURLToolStripMenuItem.Click
        System.Diagnostics.Process.Start("urlhelp.html")
    End Sub

    Private Sub SYFExtensionFiltersHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFExtensionFiltersHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("efhelp.html")
    End Sub

    Private Sub SYFTimerHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SYFTimerHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("tmhelp.html")
    End Sub
End Class
