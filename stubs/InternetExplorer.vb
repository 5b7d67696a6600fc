' Stand-in for Internet Explorer, a host program that this machine lacks; built only where the OS is not
' Windows. CreateObject("InternetExplorer.Application") makes this class of the program, which writes the
' address that it is asked to open to standard output.
<System.Runtime.InteropServices.ProgId("InternetExplorer.Application")>
Public Class InternetExplorer
    Public Property Visible As Boolean

    Public Sub Navigate2(ByVal adresse As String)
        Console.WriteLine(adresse)
    End Sub
End Class
