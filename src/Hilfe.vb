''' <summary>
''' Help dialog that fills its labels on load with contact text and usage notes, opens a website in
''' Internet Explorer when the picture is clicked, and opens a PDF manual from the program folder
''' when the manual button is clicked.
''' </summary>
Public Class Hilfe
    ''' <summary>
    ''' Read once when the form is created; cmdmanual_Click appends the manual's file name to it.
    ''' </summary>
    Dim path As String = Application.StartupPath

    Private Sub Hilfe_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "© 2004-2012 by Beispiel Software GbR," & vbCrLf & _
            "12345 Musterstadt," & vbCrLf & _
            "Fon (0000) 000 00-0"
        ' Chr(34) wraps the example profile path in double quotes.
        lblprefsjs.Text = "Die Prefs.js Datei muss ausgewählt werden um den Mozilla Firefox Proxy zu ändern." & vbCrLf & _
            "Die Datei befindet sich im Pfad:" & vbCrLf & Chr(34) & "C:\Users\BENUTZERNAME\AppData\Roaming\Mozilla\Firefox\Profiles\ZUFÄLLIGE ZAHL.default\" & Chr(34)
        lblie.Text = "Der Proxy im Internet Explorer kann im laufenden Betrieb geändert werden."
        lblip.Text = "Um die IP Adresse erfolgreich zu ändern, " & vbCrLf & _
            "dürfen die Netzwerkverbindungen nicht geöffnet sein."

    End Sub

    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        ' Late-bound COM automation; CreateObject throws if the InternetExplorer.Application class
        ' is not registered.
        Dim ieapp = CreateObject("InternetExplorer.Application")
        ieapp.Visible = True
        ieapp.Navigate2("www.beispielsoftware.example")
    End Sub

    Private Sub cmdmanual_Click(sender As System.Object, e As System.EventArgs) Handles cmdmanual.Click
        ' The manual must lie in the program folder; Process.Start opens it with whatever program
        ' is associated with PDF files.
        Process.Start(path & "\Handbuch.pdf") ' hier wird das Handbuch aufgerufen
    End Sub
End Class
