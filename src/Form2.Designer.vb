<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.cmdsave = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtnetzwerkadapter = New System.Windows.Forms.TextBox()
        Me.ComboBoxnetzwerkadapter = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtadns = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtip = New System.Windows.Forms.TextBox()
        Me.txtbdns = New System.Windows.Forms.TextBox()
        Me.txtgateway = New System.Windows.Forms.TextBox()
        Me.txtsubnet = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkproxy = New System.Windows.Forms.CheckBox()
        Me.chknetzwerk = New System.Windows.Forms.CheckBox()
        Me.cmdanzeigeanwenden = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtsocks = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtftp = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtsecure = New System.Windows.Forms.TextBox()
        Me.txtieproxyausnahmen = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtproxy = New System.Windows.Forms.TextBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdsave
        '
        Me.cmdsave.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdsave.Location = New System.Drawing.Point(0, 468)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(462, 35)
        Me.cmdsave.TabIndex = 15
        Me.cmdsave.Text = "&Speichern und Schließen"
        Me.cmdsave.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.txtnetzwerkadapter)
        Me.GroupBox3.Controls.Add(Me.ComboBoxnetzwerkadapter)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtadns)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtip)
        Me.GroupBox3.Controls.Add(Me.txtbdns)
        Me.GroupBox3.Controls.Add(Me.txtgateway)
        Me.GroupBox3.Controls.Add(Me.txtsubnet)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(462, 226)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Netzwerk IP"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(162, 13)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "Ausgewählter Netzwerk Adapter:"
        '
        'txtnetzwerkadapter
        '
        Me.txtnetzwerkadapter.Location = New System.Drawing.Point(171, 49)
        Me.txtnetzwerkadapter.Name = "txtnetzwerkadapter"
        Me.txtnetzwerkadapter.Size = New System.Drawing.Size(168, 20)
        Me.txtnetzwerkadapter.TabIndex = 9
        '
        'ComboBoxnetzwerkadapter
        '
        Me.ComboBoxnetzwerkadapter.FormattingEnabled = True
        Me.ComboBoxnetzwerkadapter.Location = New System.Drawing.Point(171, 22)
        Me.ComboBoxnetzwerkadapter.Name = "ComboBoxnetzwerkadapter"
        Me.ComboBoxnetzwerkadapter.Size = New System.Drawing.Size(168, 21)
        Me.ComboBoxnetzwerkadapter.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Netzwerk Adapter:"
        '
        'txtadns
        '
        Me.txtadns.Location = New System.Drawing.Point(171, 179)
        Me.txtadns.Name = "txtadns"
        Me.txtadns.Size = New System.Drawing.Size(168, 20)
        Me.txtadns.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 13)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = "Alternativer DNS Server:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Bevorzugter DNS Server:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Standartgateway:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Subnetmaske:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "IP-Adresse:"
        '
        'txtip
        '
        Me.txtip.Location = New System.Drawing.Point(171, 75)
        Me.txtip.Name = "txtip"
        Me.txtip.Size = New System.Drawing.Size(168, 20)
        Me.txtip.TabIndex = 10
        '
        'txtbdns
        '
        Me.txtbdns.Location = New System.Drawing.Point(171, 153)
        Me.txtbdns.Name = "txtbdns"
        Me.txtbdns.Size = New System.Drawing.Size(168, 20)
        Me.txtbdns.TabIndex = 13
        '
        'txtgateway
        '
        Me.txtgateway.Location = New System.Drawing.Point(171, 127)
        Me.txtgateway.Name = "txtgateway"
        Me.txtgateway.Size = New System.Drawing.Size(168, 20)
        Me.txtgateway.TabIndex = 12
        '
        'txtsubnet
        '
        Me.txtsubnet.Location = New System.Drawing.Point(171, 101)
        Me.txtsubnet.Name = "txtsubnet"
        Me.txtsubnet.Size = New System.Drawing.Size(168, 20)
        Me.txtsubnet.TabIndex = 11
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkproxy)
        Me.GroupBox4.Controls.Add(Me.chknetzwerk)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox4.Location = New System.Drawing.Point(0, 226)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(462, 66)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Anzeige"
        '
        'chkproxy
        '
        Me.chkproxy.AutoSize = True
        Me.chkproxy.Checked = True
        Me.chkproxy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkproxy.Location = New System.Drawing.Point(136, 29)
        Me.chkproxy.Name = "chkproxy"
        Me.chkproxy.Size = New System.Drawing.Size(52, 17)
        Me.chkproxy.TabIndex = 13
        Me.chkproxy.Text = "Proxy"
        Me.chkproxy.UseVisualStyleBackColor = True
        '
        'chknetzwerk
        '
        Me.chknetzwerk.AutoSize = True
        Me.chknetzwerk.Checked = True
        Me.chknetzwerk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chknetzwerk.Location = New System.Drawing.Point(9, 29)
        Me.chknetzwerk.Name = "chknetzwerk"
        Me.chknetzwerk.Size = New System.Drawing.Size(71, 17)
        Me.chknetzwerk.TabIndex = 12
        Me.chknetzwerk.Text = "Netzwerk"
        Me.chknetzwerk.UseVisualStyleBackColor = True
        '
        'cmdanzeigeanwenden
        '
        Me.cmdanzeigeanwenden.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cmdanzeigeanwenden.Location = New System.Drawing.Point(0, 503)
        Me.cmdanzeigeanwenden.Name = "cmdanzeigeanwenden"
        Me.cmdanzeigeanwenden.Size = New System.Drawing.Size(462, 35)
        Me.cmdanzeigeanwenden.TabIndex = 16
        Me.cmdanzeigeanwenden.Text = "&Anzeige anwenden"
        Me.cmdanzeigeanwenden.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Prefs.js"
        Me.OpenFileDialog1.InitialDirectory = "C:\Users"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 538)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(462, 22)
        Me.StatusStrip1.TabIndex = 23
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(430, 17)
        Me.ToolStripStatusLabel1.Text = "© 2004-2012 by Beispiel Software GbR, 12345 Musterstadt, Fon (0000) 000 00-0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtsocks)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtftp)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtsecure)
        Me.GroupBox1.Controls.Add(Me.txtieproxyausnahmen)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtproxy)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 292)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(462, 168)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Internet Explorer Proxy"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Socks:"
        '
        'txtsocks
        '
        Me.txtsocks.Location = New System.Drawing.Point(171, 105)
        Me.txtsocks.Name = "txtsocks"
        Me.txtsocks.Size = New System.Drawing.Size(168, 20)
        Me.txtsocks.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "FTP:"
        '
        'txtftp
        '
        Me.txtftp.Location = New System.Drawing.Point(171, 79)
        Me.txtftp.Name = "txtftp"
        Me.txtftp.Size = New System.Drawing.Size(168, 20)
        Me.txtftp.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Secure:"
        '
        'txtsecure
        '
        Me.txtsecure.Location = New System.Drawing.Point(171, 53)
        Me.txtsecure.Name = "txtsecure"
        Me.txtsecure.Size = New System.Drawing.Size(168, 20)
        Me.txtsecure.TabIndex = 1
        '
        'txtieproxyausnahmen
        '
        Me.txtieproxyausnahmen.Location = New System.Drawing.Point(171, 131)
        Me.txtieproxyausnahmen.Multiline = True
        Me.txtieproxyausnahmen.Name = "txtieproxyausnahmen"
        Me.txtieproxyausnahmen.Size = New System.Drawing.Size(168, 20)
        Me.txtieproxyausnahmen.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 134)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(129, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Proxy Server Ausnahmen:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "HTTP:"
        '
        'txtproxy
        '
        Me.txtproxy.Location = New System.Drawing.Point(171, 27)
        Me.txtproxy.Name = "txtproxy"
        Me.txtproxy.Size = New System.Drawing.Size(168, 20)
        Me.txtproxy.TabIndex = 0
        '
        'Form2
        '
        Me.AcceptButton = Me.cmdsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(462, 560)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdsave)
        Me.Controls.Add(Me.cmdanzeigeanwenden)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Einstellungen"
        Me.TopMost = True
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdsave As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtadns As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtip As System.Windows.Forms.TextBox
    Friend WithEvents txtbdns As System.Windows.Forms.TextBox
    Friend WithEvents txtgateway As System.Windows.Forms.TextBox
    Friend WithEvents txtsubnet As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkproxy As System.Windows.Forms.CheckBox
    Friend WithEvents chknetzwerk As System.Windows.Forms.CheckBox
    Friend WithEvents cmdanzeigeanwenden As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ComboBoxnetzwerkadapter As System.Windows.Forms.ComboBox
    Friend WithEvents txtnetzwerkadapter As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtsocks As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtftp As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtsecure As System.Windows.Forms.TextBox
    Friend WithEvents txtieproxyausnahmen As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtproxy As System.Windows.Forms.TextBox
End Class
