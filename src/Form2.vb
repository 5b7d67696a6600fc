''' <summary>
''' Stores the dialog's proxy and network settings in proxyip.txt in the program folder, one value
''' per line. On load, the form calls Form1.einstellungenladen. Saving writes every line, then
''' closes the form. Applying saves the same way and then restarts the whole application.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Holds the startup folder, read once when the form is created; save builds the path of
    ''' proxyip.txt from it.
    ''' </summary>
    Dim path As String = Application.StartupPath
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.einstellungenladen()
    End Sub


    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        save()
        Me.Close()

    End Sub

    Private Sub cmdanzeigeanwenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdanzeigeanwenden.Click
        ' PerformClick runs cmdsave_Click, so the file is fully written and the form closed before
        ' Restart starts the program again.
        cmdsave.PerformClick()
        Application.Restart()
    End Sub

    Private Sub openfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Die Datei befindet sich im Pfad:" & vbCrLf & """" & "C:\Users\BENUTZERNAME\AppData\Roaming\Mozilla\Firefox\Profiles\ZUFÄLLIGE ZAHL.default\""")
        ' The pattern *.js* matches any extension that begins with .js.
        OpenFileDialog1.Filter = "JS Dateien (*.js*)|*.js*"
        OpenFileDialog1.FilterIndex = 1
    End Sub


    Private Sub ComboBoxnetzwerkadapter_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxnetzwerkadapter.SelectedIndexChanged
        ' Copies the selected adapter into the text box, because save reads the text box, not the
        ' combo box.
        txtnetzwerkadapter.Text = ComboBoxnetzwerkadapter.Text
    End Sub

    ''' <summary>
    ''' The file is read by position, so the order of lines must not change; each value goes on its
    ''' own line, and blank lines hold their slots.
    ''' </summary>
    Public Sub save()
        ' Called without arguments, FileClose closes every file opened through FileOpen before the
        ' file is rewritten.
        FileClose()
        ' This StreamWriter constructor replaces any existing proxyip.txt rather than appending to
        ' it.
        Using PROXY As New System.IO.StreamWriter(path & "\proxyip.txt")
            PROXY.Write(txtproxy.Text)
            PROXY.WriteLine()
            PROXY.Write(txtip.Text)
            PROXY.WriteLine()
            PROXY.Write(txtsubnet.Text)
            PROXY.WriteLine()
            PROXY.Write(txtgateway.Text)
            PROXY.WriteLine()
            PROXY.Write(txtbdns.Text)
            PROXY.WriteLine()
            PROXY.Write(txtadns.Text)
            PROXY.WriteLine()
            PROXY.Write(txtnetzwerkadapter.Text)
            PROXY.WriteLine()
            PROXY.Write("") 'Platzhalter für Benutzer und Passwort
            PROXY.WriteLine() 'Platzhalter für Benutzer und Passwort
            PROXY.Write("") 'Platzhalter für Benutzer und Passwort
            PROXY.WriteLine() 'Platzhalter für Benutzer und Passwort
            'netzwerkchk
            If chknetzwerk.Checked = True Then
                PROXY.Write("1")
            Else
                PROXY.Write("0")
            End If
            PROXY.WriteLine()
            'proxychk
            If chkproxy.Checked = True Then
                PROXY.Write("1")
            Else
                PROXY.Write("0")
            End If
            PROXY.WriteLine()
            PROXY.Write("") 'Platzhalter für Benutzer und Passwort
            PROXY.WriteLine() 'Platzhalter für Benutzer und Passwort
            ' This box is multiline; its lines are joined with ";", the separator of the IE bypass
            ' list, so Secure, FTP and Socks keep their positions.
            PROXY.Write(Join(txtieproxyausnahmen.Lines, ";"))
            PROXY.WriteLine()
            PROXY.Write(txtsecure.Text)
            PROXY.WriteLine()
            PROXY.Write(txtftp.Text)
            PROXY.WriteLine()
            PROXY.Write(txtsocks.Text)
            PROXY.WriteLine()
            PROXY.Close()
        End Using
    End Sub
End Class
