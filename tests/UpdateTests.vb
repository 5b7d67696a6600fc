Imports System.Net
Imports System.Reflection
Imports Stubs

Public Class UpdateTests
    Public Sub New()
        Dim ordner = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(ordner)
        File.WriteAllText(Path.Combine(ordner, "IPundProxyWechsler11.exe"), "Version 1.1")
        Dim server As New UpdateServer(ordner, 0)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & server.Port)
    End Sub

    <Fact>
    Public Sub CheckIfhttpFileExistsAsksTheUpdateServer()
        Assert.True(Forms.Form5.CheckIfhttpFileExists("http://downloads.example/IPundProxyWechsler11.exe"))
        Assert.False(Forms.Form5.CheckIfhttpFileExists("http://downloads.example/IPundProxyWechsler12.exe"))
    End Sub

    <Fact>
    Public Sub DownloadCreatesTheUpdateFolderWithTheExeAndCopyBat()
        If Directory.Exists(Root & "/update") Then Directory.Delete(Root & "/update", True)

        GetType(Form5).GetMethod("updatedownload", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Forms.Form5, {"IPundProxyWechsler11.exe"})

        Assert.Equal("Version 1.1", File.ReadAllText(Root & "\update\IPundProxyWechsler11.exe"))
        Dim batch = File.ReadAllText(Root & "\update\copy.bat")
        Assert.Contains("del """ & Root & "\IPundProxyWechsler.exe""", batch)
        Assert.Contains("Copy """ & Root & "\update\IPundProxyWechsler11.exe"" """ & Root & "\IPundProxyWechsler.exe""", batch)
        Assert.Contains("start " & Root & "\IPundProxyWechsler.exe", batch)
    End Sub
End Class
