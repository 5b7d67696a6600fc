Imports System.Net
Imports System.IO

Public Class Form5

    ''' <summary>
    ''' Both timers change the same label. Timer1 adds a dot on each tick and Timer2 resets the
    ''' text, so how many dots show depends on their relative intervals.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Es wird nach Updates gesucht.."
        Timer1.Start()
        Timer2.Start()
        Timer1.Enabled = True
        Timer2.Enabled = True
        Application.DoEvents()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Text = Label1.Text & "."
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Label1.Text = "Es wird nach Updates gesucht."
    End Sub

    Sub updateprüfen()
        ' The checks below block the UI thread, so showing, refreshing and pumping messages first
        ' is what lets the form paint. The timers only tick during the DoEvents calls.
        Me.Show()
        Me.Refresh()
        Application.DoEvents()

        Dim name As String
        Dim zahl_in_text As Integer
        Dim version As Integer
        Dim gefunden As Boolean
        Dim ergebnis As MsgBoxResult
        Dim versionsnummer As String
        Dim name_mit_erweiterung As String

        ' Major and Minor are joined as text before becoming an Integer. Version 1.2 gives "12",
        ' so 12. Version 1.10 gives 110, so the loop from 111 to 99 never runs and "no update" is
        ' reported.
        version = My.Application.Info.Version.Major & My.Application.Info.Version.Minor
        name = My.Application.Info.AssemblyName

        gefunden = False
        ' Candidate files are probed in ascending order, name13.exe up to name99.exe for version
        ' 1.2. The first one found ends the search, whatever the user answers.
        For zahl As Integer = version + 1 To 99

            zahl_in_text = zahl
            name_mit_erweiterung = name & zahl_in_text & ".exe"
            If CheckIfhttpFileExists("http://downloads.example/" & name_mit_erweiterung) = True Then

                ' The form is closed before any dialog appears, so the questions show without it.
                Me.Close()
                Me.Dispose()

                ' An earlier download lets the user install straight away. End exits the process
                ' so the batch can replace the running executable.
                If System.IO.File.Exists(Application.StartupPath & "\update\" & name_mit_erweiterung) = True Then
                    ergebnis = MsgBox("Update wurde schon heruntergeladen," & ControlChars.NewLine _
                                      & "möchten sie das Update installieren?", MsgBoxStyle.YesNo)
                    If ergebnis = MsgBoxResult.Yes Then
                        Process.Start(Application.StartupPath & "\update\copy.bat")
                        End
                    Else
                        Exit Sub
                    End If
                End If

                Application.DoEvents()
                name_mit_erweiterung = name & zahl_in_text & ".exe"
                ' A dot goes after the first digit, so 13 becomes "1.3". This only reads correctly
                ' for two-digit numbers.
                versionsnummer = zahl_in_text.ToString.Insert(1, ".")
                ergebnis = MsgBox("Update gefunden," & ControlChars.NewLine _
                                  & "möchten sie die Version: " & versionsnummer & " herunterladen?", MsgBoxStyle.YesNo)
                If ergebnis = MsgBoxResult.Yes Then
                    ' A failed download has already shown its own message, so the whole check
                    ' stops here.
                    If updatedownload(name_mit_erweiterung) = False Then Exit Sub
                    gefunden = True
                    Exit For
                Else
                    Exit Sub
                End If
            End If
        Next
        Application.DoEvents()

        If gefunden = True Then
            ergebnis = MsgBox("Update wurde heruntergeladen, möchten sie das Update installieren?", MsgBoxStyle.YesNo)
            If ergebnis = MsgBoxResult.Yes Then
                Process.Start(Application.StartupPath & "\update\copy.bat")
                End
            Else
                Exit Sub
            End If
        Else

            Me.Close()
            Me.Dispose()

            MsgBox("Es ist noch kein Update verfügbar!", MsgBoxStyle.Information)
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The check uses a full request, not a HEAD. Any exception, such as a 404 or a network error,
    ''' counts as "missing". Closing the response releases the connection.
    ''' </summary>
    Function CheckIfhttpFileExists(ByVal fileUri As String) As Boolean

        Dim request As HttpWebRequest
        Dim response As HttpWebResponse

        request = DirectCast(WebRequest.Create(fileUri), HttpWebRequest)
        request.Credentials = New NetworkCredential("<USERNAME>", "<PASSWORD>")

        Application.DoEvents()

        Try
            response = DirectCast(request.GetResponse(), HttpWebResponse)
            response.Close()

            Application.DoEvents()

        Catch
            Return False

        End Try

        Return True

    End Function

    ''' <summary>
    ''' The file is saved under the update folder with its remote name. The copy batch is written
    ''' only after a successful download. A WebException is reported as "no update yet", and any
    ''' other error is shown as its message. Both return False.
    ''' </summary>
    Private Function updatedownload(ByVal dateiname As String) As Boolean
        Dim updatepfad As String = Application.StartupPath & "\update\"
        Try
            My.Computer.Network.DownloadFile("http://downloads.example/" & dateiname, updatepfad & dateiname, "<USERNAME>", "<PASSWORD>")
            batchzumkopierenerstellen(dateiname)
            Return True
        Catch ex As WebException
            MsgBox("Es ist noch kein Update verfügbar!", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' The batch kills the running process by assembly name and deletes its executable. It then
    ''' copies the downloaded file over it, starts it again and shows a success message through a
    ''' temporary VBScript file.
    ''' </summary>
    Sub batchzumkopierenerstellen(ByVal dateiname As String)

        Dim batchpfad As String
        Dim batchupdatetext As String

        batchpfad = Application.StartupPath & "\update\copy.bat"

        If (Directory.Exists(Application.StartupPath & "\update\")) = False Then
            Directory.CreateDirectory(Application.StartupPath & "\update\")
        End If

        batchupdatetext = ControlChars.NewLine _
                        & ControlChars.NewLine _
                        + "tskill " & My.Application.Info.AssemblyName & ControlChars.NewLine _
                        + "del """ & Application.StartupPath & "\" & My.Application.Info.AssemblyName & ".exe""" & ControlChars.NewLine _
                        + "Copy """ & Application.StartupPath & "\update\" & dateiname & """ """ & Application.StartupPath & "\" & My.Application.Info.AssemblyName & ".exe""" & ControlChars.NewLine _
                        + "start """" """ & Application.StartupPath & "\" & My.Application.Info.AssemblyName & ".exe""" & ControlChars.NewLine _
                        + "echo msgbox""" & My.Application.Info.AssemblyName & " wurde erfolgreich aktualisiert!"">a.vbs&a.vbs&del a.vbs"
        ' Passing False overwrites any earlier copy.bat instead of appending to it.
        My.Computer.FileSystem.WriteAllText(batchpfad, batchupdatetext, False)

    End Sub

End Class
