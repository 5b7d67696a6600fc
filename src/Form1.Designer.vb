<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.cmdipstatisch = New System.Windows.Forms.Button()
        Me.cmdipdynamisch = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Über = New System.Windows.Forms.ToolStripDropDownButton()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DravaRixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AufUpdatesPrüfenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmdieproxyan = New System.Windows.Forms.Button()
        Me.grpnetzwerk = New System.Windows.Forms.GroupBox()
        Me.lblipstatus = New System.Windows.Forms.Label()
        Me.grpproxy = New System.Windows.Forms.GroupBox()
        Me.chkserver = New System.Windows.Forms.CheckBox()
        Me.lblieproxy = New System.Windows.Forms.Label()
        Me.cmdieproxyaus = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.grpnetzwerk.SuspendLayout()
        Me.grpproxy.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdipstatisch
        '
        Me.cmdipstatisch.Location = New System.Drawing.Point(24, 28)
        Me.cmdipstatisch.Name = "cmdipstatisch"
        Me.cmdipstatisch.Size = New System.Drawing.Size(101, 48)
        Me.cmdipstatisch.TabIndex = 0
        Me.cmdipstatisch.Text = "IP Adresse &statisch"
        Me.cmdipstatisch.UseVisualStyleBackColor = True
        '
        'cmdipdynamisch
        '
        Me.cmdipdynamisch.Location = New System.Drawing.Point(191, 28)
        Me.cmdipdynamisch.Name = "cmdipdynamisch"
        Me.cmdipdynamisch.Size = New System.Drawing.Size(101, 48)
        Me.cmdipdynamisch.TabIndex = 1
        Me.cmdipdynamisch.Text = "IP Adresse &dynamisch"
        Me.cmdipdynamisch.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-4, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(500, 98)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.Über})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(498, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinstellungenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripDropDownButton1.Text = "Menu"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'Über
        '
        Me.Über.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Über.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem, Me.DravaRixToolStripMenuItem, Me.AufUpdatesPrüfenToolStripMenuItem})
        Me.Über.Image = CType(resources.GetObject("Über.Image"), System.Drawing.Image)
        Me.Über.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Über.Name = "Über"
        Me.Über.Size = New System.Drawing.Size(45, 22)
        Me.Über.Text = "Über"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'DravaRixToolStripMenuItem
        '
        Me.DravaRixToolStripMenuItem.Name = "DravaRixToolStripMenuItem"
        Me.DravaRixToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DravaRixToolStripMenuItem.Text = "Beispielfirma"
        '
        'AufUpdatesPrüfenToolStripMenuItem
        '
        Me.AufUpdatesPrüfenToolStripMenuItem.Name = "AufUpdatesPrüfenToolStripMenuItem"
        Me.AufUpdatesPrüfenToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AufUpdatesPrüfenToolStripMenuItem.Text = "Auf Updates prüfen"
        '
        'cmdieproxyan
        '
        Me.cmdieproxyan.Location = New System.Drawing.Point(24, 29)
        Me.cmdieproxyan.Name = "cmdieproxyan"
        Me.cmdieproxyan.Size = New System.Drawing.Size(101, 48)
        Me.cmdieproxyan.TabIndex = 2
        Me.cmdieproxyan.Text = "IE Proxy AN"
        Me.cmdieproxyan.UseVisualStyleBackColor = True
        '
        'grpnetzwerk
        '
        Me.grpnetzwerk.Controls.Add(Me.lblipstatus)
        Me.grpnetzwerk.Controls.Add(Me.cmdipstatisch)
        Me.grpnetzwerk.Controls.Add(Me.cmdipdynamisch)
        Me.grpnetzwerk.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpnetzwerk.Location = New System.Drawing.Point(0, 125)
        Me.grpnetzwerk.Name = "grpnetzwerk"
        Me.grpnetzwerk.Size = New System.Drawing.Size(498, 128)
        Me.grpnetzwerk.TabIndex = 11
        Me.grpnetzwerk.TabStop = False
        Me.grpnetzwerk.Text = "Netzwerk"
        '
        'lblipstatus
        '
        Me.lblipstatus.AutoSize = True
        Me.lblipstatus.Location = New System.Drawing.Point(21, 94)
        Me.lblipstatus.Name = "lblipstatus"
        Me.lblipstatus.Size = New System.Drawing.Size(40, 13)
        Me.lblipstatus.TabIndex = 17
        Me.lblipstatus.Text = "Status:"
        '
        'grpproxy
        '
        Me.grpproxy.Controls.Add(Me.chkserver)
        Me.grpproxy.Controls.Add(Me.lblieproxy)
        Me.grpproxy.Controls.Add(Me.cmdieproxyaus)
        Me.grpproxy.Controls.Add(Me.cmdieproxyan)
        Me.grpproxy.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpproxy.Location = New System.Drawing.Point(0, 253)
        Me.grpproxy.Name = "grpproxy"
        Me.grpproxy.Size = New System.Drawing.Size(498, 212)
        Me.grpproxy.TabIndex = 12
        Me.grpproxy.TabStop = False
        Me.grpproxy.Text = "Proxy"
        '
        'chkserver
        '
        Me.chkserver.AutoSize = True
        Me.chkserver.Location = New System.Drawing.Point(24, 92)
        Me.chkserver.Name = "chkserver"
        Me.chkserver.Size = New System.Drawing.Size(255, 17)
        Me.chkserver.TabIndex = 17
        Me.chkserver.Text = "Für alle Protokolle den selben Server verwenden"
        Me.chkserver.UseVisualStyleBackColor = True
        '
        'lblieproxy
        '
        Me.lblieproxy.AutoSize = True
        Me.lblieproxy.Location = New System.Drawing.Point(21, 121)
        Me.lblieproxy.Name = "lblieproxy"
        Me.lblieproxy.Size = New System.Drawing.Size(40, 13)
        Me.lblieproxy.TabIndex = 16
        Me.lblieproxy.Text = "Status:"
        '
        'cmdieproxyaus
        '
        Me.cmdieproxyaus.Location = New System.Drawing.Point(191, 29)
        Me.cmdieproxyaus.Name = "cmdieproxyaus"
        Me.cmdieproxyaus.Size = New System.Drawing.Size(101, 48)
        Me.cmdieproxyaus.TabIndex = 3
        Me.cmdieproxyaus.Text = "IE Proxy AUS"
        Me.cmdieproxyaus.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(498, 100)
        Me.Panel1.TabIndex = 13
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 468)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(498, 22)
        Me.StatusStrip1.TabIndex = 14
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(430, 17)
        Me.ToolStripStatusLabel1.Text = "© 2004-2012 by Beispielfirma, 12345 Musterstadt, Fon (01234) 567 890"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(498, 490)
        Me.Controls.Add(Me.grpproxy)
        Me.Controls.Add(Me.grpnetzwerk)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "IP und Proxy Wechsler"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.grpnetzwerk.ResumeLayout(False)
        Me.grpnetzwerk.PerformLayout()
        Me.grpproxy.ResumeLayout(False)
        Me.grpproxy.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdipstatisch As System.Windows.Forms.Button
    Friend WithEvents cmdipdynamisch As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents EinstellungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdieproxyan As System.Windows.Forms.Button
    Friend WithEvents grpnetzwerk As System.Windows.Forms.GroupBox
    Friend WithEvents grpproxy As System.Windows.Forms.GroupBox
    Friend WithEvents cmdieproxyaus As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Über As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DravaRixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblipstatus As System.Windows.Forms.Label
    Friend WithEvents lblieproxy As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents chkserver As System.Windows.Forms.CheckBox
    Friend WithEvents AufUpdatesPrüfenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
