''' <summary>
''' Tests of two menu entries of Form1: one opens a web address through the browser object made with
''' CreateObject, whose address the test reads from the redirected console, and one shows the Hilfe
''' form with its texts.
''' </summary>
Public Class UeberMenuTests
    <Fact>
    Public Sub BeispielfirmaOpensTheWebSite()
        Dim ausgabe As New StringWriter()
        Dim vorher = Console.Out
        Console.SetOut(ausgabe)
        Try
            Forms.Form1.DravaRixToolStripMenuItem.PerformClick()
        Finally
            Console.SetOut(vorher)
        End Try

        Assert.Equal("www.beispielfirma.example", ausgabe.ToString.Trim())
    End Sub

    <Fact>
    Public Sub HilfeShowsTheHelpTexts()
        Forms.Form1.HilfeToolStripMenuItem.PerformClick()

        Assert.True(Forms.Hilfe.Visible)
        Assert.Equal("Der Proxy im Internet Explorer kann im laufenden Betrieb geändert werden.", Forms.Hilfe.lblie.Text)
        Forms.Hilfe.Close()
    End Sub
End Class
