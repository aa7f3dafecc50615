Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Preset that turns CheckBox1 and CheckBox4 on and CheckBox5 to CheckBox8 off. Every preset
    ''' then rewrites the whole file from the current box states.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' The boxes are set before the file is written because every line below reads a box's
        ' current state, not a constant.
        CheckBox1.Checked = True
        CheckBox4.Checked = True
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        ' Delete followed by AppendText yields a fresh file holding only the eight lines below.
        ' DeleteFile raises if msp404mm.dll is absent, so the file must already exist.
        My.Computer.FileSystem.DeleteFile("msp404mm.dll", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Dim mysettings As System.IO.StreamWriter
        mysettings = File.AppendText("msp404mm.dll")
        ' The line order must match mainmenuload, which reads the eight lines back into CheckBox1,
        ' 3, 4, 5, 6, 7, 8 and 9. Any change of order here would set the wrong boxes on the next
        ' load. CheckBox2 is not in this file, because Button3 keeps it in msp403te.dll.
        If CheckBox1.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If
        ' No preset sets CheckBox3, so this line keeps whatever the user last chose.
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
        ' CheckBox9 is also left alone by every preset and is written as it stands.
        If CheckBox9.Checked Then
            mysettings.WriteLine("true")
        Else
            mysettings.WriteLine("false")
        End If
        ' The message box appears while the writer is still open. The buffered lines reach the
        ' disk when Close runs after the box is dismissed.
        MessageBox.Show("Main setting changes are now complete", "Main Setup Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        mysettings.Close()
    End Sub

    ''' <summary>
    ''' Same as the Button38 preset, with CheckBox7 also on.
    ''' </summary>
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' Form1_Load captions this button "Moderate Control". The order of the six assignments
        ' does not matter, since the file is written only after all of them.
        CheckBox1.Checked = True
        CheckBox4.Checked = True
        CheckBox7.Checked = True
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox8.Checked = False
        ' The file is rewritten the same way, with the same eight-line order that mainmenuload
        ' depends on.
        My.Computer.FileSystem.DeleteFile("msp404mm.dll", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Dim mysettings As System.IO.StreamWriter
        mysettings = File.AppendText("msp404mm.dll")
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
        mysettings.Close()
    End Sub

    ''' <summary>
    ''' Turns on every box the presets touch: CheckBox1 and CheckBox4 to CheckBox8.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' Form1_Load captions this button "Tight Control". All six boxes are set to True, so only
        ' the CheckBox3 and CheckBox9 lines can still be written as false.
        CheckBox1.Checked = True
        CheckBox4.Checked = True
        CheckBox7.Checked = True
        CheckBox5.Checked = True
        CheckBox6.Checked = True
        CheckBox8.Checked = True
        ' The file is rewritten in the same way and the same order as the other presets.
        My.Computer.FileSystem.DeleteFile("msp404mm.dll", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Dim mysettings As System.IO.StreamWriter
        mysettings = File.AppendText("msp404mm.dll")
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
        mysettings.Close()
    End Sub

    ''' <summary>
    ''' Same as the Button44 preset, but with CheckBox1 off.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' Form1_Load captions this button "Full Control". Clearing CheckBox1 is the only
        ' difference from Button44, so the file's first line becomes "false".
        CheckBox1.Checked = False
        CheckBox4.Checked = True
        CheckBox7.Checked = True
        CheckBox5.Checked = True
        CheckBox6.Checked = True
        CheckBox8.Checked = True
        ' The file is rewritten in the same way and the same order as the other presets.
        My.Computer.FileSystem.DeleteFile("msp404mm.dll", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Dim mysettings As System.IO.StreamWriter
        mysettings = File.AppendText("msp404mm.dll")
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
        mysettings.Close()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' The shell opens the page with the program associated with .html, resolved against the
        ' working directory.
        System.Diagnostics.Process.Start("update.html")
    End Sub

    Private Sub SpecialConsiderationsManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialConsiderationsManualToolStripMenuItem.Click
        ' The PDF opens in whatever program the shell associates with .pdf.
        System.Diagnostics.Process.Start("scm.pdf")
    End Sub
End Class
