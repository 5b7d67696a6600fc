' Lets the user turn the Internet Explorer proxy on and off and switch one network adapter between
' static and DHCP addressing from a single window. Settings live in proxyip.txt in the startup
' folder: Form1_Load copies them into Form2's controls, and later handlers read either those
' controls or the file again. Proxy changes go through wininet per-connection options, which
' SetConnectionOptions and DisableConnectionProxy build as unmanaged structures. Address changes
' run two VBScript files that scriptschreiben writes on first start and that read the same file. A
' timer shows the current local address and the proxy state stored in the registry.
Imports System
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Public Class Form1
    ''' <summary>
    ''' Startup folder; proxyip.txt and both generated .vbs files are located relative to it.
    ''' </summary>
    Dim path As String = Application.StartupPath

#Region "IE Proxy Funktion"
    ''' <summary>
    ''' Mirrors one wininet option entry. The Integer fields make it 12 bytes, and dwValue1 holds
    ''' either a flag value or an unmanaged string pointer, depending on dwOption.
    ''' </summary>
    Private Structure INTERNET_PER_CONN_OPTION
        Public dwOption As Integer
        Public dwValue1 As Integer
        Public dwValue2 As Integer
    End Structure

    ''' <summary>
    ''' Header that wininet reads for a per-connection change. Because pointers are stored in
    ''' Integer fields, it marshals as five 4-byte fields, 20 bytes in all.
    ''' </summary>
    Private Structure INTERNET_PER_CONN_OPTION_LIST
        Public dwSize As Integer
        Public pszConnection As Integer
        Public dwOptionCount As Integer
        Public dwOptionError As Integer
        Public pOptions As Integer
    End Structure

    Private Const INTERNET_PER_CONN_FLAGS = 1
    Private Const INTERNET_PER_CONN_PROXY_SERVER = 2
    Private Const INTERNET_PER_CONN_PROXY_BYPASS = 3
    ''' <summary>
    ''' These are OR-ed together, so 1 Or 2 = 3 means "direct and proxy", and 1 alone means direct
    ''' only.
    ''' </summary>
    Private Const PROXY_TYPE_DIRECT = &H1
    Private Const PROXY_TYPE_PROXY = &H2
    Private Const INTERNET_OPTION_REFRESH = 37
    Private Const INTERNET_OPTION_SETTINGS_CHANGED = 39
    Private Const INTERNET_OPTION_PER_CONNECTION_OPTION = 75

    ''' <summary>
    ''' Bound to the ANSI entry point, which is why every string below is marshaled with
    ''' StringToHGlobalAnsi. A zero handle applies the change to the user's settings rather than to
    ''' one open session.
    ''' </summary>
    Private Declare Auto Function InternetSetOption Lib "wininet.dll" Alias "InternetSetOptionA" (ByVal hInternet As IntPtr, ByVal dwOption As Integer, ByVal lpBuffer As IntPtr, ByVal dwBufferLength As Integer) As Boolean

    ''' <summary>
    ''' Sends three options at once: the flags, the proxy server string and the bypass list. Then it
    ''' tells wininet that settings changed and refreshes them, so the new proxy takes effect
    ''' without a restart. It returns the result of the main InternetSetOption call only.
    ''' </summary>
    Public Function SetConnectionOptions(ByVal conn_name As String, _
                                        ByVal proxy_full_addr As String) _
                                        As Boolean
        'Windows Internet API (wininet.dll) Doc

        Dim i As Integer
        Dim option_size As Integer
        Dim str_conn_name As String
        Dim str_proxy_full_addr As String
        Dim str_proxy_bypass As String
        Dim wininet_return_code As Boolean
        Dim option_list As INTERNET_PER_CONN_OPTION_LIST
        Dim buffer_ptr As IntPtr
        Dim options(2) As INTERNET_PER_CONN_OPTION
        Dim Ausnahmenliste As String

        ' The bypass list comes from Form2, so Form2's controls must already be filled, which
        ' einstellungenladen does at load.
        Ausnahmenliste = Form2.txtieproxyausnahmen.Text

        ' i keeps the 20-byte header size; it is passed later as the buffer length.
        i = Len(option_list)
        option_list.dwSize = Len(option_list)
        ' An explicit null terminator is appended before each string is copied to unmanaged
        ' memory.
        str_conn_name = conn_name & vbNullChar
        option_list.pszConnection = Marshal.StringToHGlobalAnsi(str_conn_name)
        option_list.dwOptionCount = 3

        options(0).dwOption = INTERNET_PER_CONN_FLAGS
        ' 1 Or 2 = 3 enables the proxy while still allowing direct access for the bypass entries.
        options(0).dwValue1 = PROXY_TYPE_DIRECT Or PROXY_TYPE_PROXY

        options(1).dwOption = INTERNET_PER_CONN_PROXY_SERVER
        str_proxy_full_addr = proxy_full_addr & vbNullChar
        options(1).dwValue1 = Marshal.StringToHGlobalAnsi(str_proxy_full_addr)

        options(2).dwOption = INTERNET_PER_CONN_PROXY_BYPASS
        str_proxy_bypass = Ausnahmenliste & vbNullChar
        options(2).dwValue1 = Marshal.StringToHGlobalAnsi(str_proxy_bypass)

        ' 12 bytes per option, so the three entries sit at offsets 0, 12 and 24 of a 36-byte
        ' block.
        option_size = Len(options(0))

        ''Allocate memory Unmanaged, change array of structs to list for Marshael manipulation
        option_list.pOptions = Marshal.AllocHGlobal(option_size * 3)
        ''sets pOptions pointer and increments (To move the pointer down the list)
        Marshal.StructureToPtr(options(0), New IntPtr(option_list.pOptions), False)
        Marshal.StructureToPtr(options(1), New IntPtr(option_list.pOptions + option_size), False)
        Marshal.StructureToPtr(options(2), New IntPtr(option_list.pOptions + option_size * 2), False)

        If option_list.pOptions = IntPtr.Zero Then
            Debug.Print("Failed to allocate memory in SetConnectionOptions()")
            SetConnectionOptions = False
        End If

        'Allocate an Unmanaged Pointer, and return pointer to Unmanged Block
        buffer_ptr = Marshal.AllocHGlobal(Marshal.SizeOf(option_list))
        'copies data to unmanaged block
        Marshal.StructureToPtr(option_list, buffer_ptr, False)

        ''Make the call
        wininet_return_code = InternetSetOption(0, INTERNET_OPTION_PER_CONNECTION_OPTION, buffer_ptr, i)

        ''Free pointers to strucutes
        Marshal.FreeHGlobal(option_list.pszConnection)
        ' Only the two string pointers are freed; options(0).dwValue1 holds flags, not memory.
        Marshal.FreeHGlobal(options(1).dwValue1)
        Marshal.FreeHGlobal(options(2).dwValue1)
        Marshal.FreeHGlobal(option_list.pOptions)
        Marshal.FreeHGlobal(buffer_ptr)

        options = Nothing

        i = 0
        option_list.dwOptionCount = 0
        option_list.dwSize = 0
        option_list.pOptions = 0
        option_list.pszConnection = 0

        ''Make changes
        InternetSetOption(0, INTERNET_OPTION_SETTINGS_CHANGED, IntPtr.Zero, 0)
        InternetSetOption(0, INTERNET_OPTION_REFRESH, IntPtr.Zero, 0)

        Return wininet_return_code
    End Function

    ''' <summary>
    ''' Sends only the flags option, set to direct, so the stored server string and bypass list stay
    ''' in the settings and come back when the proxy is enabled again. It follows the same allocate,
    ''' copy, call, free and notify order as SetConnectionOptions.
    ''' </summary>
    Function DisableConnectionProxy(ByVal conn_name As String) As Boolean

        'Windows Internet API (wininet.dll) Doc

        Dim i As Integer
        Dim str_conn_name As String
        Dim wininet_return_code As Boolean
        Dim option_list As INTERNET_PER_CONN_OPTION_LIST
        Dim buffer_ptr As IntPtr
        Dim options(0) As INTERNET_PER_CONN_OPTION

        i = Len(option_list)
        option_list.dwSize = Len(option_list)
        str_conn_name = conn_name & vbNullChar
        option_list.pszConnection = Marshal.StringToHGlobalAnsi(str_conn_name)
        option_list.dwOptionCount = 1

        options(0).dwOption = INTERNET_PER_CONN_FLAGS
        options(0).dwValue1 = PROXY_TYPE_DIRECT

        ' One 12-byte entry; dwOptionCount of 1 tells wininet to read only this one.
        option_list.pOptions = Marshal.AllocHGlobal(Marshal.SizeOf(options(0)))

        Marshal.StructureToPtr(options(0), New IntPtr(option_list.pOptions), False)
        If option_list.pOptions = IntPtr.Zero Then
            Debug.Print("Failed to allocate memory in DisableConnectionProxy()")
            DisableConnectionProxy = False
        End If

        buffer_ptr = Marshal.AllocHGlobal(Marshal.SizeOf(option_list))
        Marshal.StructureToPtr(option_list, buffer_ptr, False)

        wininet_return_code = InternetSetOption(0, INTERNET_OPTION_PER_CONNECTION_OPTION, buffer_ptr, i)

        Marshal.FreeHGlobal(option_list.pszConnection)
        Marshal.FreeHGlobal(option_list.pOptions)
        Marshal.FreeHGlobal(buffer_ptr)
        options = Nothing
        i = 0
        option_list.dwOptionCount = 0
        option_list.dwSize = 0
        option_list.pOptions = 0
        option_list.pszConnection = 0

        InternetSetOption(0, INTERNET_OPTION_SETTINGS_CHANGED, IntPtr.Zero, 0)
        InternetSetOption(0, INTERNET_OPTION_REFRESH, IntPtr.Zero, 0)

        Return wininet_return_code

    End Function

#End Region

    Private Sub cmdipstatisch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdipstatisch.Click
        ' Starting a .vbs path runs it through the shell's script association; the script reads
        ' its own values from proxyip.txt.
        Process.Start(path & "\static_script.vbs")
    End Sub

    Private Sub cmdipdynamisch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdipdynamisch.Click
        Process.Start(path & "\dynamic_script.vbs")
    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        End
    End Sub

    Private Sub EinstellungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinstellungenToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub cmdieproxyan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdieproxyan.Click
        Dim Datei1 As Integer = FreeFile()
        Dim strprox As String
        Dim ProxyString As String
        Dim secure As String
        Dim ftp As String
        Dim socks As String

        FileOpen(Datei1, path & "\proxyip.txt", OpenMode.Input)
        Dim line As String

        line = LineInput(Datei1)
        strprox = line
        line = ""
        FileClose()

        ' Form2 is shown fully transparent so its text boxes can be read without a visible window
        ' appearing.
        Form2.Opacity = 0

        Form2.Show()

        secure = Form2.txtsecure.Text
        ftp = Form2.txtftp.Text
        socks = Form2.txtsocks.Text

        If secure <> "" Then
            If chkserver.Checked = True Then
                ProxyString = "http=" & strprox & ";https=" & strprox & ";ftp=" & strprox & ";socks=" & strprox
            Else
                ProxyString = "http=" & strprox & ";https=" & secure & ";ftp=" & ftp & ";socks=" & socks
            End If
        Else : ProxyString = strprox
        End If

        Dim connname As String
        connname = ""

        ' An empty connection name is passed, and the result is not checked here; the timer label
        ' shows the outcome.
        SetConnectionOptions(connname, ProxyString)
        Form2.Close()
        Form2.Opacity = 100

    End Sub

    Private Sub cmdieproxyaus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdieproxyaus.Click
        Dim connname As String
        connname = ""
        ' Same empty connection name as when enabling, so on and off act on the same connection.
        DisableConnectionProxy(connname)
    End Sub

    ''' <summary>
    ''' einstellungenladen must run before the txtip check, because that check reads the Form2 field
    ''' it fills. Form2 is opened for setup only when no IP is stored.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
        Call einstellungenladen()
        DisplayDnsConfiguration()
        If Form2.txtip.Text = "" Then
            Form2.Show()
        End If
        scriptschreiben()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Late-bound COM object, so Visible and Navigate2 are resolved at run time.
        Dim explorer
        explorer = CreateObject("InternetExplorer.Application")
        explorer.Visible = True
        explorer.Navigate2("www.beispielfirma.example")
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        Hilfe.Show()
    End Sub

    Private Sub DravaRixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DravaRixToolStripMenuItem.Click
        Dim explorer
        explorer = CreateObject("InternetExplorer.Application")
        explorer.Visible = True
        explorer.Navigate2("www.beispielfirma.example")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Shows only the first address returned for the host name; any further addresses are
        ' ignored.
        Dim thishost As IPHostEntry = Dns.GetHostByName(Dns.GetHostName)

        lblipstatus.Text = "Lokale IP Adresse:" & thishost.AddressList.GetValue(0).ToString

        ' Reads the proxy state from the per-user Internet Settings key that the wininet calls
        ' above change. The comparison with 1 relies on VB converting the string value to a
        ' number.
        Dim wert As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", _
      "ProxyEnable", RegistryValueKind.DWord)
        Dim proxyserver As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Internet Settings", _
      "ProxyServer", "")
        ' Splits a per-protocol list such as "http=a;https=b" onto separate label lines.
        proxyserver = proxyserver.Replace(";", vbCrLf)
        If wert = 1 Then
            lblieproxy.Text = "Status: Internet Explorer Proxy AN " & vbCrLf & vbCrLf & proxyserver
        Else : lblieproxy.Text = "Status: Internet Explorer Proxy AUS"
        End If
    End Sub

    Public Sub einstellungenladen()
        Dim Datei1 As Integer = FreeFile()
        FileOpen(Datei1, path & "\proxyip.txt", OpenMode.Input)
        Dim line As String

        line = LineInput(Datei1)
        Form2.txtproxy.Text = line
        line = ""

        line = LineInput(Datei1)
        Form2.txtip.Text = line
        line = ""

        line = LineInput(Datei1)
        Form2.txtsubnet.Text = line
        line = ""

        line = LineInput(Datei1)
        Form2.txtgateway.Text = line
        line = ""

        line = LineInput(Datei1)
        Form2.txtbdns.Text = line
        line = ""

        line = LineInput(Datei1)
        Form2.txtadns.Text = line
        line = ""

        line = LineInput(Datei1)
        Form2.txtnetzwerkadapter.Text = line
        line = ""

        line = LineInput(Datei1)
        line = ""
        line = LineInput(Datei1)
        line = ""
        line = LineInput(Datei1)

        If line = "1" Then
            Form2.chknetzwerk.Checked = True
        Else : Form2.chknetzwerk.Checked = False
        End If

        line = ""
        line = LineInput(Datei1)

        If line = "1" Then
            Form2.chkproxy.Checked = True
        Else : Form2.chkproxy.Checked = False
        End If

        line = ""
        line = LineInput(Datei1)
        line = ""
        'Proxy Einstellungen laden
        line = LineInput(Datei1)
        Form2.txtieproxyausnahmen.Text = line
        line = ""
        line = LineInput(Datei1)
        Form2.txtsecure.Text = line
        line = ""
        line = LineInput(Datei1)
        Form2.txtftp.Text = line
        line = ""
        line = LineInput(Datei1)
        Form2.txtsocks.Text = line
        line = ""

        FileClose()
        FileClose()

        ' The proxy group is hidden when chkproxy is off, which shrinks the form to 350 pixels
        ' high.
        If Form2.chkproxy.Checked = False Then
            grpproxy.Hide()
            Me.Size = New System.Drawing.Size(565, 350)
        End If
        ' Runs after the proxy branch; when both groups are hidden the form loses the network group's
        ' height from the 350 of the proxy branch.
        If Form2.chknetzwerk.Checked = False Then
            grpnetzwerk.Hide()
            ' Moving the proxy group up by 107 pixels closes the gap left by the hidden network
            ' group.
            grpproxy.Location = New System.Drawing.Point(grpproxy.Location.X, grpproxy.Location.Y - 107)
            Me.Size = New System.Drawing.Size(565, If(Form2.chkproxy.Checked, 430, 350 - grpnetzwerk.Height))
        End If
    End Sub

#Region "netzwerkadapter suche"
    ''' <summary>
    ''' Shared with DisplayDnsConfiguration, which uses adapter as its loop variable.
    ''' </summary>
    Dim adapter As NetworkInterface
    Dim adapters() As NetworkInterface
    ''' <summary>
    ''' Fills Form2's adapter list with each interface's Description; the scripts later match that
    ''' text against the WMI Caption.
    ''' </summary>
    Public Sub DisplayDnsConfiguration()
        adapters = NetworkInterface.GetAllNetworkInterfaces()
        Dim props As IPInterfaceProperties
        For Each adapter In adapters
            props = adapter.GetIPProperties()
            Form2.ComboBoxnetzwerkadapter.Items.Add(adapter.Description)
        Next
    End Sub

    ''' <summary>
    ''' Generates the two address scripts. Only the startup path is written into them; the IP,
    ''' subnet, gateway, DNS and adapter values are read from proxyip.txt each time a script runs,
    ''' so edits to the file take effect without rewriting the scripts.
    ''' </summary>
    Private Sub scriptschreiben()
        ' Ermittelt den Root-Pfad, unter dem die Assembly ausgeführt wird
        Dim Root = System.Windows.Forms.Application.StartupPath

        'Script schreiben
        Dim scriptdyn As String
        Dim scriptstat As String
        ' The DHCP script enables DHCP on every IP-enabled adapter whose Caption contains the
        ' stored adapter name (an InStr substring match). It changes the DNS order only if
        ' EnableDHCP returned 0.
        scriptdyn = "Set objFSO = CreateObject(""Scripting.FileSystemObject"")" & vbCrLf & _
    "Set objFile = objFSO.OpenTextFile(""" & Root & """ & ""\proxyip.txt"", 1)" & vbCrLf & _
    "proxyip = objFile.ReadLine" & vbCrLf & _
    "txtip = objFile.ReadLine" & vbCrLf & _
    "txtsubnet = objFile.ReadLine" & vbCrLf & _
    "txtgateway = objFile.ReadLine" & vbCrLf & _
    "txtbdns = objFile.ReadLine" & vbCrLf & _
    "txtadns = objFile.ReadLine" & vbCrLf & _
    "txtnetzwerkadapter = objFile.ReadLine" & vbCrLf & _
    "objFile.Close" & vbCrLf & _
    "cname = """"" & vbCrLf & _
    "passtois = true" & vbCrLf & _
    "strNICName = txtnetzwerkadapter" & vbCrLf & _
    "set wmi = GetObject(""winmgmts:\\"" & cname & ""\root\cimv2"")" & vbCrLf & _
    "wql = ""SELECT * FROM win32_NetworkAdapterConfiguration WHERE IPEnabled = true""" & vbCrLf & _
    "set ergebnis = wmi.ExecQuery(wql)" & vbCrLf & _
    "for each karte in ergebnis" & vbCrLf & _
    "if IsArray(karte.IPAddress) then" & vbCrLf & _
    "if InStr(karte.Caption, strNICName) then" & vbCrLf & _
    "status = karte.EnableDHCP" & vbCrLf & _
    "if status <> 0 then" & vbCrLf & _
    "passtois = false" & vbCrLf & _
    "end if" & vbCrLf & _
    "if passtois then" & vbCrLf & _
    "status = karte.SetDNSServerSearchOrder(dhcp)" & vbCrLf & _
    "if status <> 0 then" & vbCrLf & _
    "end if" & vbCrLf & _
    "end if" & vbCrLf & _
    "end if" & vbCrLf & _
    "end if" & vbCrLf & _
    "next" & vbCrLf

        ' The static script sets the address and subnet, then the gateway with metric 1, then the
        ' DNS servers. An empty txtbdns gives an empty DNS list even if txtadns is filled, and an
        ' empty txtadns gives one server. A call that returns nonzero clears passtois.
        scriptstat = "Set objFSO = CreateObject(""Scripting.FileSystemObject"")" & vbCrLf & _
    "Set objFile = objFSO.OpenTextFile(""" & Root & """ & ""\proxyip.txt"", 1)" & vbCrLf & _
    "proxyip = objFile.ReadLine" & vbCrLf & _
    "txtip = objFile.ReadLine" & vbCrLf & _
    "txtsubnet = objFile.ReadLine" & vbCrLf & _
    "txtgateway = objFile.ReadLine" & vbCrLf & _
    "txtbdns = objFile.ReadLine" & vbCrLf & _
    "txtadns = objFile.ReadLine" & vbCrLf & _
    "txtnetzwerkadapter = objFile.ReadLine" & vbCrLf & _
    "objFile.Close" & vbCrLf & _
    "cname = """"" & vbCrLf & _
    "aryIP = array(txtip)" & vbCrLf & _
    "arySubnet = array(txtsubnet)" & vbCrLf & _
    "aryGateway = array(txtgateway)" & vbCrLf & _
    "aryMetrik = array(1)" & vbCrLf & _
    "if txtbdns = """" then" & vbCrLf & _
    "aryDNS = array()" & vbCrLf & _
    "else" & vbCrLf & _
    "if txtadns = """" then" & vbCrLf & _
    "aryDNS = array(txtbdns)" & vbCrLf & _
    "else" & vbCrLf & _
    "aryDNS = array(txtbdns,txtadns)" & vbCrLf & _
    "end if" & vbCrLf & _
    "end if" & vbCrLf & _
    "passtois = true" & vbCrLf & _
    "strNICName = txtnetzwerkadapter" & vbCrLf & _
    "set wmi = GetObject(""winmgmts:\\"" & cname & ""\root\cimv2"")" & vbCrLf & _
    "wql = ""SELECT * FROM win32_NetworkAdapterConfiguration WHERE IPEnabled = true""" & vbCrLf & _
    "set ergebnis = wmi.ExecQuery(wql)" & vbCrLf & _
    "for each karte in ergebnis" & vbCrLf & _
    "if IsArray(karte.IPAddress) then" & vbCrLf & _
    "if InStr(karte.Caption, strNICName) then" & vbCrLf & _
    "status = karte.EnableStatic(aryIP, arySubnet)" & vbCrLf & _
    "if status <> 0 then" & vbCrLf & _
    "passtois = false" & vbCrLf & _
    "end if" & vbCrLf & _
    "status = karte.SetGateways(aryGateway, aryMetrik)" & vbCrLf & _
    "if status <> 0 then" & vbCrLf & _
    "passtois = false" & vbCrLf & _
    "end if" & vbCrLf & _
    "status = karte.SetDNSServerSearchOrder(aryDNS)" & vbCrLf & _
    "if status <> 0 then" & vbCrLf & _
    "passtois = false" & vbCrLf & _
    "end if" & vbCrLf & _
    "end if" & vbCrLf & _
    "end if" & vbCrLf & _
    "next" & vbCrLf

        ' The scripts are written only when they are missing, so an existing file is kept even if
        ' the program folder's path has changed.
        If Not My.Computer.FileSystem.FileExists(Root & "\dynamic_script.vbs") Then
            System.IO.File.WriteAllText(Root & "\dynamic_script.vbs", scriptdyn)
        End If
        If Not My.Computer.FileSystem.FileExists(Root & "\static_script.vbs") Then
            System.IO.File.WriteAllText(Root & "\static_script.vbs", scriptstat)
        End If

    End Sub

#End Region

    Private Sub chkserver_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkserver.CheckedChanged

    End Sub


    Private Sub AufUpdatesPrüfenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AufUpdatesPrüfenToolStripMenuItem.Click
        ' Delegates the update check entirely to Form5.
        Form5.updateprüfen()
    End Sub
End Class
