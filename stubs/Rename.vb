' Stand-in for one member of Visual Basic's run-time library, not part of the program itself.
' On Windows, Rename of a file to the name it already has succeeds and changes nothing; under Mono
' it throws IOException (File already exists). This Rename takes that case as done and hands every
' other call on to Microsoft.VisualBasic.FileSystem.Rename.
Namespace Global.Microsoft.VisualBasic

    Friend Module RenameStandIn

        Public Sub Rename(ByVal OldPath As String, ByVal NewPath As String)
            If System.IO.File.Exists(OldPath) AndAlso System.IO.Path.GetFullPath(OldPath) = System.IO.Path.GetFullPath(NewPath) Then
                Exit Sub
            End If
            Microsoft.VisualBasic.FileSystem.Rename(OldPath, NewPath)
        End Sub
    End Module
End Namespace
