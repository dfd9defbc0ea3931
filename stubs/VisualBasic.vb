' Stand-in for one member of Microsoft.VisualBasic that is seen to fail under Mono: MkDir of a
' folder that exists raises error 57 there, where the .NET Framework raises 75 (path/file access
' error), which the project chooser tests for.
Public Module VisualBasicFileSystem

    Public Sub MkDir(ByVal Path As String)
        If IO.Directory.Exists(Path) Then Err.Raise(75)
        Microsoft.VisualBasic.FileSystem.MkDir(Path)
    End Sub

End Module
