Public Class LinkTests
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
End Class
