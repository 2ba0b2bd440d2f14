' Stand-in for My.Computer.FileSystem (Microsoft.VisualBasic's FileSystemProxy) in MacOper.exe: Mono's
' proxy hands DeleteFile(file, showUI, recycle) to DeleteDirectory, which fails on a file, so a download
' from an empty reader could not delete the old temp\rlx.xml. Each member MacOper calls hands on to
' Microsoft.VisualBasic.FileIO.FileSystem's, as the proxy means to.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New FileSystemStandIn
    End Class

    Friend Class FileSystemStandIn
        Public Function CombinePath(ByVal baseDirectory As String, ByVal relativePath As String) As String
            Return FileIO.FileSystem.CombinePath(baseDirectory, relativePath)
        End Function
        Public Function FileExists(ByVal file As String) As Boolean
            Return FileIO.FileSystem.FileExists(file)
        End Function
        Public Function DirectoryExists(ByVal directory As String) As Boolean
            Return FileIO.FileSystem.DirectoryExists(directory)
        End Function
        Public Sub CreateDirectory(ByVal directory As String)
            FileIO.FileSystem.CreateDirectory(directory)
        End Sub
        Public Sub DeleteFile(ByVal file As String, ByVal showUI As FileIO.UIOption, ByVal recycle As FileIO.RecycleOption)
            FileIO.FileSystem.DeleteFile(file, showUI, recycle)
        End Sub
    End Class
End Namespace
