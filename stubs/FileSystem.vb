' Stand-in for one member of Mono's VB runtime: there My.Computer.FileSystem.DeleteFile(file,
' UIOption, RecycleOption) calls DeleteDirectory and throws DirectoryNotFoundException. This
' My.Computer.FileSystem hands DeleteFile on to Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile,
' which works, and RenameFile and GetFileInfo on to the same calls that the runtime's makes.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New FileSystemStandIn
    End Class

    Friend Class FileSystemStandIn
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub

        Public Sub RenameFile(ByVal file As String, ByVal newName As String)
            FileIO.FileSystem.RenameFile(file, newName)
        End Sub

        Public Function GetFileInfo(ByVal file As String) As IO.FileInfo
            Return FileIO.FileSystem.GetFileInfo(file)
        End Function
    End Class
End Namespace
