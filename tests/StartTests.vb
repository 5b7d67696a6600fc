Imports System.Net
Imports Microsoft.Win32

Public Class StartTests
    Inherits FormTests

    <Fact>
    Public Sub StartLoadsSettingsListsAdaptersAndWritesTheScripts()
        ' Deleting the scripts first shows that starting Form1 writes them again.
        File.Delete(Root & "\dynamic_script.vbs")
        File.Delete(Root & "\static_script.vbs")
        ' Zero-based entries 7, 8 and 11 are the empty lines that a save writes, and entries 9 and
        ' 10 are the check box flags.
        WriteSettings("proxy:8080", "10.0.0.5", "255.0.0.0", "10.0.0.1", "10.0.0.2", "10.0.0.3", "eth0", "", "", "1", "1", "", "localhost", "secure:443", "ftp:21", "socks:1080")

        Forms.Form1.Show()

        ' With an IP address present, starting Form1 loads the settings and adapters into the
        ' default Form2 without showing it.
        Dim einstellungen = Forms.Form2
        Assert.Equal({"proxy:8080", "10.0.0.5", "255.0.0.0", "10.0.0.1", "10.0.0.2", "10.0.0.3", "eth0", "localhost", "secure:443", "ftp:21", "socks:1080"},
                     Felder(einstellungen).Select(Function(feld) feld.Text))
        Assert.NotEmpty(einstellungen.ComboBoxnetzwerkadapter.Items)
        Assert.False(einstellungen.Visible)
        For Each script In {"dynamic_script.vbs", "static_script.vbs"}
            ' Each script opens proxyip.txt in Root by a path written into its text; mode 1 of
            ' OpenTextFile is for reading.
            Assert.Contains("OpenTextFile(""" & Root & """ & ""\proxyip.txt"", 1)", File.ReadAllText(Root & "\" & script))
        Next
    End Sub

    <Fact>
    Public Sub FirstStartWithoutAnIpAddressOpensEinstellungen()
        ' Because the IP address entry is empty, Form1 opens the settings form at start.
        WriteSettings("", "", "", "", "", "", "", "", "", "1", "1")

        Forms.Form1.Show()

        Assert.True(Forms.Form2.Visible)
        Assert.Equal("Einstellungen", Forms.Form2.Text)
    End Sub

    <Fact>
    Public Sub StatusShowsTheLocalAddressAndTheIeProxyFromTheRegistry()
        Const settings = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings"
        Registry.SetValue(settings, "ProxyEnable", 1, RegistryValueKind.DWord)
        Registry.SetValue(settings, "ProxyServer", "http=a:80;https=b:443")
        WriteSettings("", "10.0.0.5", "", "", "", "", "", "", "", "1", "1")
        Dim form1 = Forms.Form1
        form1.Show()

        ' The status is filled after Show returns, so Pump waits up to three seconds for the label
        ' to leave its initial text.
        Pump(Function() form1.lblieproxy.Text <> "Status:")
        Assert.Equal("Lokale IP Adresse:" & Dns.GetHostByName(Dns.GetHostName).AddressList(0).ToString, form1.lblipstatus.Text)
        ' The ProxyServer value is split at ";" into one line per protocol, after two line breaks.
        Assert.Equal("Status: Internet Explorer Proxy AN " & vbCrLf & vbCrLf & "http=a:80" & vbCrLf & "https=b:443", form1.lblieproxy.Text)

        ' Form1 has to notice this change while it runs, so the label must switch to AUS without a
        ' restart.
        Registry.SetValue(settings, "ProxyEnable", 0, RegistryValueKind.DWord)
        Pump(Function() form1.lblieproxy.Text.Contains("AUS"))
        Assert.Equal("Status: Internet Explorer Proxy AUS", form1.lblieproxy.Text)
    End Sub
End Class
