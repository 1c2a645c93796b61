' Stand-in for My.Computer.FileSystem when the build is not on Windows: Mono's Visual Basic run-time
' runs the directory copy for My.Computer.FileSystem.CopyFile. It holds only the two members the
' program calls, each handing on to Microsoft.VisualBasic.FileIO.FileSystem's own member.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New MyFileSystem
    End Class

    Friend Class MyFileSystem
        Public Sub CopyFile(sourceFileName As String, destinationFileName As String, showUI As FileIO.UIOption, onUserCancel As FileIO.UICancelOption)
            FileIO.FileSystem.CopyFile(sourceFileName, destinationFileName, showUI, onUserCancel)
        End Sub

        Public Function OpenTextFileWriter(file As String, append As Boolean, encoding As System.Text.Encoding) As IO.StreamWriter
            Return FileIO.FileSystem.OpenTextFileWriter(file, append, encoding)
        End Function
    End Class
End Namespace
