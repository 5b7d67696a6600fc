<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program reads and writes its files in Application.StartupPath, which in a test run is the
''' folder of the test host; these helpers put a proxyip.txt there and pump the form's events.
''' </summary>
Module Program
    Public ReadOnly Root As String = Application.StartupPath

    Public Function Forms() As Global.IP_und_Proxy_Wechsler.My.MyProject.MyForms
        Return Global.IP_und_Proxy_Wechsler.My.MyProject.Forms
    End Function

    ''' <summary>Writes proxyip.txt with the given lines first and empty lines for the rest of the 16.</summary>
    Public Sub WriteSettings(ByVal ParamArray lines() As String)
        Dim all(15) As String
        For i = 0 To 15
            all(i) = If(i < lines.Length, lines(i), "")
        Next
        File.WriteAllLines(Root & "\proxyip.txt", all)
    End Sub

    ''' <summary>The text boxes of Form2 in the order of proxyip.txt, without its empty and check box lines.</summary>
    Public Function Felder(ByVal einstellungen As Form2) As TextBox()
        Return {einstellungen.txtproxy, einstellungen.txtip, einstellungen.txtsubnet, einstellungen.txtgateway, einstellungen.txtbdns, einstellungen.txtadns,
                einstellungen.txtnetzwerkadapter, einstellungen.txtieproxyausnahmen, einstellungen.txtsecure, einstellungen.txtftp, einstellungen.txtsocks}
    End Function

    ''' <summary>Runs the message loop until the condition holds or three seconds have passed.</summary>
    Public Sub Pump(ByVal condition As Func(Of Boolean))
        Dim ende = DateTime.Now.AddSeconds(3)
        Do Until condition() OrElse DateTime.Now > ende
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub
End Module

''' <summary>Closes the forms that a test has opened, so the next test gets new default instances.</summary>
Public MustInherit Class FormTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form2.Close()
        Forms.Form1.Close()
    End Sub
End Class
