''' <summary>
''' Permanently deletes the .ulf files in the process's current working directory when Button1 is
''' clicked, then reports and closes; Button2 only closes the form.
''' </summary>
Public Class deleteurlfiles
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' The pattern also matches extensions that only start with ulf, such as .ulfx
            For Each foundFile As String In _
           System.IO.Directory.GetFiles( _
            System.IO.Directory.GetCurrentDirectory(), "*.ulf")

                ' ToLower makes the match case-insensitive, so .ULF files are deleted too.
                If System.IO.Path.GetExtension(foundFile).ToLower() = ".ulf" Then
                    ' Files bypass the Recycle Bin.
                    My.Computer.FileSystem.DeleteFile(foundFile, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
                End If
            Next
        Catch ex As Exception
            ' An exception ends the loop, leaving later files in place.
            Console.WriteLine("The process failed: {0}", ex.ToString())
        End Try
        ' Shown even after a failure, since it follows the Try block.
        MessageBox.Show("done")
        Me.Close()
    End Sub

End Class
