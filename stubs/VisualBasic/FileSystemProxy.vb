' Stand-in for My.Computer.FileSystem, built only where not on Windows (see the .vbproj). In Mono's Microsoft.VisualBasic
' (6.8), MyServices.FileSystemProxy.CopyFile(source, destination, UIOption, UICancelOption) calls FileSystem.CopyDirectory,
' so a file copied that way throws DirectoryNotFoundException. This proxy has the members the program calls and hands them
' to Microsoft.VisualBasic.FileIO.FileSystem, whose CopyFile copies the file.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly m_FileSystem As New FileSystemProxy

        Public Shadows ReadOnly Property FileSystem As FileSystemProxy
            Get
                Return m_FileSystem
            End Get
        End Property

    End Class

    Friend Class FileSystemProxy

        Public Function FileExists(file As String) As Boolean
            Return Microsoft.VisualBasic.FileIO.FileSystem.FileExists(file)
        End Function

        Public Function GetFileInfo(file As String) As System.IO.FileInfo
            Return Microsoft.VisualBasic.FileIO.FileSystem.GetFileInfo(file)
        End Function

        Public Sub CopyFile(sourceFileName As String, destinationFileName As String, showUI As Microsoft.VisualBasic.FileIO.UIOption, onUserCancel As Microsoft.VisualBasic.FileIO.UICancelOption)
            Microsoft.VisualBasic.FileIO.FileSystem.CopyFile(sourceFileName, destinationFileName, showUI, onUserCancel)
        End Sub

        Public Sub MoveFile(sourceFileName As String, destinationFileName As String)
            Microsoft.VisualBasic.FileIO.FileSystem.MoveFile(sourceFileName, destinationFileName)
        End Sub

    End Class

End Namespace
