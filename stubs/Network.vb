' Stand-in for one member of the Windows Visual Basic run-time, built only where the OS is not Windows.
' The Windows run-time's My.Computer.Network.DownloadFile creates the target folder, and Form5 counts
' on it; Mono's does not. This creates the folder and hands on to the download.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Network As FolderCreatingNetwork
            Get
                Return New FolderCreatingNetwork()
            End Get
        End Property
    End Class

    Friend Class FolderCreatingNetwork
        Inherits Global.Microsoft.VisualBasic.Devices.Network

        Public Shadows Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(destinationFileName.Replace("\"c, IO.Path.DirectorySeparatorChar)))
            MyBase.DownloadFile(address, destinationFileName, userName, password)
        End Sub
    End Class
End Namespace
