' Stand-in for the update server http://downloads.example/, which can't be had here. The program reaches
' it as its HTTP proxy (http_proxy=http://127.0.0.1:<port>). It serves the files of the folder named at
' its start, found by the last segment of the requested URL's path whatever the host, and answers 404 for
' anything else. The credentials that the program sends are not checked.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class UpdateServer
    Private ReadOnly ordner As String
    Private ReadOnly listener As TcpListener

    ''' <summary>Serves the folder on 127.0.0.1 at the port; port 0 takes a free one.</summary>
    Public Sub New(ByVal ordner As String, ByVal port As Integer)
        Me.ordner = ordner
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim thread As New Thread(AddressOf Annehmen) With {.IsBackground = True}
        thread.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Private Sub Annehmen()
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New StreamReader(stream, Encoding.ASCII)
                ' "GET http://downloads.example/name.exe HTTP/1.1", then the headers up to an empty line.
                Dim ziel = reader.ReadLine().Split(" "c)(1)
                Do While reader.ReadLine() <> ""
                Loop
                Dim datei = Path.Combine(ordner, ziel.Substring(ziel.LastIndexOf("/"c) + 1))
                Dim gefunden = File.Exists(datei)
                Dim inhalt As Byte() = If(gefunden, File.ReadAllBytes(datei), New Byte() {})
                Dim kopf = If(gefunden, "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
                    "Content-Length: " & inhalt.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
                stream.Write(Encoding.ASCII.GetBytes(kopf), 0, kopf.Length)
                stream.Write(inhalt, 0, inhalt.Length)
            End Using
        Loop
    End Sub

    ''' <summary>UpdateServer.exe folder [port]; the port is 8080 unless given.</summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim server As New UpdateServer(args(0), If(args.Length > 1, CInt(args(1)), 8080))
        Console.WriteLine("Update server stand-in on http://127.0.0.1:" & server.Port & "/ serving " & args(0))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class
