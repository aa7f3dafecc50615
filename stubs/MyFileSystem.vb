' Stand-in for Mono's My.Computer.FileSystem: its DeleteFile(file, UIOption, RecycleOption)
' calls DeleteDirectory and throws. This hands each member that the program calls through
' My.Computer.FileSystem on to the shared Microsoft.VisualBasic.FileIO.FileSystem, which works.
Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly fileSystemStandIn As New FileSystemStandIn

        Public Shadows ReadOnly Property FileSystem() As FileSystemStandIn
            Get
                Return fileSystemStandIn
            End Get
        End Property
    End Class

    Friend Class FileSystemStandIn
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub

        Public Function ReadAllText(ByVal file As String) As String
            Return FileIO.FileSystem.ReadAllText(file)
        End Function

        Public Sub WriteAllText(ByVal file As String, ByVal text As String, ByVal append As Boolean)
            FileIO.FileSystem.WriteAllText(file, text, append)
        End Sub

        Public Sub CopyFile(ByVal sourceFileName As String, ByVal destinationFileName As String)
            FileIO.FileSystem.CopyFile(sourceFileName, destinationFileName)
        End Sub

        Public Function FileExists(ByVal file As String) As Boolean
            Return FileIO.FileSystem.FileExists(file)
        End Function
    End Class
End Namespace
