<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblffproxy = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.openfile = New System.Windows.Forms.Button()
        Me.txtprefsjspfad = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtffip = New System.Windows.Forms.TextBox()
        Me.txtffport = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblstatusff = New System.Windows.Forms.Label()
        Me.lblinfo = New System.Windows.Forms.Label()
        Me.cmdffipaus = New System.Windows.Forms.Button()
        Me.cmdffipan = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblffproxy)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(808, 100)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Firefox Proxy:"
        '
        'lblffproxy
        '
        Me.lblffproxy.AutoSize = True
        Me.lblffproxy.Location = New System.Drawing.Point(15, 25)
        Me.lblffproxy.Name = "lblffproxy"
        Me.lblffproxy.Size = New System.Drawing.Size(39, 13)
        Me.lblffproxy.TabIndex = 0
        Me.lblffproxy.Text = "Label2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.openfile)
        Me.GroupBox1.Controls.Add(Me.txtprefsjspfad)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtffip)
        Me.GroupBox1.Controls.Add(Me.txtffport)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(808, 120)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Firefox Proxy"
        '
        'openfile
        '
        Me.openfile.Location = New System.Drawing.Point(345, 81)
        Me.openfile.Name = "openfile"
        Me.openfile.Size = New System.Drawing.Size(29, 23)
        Me.openfile.TabIndex = 7
        Me.openfile.Text = "..."
        Me.openfile.UseVisualStyleBackColor = True
        '
        'txtprefsjspfad
        '
        Me.txtprefsjspfad.Location = New System.Drawing.Point(171, 83)
        Me.txtprefsjspfad.Name = "txtprefsjspfad"
        Me.txtprefsjspfad.Size = New System.Drawing.Size(168, 20)
        Me.txtprefsjspfad.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Firefox prefs.js Dateipfad:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Firefox Proxy IP:"
        '
        'txtffip
        '
        Me.txtffip.Location = New System.Drawing.Point(171, 31)
        Me.txtffip.Name = "txtffip"
        Me.txtffip.Size = New System.Drawing.Size(168, 20)
        Me.txtffip.TabIndex = 5
        '
        'txtffport
        '
        Me.txtffport.Location = New System.Drawing.Point(171, 57)
        Me.txtffport.Name = "txtffport"
        Me.txtffport.Size = New System.Drawing.Size(168, 20)
        Me.txtffport.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Firefox Proxy Port:"
        '
        'lblstatusff
        '
        Me.lblstatusff.AutoSize = True
        Me.lblstatusff.Location = New System.Drawing.Point(317, 260)
        Me.lblstatusff.Name = "lblstatusff"
        Me.lblstatusff.Size = New System.Drawing.Size(40, 13)
        Me.lblstatusff.TabIndex = 31
        Me.lblstatusff.Text = "Status:"
        '
        'lblinfo
        '
        Me.lblinfo.AutoSize = True
        Me.lblinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinfo.Location = New System.Drawing.Point(15, 314)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(341, 13)
        Me.lblinfo.TabIndex = 30
        Me.lblinfo.Text = "Achtung Firefox darf beim Proxy switch nicht geöffnet sein!"
        '
        'cmdffipaus
        '
        Me.cmdffipaus.Location = New System.Drawing.Point(185, 242)
        Me.cmdffipaus.Name = "cmdffipaus"
        Me.cmdffipaus.Size = New System.Drawing.Size(101, 48)
        Me.cmdffipaus.TabIndex = 29
        Me.cmdffipaus.Text = "Firefox Proxy AUS"
        Me.cmdffipaus.UseVisualStyleBackColor = True
        '
        'cmdffipan
        '
        Me.cmdffipan.Location = New System.Drawing.Point(18, 242)
        Me.cmdffipan.Name = "cmdffipan"
        Me.cmdffipan.Size = New System.Drawing.Size(101, 48)
        Me.cmdffipan.TabIndex = 28
        Me.cmdffipan.Text = "Firefox Proxy AN"
        Me.cmdffipan.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 510)
        Me.Controls.Add(Me.lblstatusff)
        Me.Controls.Add(Me.lblinfo)
        Me.Controls.Add(Me.cmdffipaus)
        Me.Controls.Add(Me.cmdffipan)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblffproxy As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents openfile As System.Windows.Forms.Button
    Friend WithEvents txtprefsjspfad As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtffip As System.Windows.Forms.TextBox
    Friend WithEvents txtffport As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblstatusff As System.Windows.Forms.Label
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents cmdffipaus As System.Windows.Forms.Button
    Friend WithEvents cmdffipan As System.Windows.Forms.Button
End Class
