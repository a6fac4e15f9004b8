' Stand-in, compiled only off Windows: Mono's My.Computer.FileSystem.CopyFile with a UIOption copies a
' directory instead of the file. This shadows My.Computer.FileSystem with just the members that Form1
' calls, each handed on to Microsoft.VisualBasic.FileIO.FileSystem, which does the work here.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property FileSystem As New FileSystemProxy()

        Friend Class FileSystemProxy

            Public Function FileExists(file As String) As Boolean
                Return Microsoft.VisualBasic.FileIO.FileSystem.FileExists(file)
            End Function

            Public Sub DeleteFile(file As String)
                Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(file)
            End Sub

            Public Sub MoveFile(sourceFileName As String, destinationFileName As String, Optional overwrite As Boolean = False)
                Microsoft.VisualBasic.FileIO.FileSystem.MoveFile(sourceFileName, destinationFileName, overwrite)
            End Sub

            Public Sub CopyFile(sourceFileName As String, destinationFileName As String, showUI As Microsoft.VisualBasic.FileIO.UIOption, onUserCancel As Microsoft.VisualBasic.FileIO.UICancelOption)
                Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(sourceFileName, destinationFileName, showUI, onUserCancel)
            End Sub
        End Class
    End Class
End Namespace
