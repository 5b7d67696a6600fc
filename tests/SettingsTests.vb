''' <summary>
''' Tests of the settings form Form2 as reached from Form1: each test writes proxyip.txt with
''' WriteSettings, shows the default instances, drives Form2's controls and checks the file or the
''' forms. FormTests closes both forms after each test, so the next one gets fresh default
''' instances. The tests share proxyip.txt in Root, which is why the assembly runs them one at a
''' time.
''' </summary>
Public Class SettingsTests
    Inherits FormTests

    ''' <summary>Starts the main window with an IP address in proxyip.txt and opens the settings form.</summary>
    Private Function EinstellungenOeffnen() As Form2
        ' An IP address in the second entry keeps Form1 from opening Form2 by itself at start, and
        ' the tenth and eleventh entries set both check boxes.
        WriteSettings("", "10.0.0.5", "", "", "", "", "", "", "", "1", "1")
        Forms.Form1.Show()
        Forms.Form2.Show()
        Return Forms.Form2
    End Function

    <Fact>
    Public Sub MenuEinstellungenOpensTheSettingsForm()
        WriteSettings("", "10.0.0.5", "", "", "", "", "", "", "", "1", "1")
        Forms.Form1.Show()

        Forms.Form1.EinstellungenToolStripMenuItem.PerformClick()

        Assert.True(Forms.Form2.Visible)
        Assert.Equal("10.0.0.5", Forms.Form2.txtip.Text)
    End Sub

    <Theory>
    <InlineData(True, False)>
    <InlineData(False, True)>
    Public Sub SavedSettingsComeBackAndHideTheUncheckedGroup(ByVal netzwerk As Boolean, ByVal proxy As Boolean)
        Dim einstellungen = EinstellungenOeffnen()
        Dim form1 = Forms.Form1
        ' The eleven values follow the order of Felder, which leaves out the file's empty lines
        ' and check box lines.
        Dim werte = {"proxy:8080", "10.0.0.9", "255.255.0.0", "10.0.0.1", "10.0.0.2", "10.0.0.3", "eth1", "*.local", "secure:443", "ftp:21", "socks:1080"}
        For i = 0 To werte.Length - 1
            Felder(einstellungen)(i).Text = werte(i)
        Next
        einstellungen.chknetzwerk.Checked = netzwerk
        einstellungen.chkproxy.Checked = proxy

        ' Saving disposes the form and writes 16 lines: the first seven fields, two empty lines,
        ' the two flags as 1 or 0, an empty line, then the exceptions and the secure, ftp and
        ' socks fields; with netzwerk True and proxy False the flags are "1" and "0".
        einstellungen.cmdsave.PerformClick()

        Assert.True(einstellungen.IsDisposed)
        Assert.Equal({"proxy:8080", "10.0.0.9", "255.255.0.0", "10.0.0.1", "10.0.0.2", "10.0.0.3", "eth1", "", "", If(netzwerk, "1", "0"), If(proxy, "1", "0"), "",
                      "*.local", "secure:443", "ftp:21", "socks:1080"}, File.ReadAllLines(Root & "\proxyip.txt"))
        ' einstellungen is disposed, so reloading fills a new default Form2 from the file and sets
        ' Form1's group boxes from the flags.
        form1.einstellungenladen()
        einstellungen = Forms.Form2
        Assert.Equal(werte, Felder(einstellungen).Select(Function(feld) feld.Text))
        Assert.Equal({netzwerk, proxy}, {einstellungen.chknetzwerk.Checked, einstellungen.chkproxy.Checked})
        Assert.Equal({netzwerk, proxy}, {form1.grpnetzwerk.Visible, form1.grpproxy.Visible})
    End Sub

    <Fact>
    Public Sub LineBreaksInTheExceptionsKeepTheLaterSettingsInPlace()
        Dim einstellungen = EinstellungenOeffnen()
        ' The save joins these lines with ";", so the file keeps 16 lines and the secure field
        ' stays at zero-based index 13.
        einstellungen.txtieproxyausnahmen.Text = "*.local" & vbCrLf & "10.*"
        einstellungen.txtsecure.Text = "secure:443"

        einstellungen.cmdsave.PerformClick()

        Dim zeilen = File.ReadAllLines(Root & "\proxyip.txt")
        Assert.Equal({"*.local;10.*", "secure:443"}, {zeilen(12), zeilen(13)})
    End Sub

    <Fact>
    Public Sub PickingAnAdapterCopiesItIntoTheTextBox()
        Dim einstellungen = EinstellungenOeffnen()

        ' Changing the selection copies the chosen adapter into the text box; this needs at least
        ' one listed adapter.
        einstellungen.ComboBoxnetzwerkadapter.SelectedIndex = 0

        Assert.Equal(einstellungen.ComboBoxnetzwerkadapter.Items(0), einstellungen.txtnetzwerkadapter.Text)
    End Sub
End Class
