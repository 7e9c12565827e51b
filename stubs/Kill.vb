' Stand-in for Microsoft.VisualBasic.FileSystem.Kill, whose Mono version treats the whole path as a
' search pattern in the current folder. Being in the program's root namespace, this is what the
' program's unqualified Kill calls reach.
Module KillStandIn
    ''' <summary>Deletes the named file; FileNotFoundException when there is none.</summary>
    Public Sub Kill(PathName As String)
        If Not System.IO.File.Exists(PathName) Then Throw New System.IO.FileNotFoundException("File not found.", PathName)
        System.IO.File.Delete(PathName)
    End Sub
End Module
