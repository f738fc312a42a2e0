' Stand-in for three members of My.Computer.FileSystem (Microsoft.VisualBasic), for Mono only.
' Mono's FileSystem takes a backslash as part of a file name and matches names case by case, so
' Backup and Restore, which build Windows paths such as "\BelroLio\Colour Matching\CMData.DLL",
' find nothing there. These members turn the backslashes into this system's separator and, as
' Windows does, take an existing file whose name differs only in case, then do the real work
' through System.IO. Every other member of My.Computer stays Microsoft.VisualBasic's own.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property FileSystem() As FileSystemStandIn
            Get
                Return New FileSystemStandIn
            End Get
        End Property
    End Class

    Friend Class FileSystemStandIn

        Private Shared Function LocalPath(ByVal path As String) As String
            path = path.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
            Dim folder As String = System.IO.Path.GetDirectoryName(path)
            If System.IO.Directory.Exists(folder) Then
                For Each entry As String In System.IO.Directory.GetFileSystemEntries(folder)
                    If String.Compare(entry, path, True) = 0 Then Return entry
                Next
            End If
            Return path
        End Function

        Public Function DirectoryExists(ByVal directory As String) As Boolean
            Return System.IO.Directory.Exists(LocalPath(directory))
        End Function

        Public Sub CreateDirectory(ByVal directory As String)
            System.IO.Directory.CreateDirectory(LocalPath(directory))
        End Sub

        Public Sub CopyFile(ByVal sourceFileName As String, ByVal destinationFileName As String, ByVal overwrite As Boolean)
            System.IO.File.Copy(LocalPath(sourceFileName), LocalPath(destinationFileName), overwrite)
        End Sub
    End Class
End Namespace
