' Stand-in for one member of Mono's Visual Basic run-time: My.Computer.FileSystem.CopyFile with
' UIOption and UICancelOption. Mono's FileSystemProxy.CopyFile(String, String, UIOption,
' UICancelOption) calls CopyDirectory and throws DirectoryNotFoundException for a file, so
' My.Computer.FileSystem here hands that call on to FileIO.FileSystem.CopyFile, which copies it.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property FileSystem() As MyFileSystem
            Get
                Return New MyFileSystem()
            End Get
        End Property
    End Class

    Friend Class MyFileSystem
        Public Sub CopyFile(ByVal sourceFileName As String, ByVal destinationFileName As String, ByVal showUI As FileIO.UIOption, ByVal onUserCancel As FileIO.UICancelOption)
            FileIO.FileSystem.CopyFile(sourceFileName, destinationFileName, showUI, onUserCancel)
        End Sub
    End Class
End Namespace
