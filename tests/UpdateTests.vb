Imports System.Net
Imports System.Reflection
Imports Stubs

Public Class UpdateTests
    Private ReadOnly ordner As String

    Public Sub New()
        ' Each test gets its own random temp folder holding version 1.1 of the exe, plus an
        ' UpdateServer on a free port.
        ordner = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(ordner)
        File.WriteAllText(Path.Combine(ordner, "IPundProxyWechsler11.exe"), "Version 1.1")
        Dim server As New UpdateServer(ordner, 0)
        ' With this default proxy, requests for any host reach the UpdateServer, which finds files
        ' by the last segment of the URL path.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & server.Port)
    End Sub

    <Fact>
    Public Sub CheckIfhttpFileExistsAsksTheUpdateServer()
        ' The host name is never resolved: the proxy gets the full URL, so version 11 is found and
        ' version 12 gets a 404.
        Assert.True(Forms.Form5.CheckIfhttpFileExists("http://downloads.example/IPundProxyWechsler11.exe"))
        Assert.False(Forms.Form5.CheckIfhttpFileExists("http://downloads.example/IPundProxyWechsler12.exe"))
    End Sub

    <Fact>
    Public Sub DownloadCreatesTheUpdateFolderWithTheExeAndCopyBat()
        ' Removing the update folder first shows that the download creates it.
        If Directory.Exists(Root & "/update") Then Directory.Delete(Root & "/update", True)

        ' updatedownload is not public, so the test calls it by reflection with the file name.
        GetType(Form5).GetMethod("updatedownload", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.Form5, {"IPundProxyWechsler11.exe"})

        Assert.Equal("Version 1.1", File.ReadAllText(Root & "\update\IPundProxyWechsler11.exe"))
        Dim batch = File.ReadAllText(Root & "\update\copy.bat")
        ' copy.bat must delete the current exe, copy the new one over it and start it, each by an
        ' absolute path under Root.
        Assert.Contains("del """ & Root & "\IPundProxyWechsler.exe""", batch)
        Assert.Contains("Copy """ & Root & "\update\IPundProxyWechsler11.exe"" """ & Root & "\IPundProxyWechsler.exe""", batch)
        Assert.Contains("start """" """ & Root & "\IPundProxyWechsler.exe""", batch)
    End Sub

    <Fact>
    Public Sub AFailedDownloadIsNotOfferedForInstallation()
        If Directory.Exists(Root & "/update") Then Directory.Delete(Root & "/update", True)
        ' The buttons of each message box; the first one ("herunterladen?") is answered Yes after the
        ' update has gone from the server, so the download fails; any later one is answered No.
        Dim boxen As New List(Of String)
        ' A Windows Forms timer also ticks inside the message loop of a modal box, so it can
        ' answer the boxes that block updateprüfen.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(form) form.Modal).ToList()
                    boxen.Add(String.Join(" ", box.Controls.OfType(Of Button)().Select(Function(knopf) knopf.Text).OrderBy(Function(text) text)))
                    File.Delete(Path.Combine(ordner, "IPundProxyWechsler11.exe"))
                    box.DialogResult = If(boxen.Count = 1, DialogResult.Yes, DialogResult.No)
                Next
            End Sub
        timer.Start()
        Forms.Form5.updateprüfen()
        timer.Dispose()

        ' Only two boxes appear, the download question and a box with OK alone, so no installation
        ' question follows the failed download.
        Assert.Equal({"No Yes", "OK"}, boxen)
    End Sub
End Class
