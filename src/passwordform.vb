Public Class passwordform
    Dim passwordaccepted As Boolean

    Private Sub passwordform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'The main form stays locked until the right password is typed. It is locked once the message
        'loop runs: under Mono a main form disabled before Application.Run can't be enabled again.
        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() Form1.Enabled = False))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = Form1.password Then
            passwordaccepted = True
            Form1.Enabled = True
            Me.Close()
        Else
            MessageBox.Show("The password you entered is not correct" & vbCrLf & "Please try again", "Incorrect Password", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Text = ""
        End If
    End Sub

    Private Sub passwordform_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'Without the right password the program ends (Mono ignores Close on the disabled main form)
        If Not passwordaccepted Then
            Form1.Dispose()
        End If
    End Sub
End Class
