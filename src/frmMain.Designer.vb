Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cleaner As System.Windows.Forms.Timer
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents havelist As System.Windows.Forms.ListBox
    Friend WithEvents needlist As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSongs As System.Windows.Forms.Button
    Friend WithEvents btnPics As System.Windows.Forms.Button
    Friend WithEvents btnExe As System.Windows.Forms.Button
    Friend WithEvents btnRoboGo As System.Windows.Forms.Button
    Friend WithEvents btnText As System.Windows.Forms.Button
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents btnOptions As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.cleaner = New System.Windows.Forms.Timer(Me.components)
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.havelist = New System.Windows.Forms.ListBox
        Me.needlist = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnSongs = New System.Windows.Forms.Button
        Me.btnPics = New System.Windows.Forms.Button
        Me.btnExe = New System.Windows.Forms.Button
        Me.btnRoboGo = New System.Windows.Forms.Button
        Me.btnText = New System.Windows.Forms.Button
        Me.btnVideo = New System.Windows.Forms.Button
        Me.btnOptions = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cleaner
        '
        Me.cleaner.Enabled = True
        '
        'Timer
        '
        Me.Timer.Interval = 5000
        '
        'NotifyIcon
        '
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "New Items!"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 352)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(584, 64)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Your link to latest stuff from Alex Carter"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(584, 72)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "- Quametor's Uplink - "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'havelist
        '
        Me.havelist.BackColor = System.Drawing.Color.Black
        Me.havelist.ForeColor = System.Drawing.Color.White
        Me.havelist.ItemHeight = 15
        Me.havelist.Location = New System.Drawing.Point(8, 24)
        Me.havelist.Name = "havelist"
        Me.havelist.Size = New System.Drawing.Size(368, 79)
        Me.havelist.Sorted = True
        Me.havelist.TabIndex = 0
        '
        'needlist
        '
        Me.needlist.BackColor = System.Drawing.Color.Black
        Me.needlist.ForeColor = System.Drawing.Color.White
        Me.needlist.ItemHeight = 15
        Me.needlist.Location = New System.Drawing.Point(8, 24)
        Me.needlist.Name = "needlist"
        Me.needlist.Size = New System.Drawing.Size(368, 79)
        Me.needlist.Sorted = True
        Me.needlist.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(360, 168)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Welcome to the Quametor Uplink. This is your source for the lastest creations stra" & _
        "ight from Alex Carter. You can get everything from songs to exe's. And with " & _
        "Quametor's Uplink, you get and alert the moment it becomes avalible! To get started" & _
        " simply click on the type of file you want to look for."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSongs
        '
        Me.btnSongs.BackColor = System.Drawing.Color.Black
        Me.btnSongs.BackgroundImage = CType(resources.GetObject("btnSongs.BackgroundImage"), System.Drawing.Image)
        Me.btnSongs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSongs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSongs.ForeColor = System.Drawing.Color.White
        Me.btnSongs.Location = New System.Drawing.Point(400, 96)
        Me.btnSongs.Name = "btnSongs"
        Me.btnSongs.Size = New System.Drawing.Size(144, 23)
        Me.btnSongs.TabIndex = 31
        Me.btnSongs.Text = "Songs"
        '
        'btnPics
        '
        Me.btnPics.BackColor = System.Drawing.Color.Black
        Me.btnPics.BackgroundImage = CType(resources.GetObject("btnPics.BackgroundImage"), System.Drawing.Image)
        Me.btnPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPics.ForeColor = System.Drawing.Color.White
        Me.btnPics.Location = New System.Drawing.Point(400, 160)
        Me.btnPics.Name = "btnPics"
        Me.btnPics.Size = New System.Drawing.Size(144, 23)
        Me.btnPics.TabIndex = 32
        Me.btnPics.Text = "Pictures"
        '
        'btnExe
        '
        Me.btnExe.BackColor = System.Drawing.Color.Black
        Me.btnExe.BackgroundImage = CType(resources.GetObject("btnExe.BackgroundImage"), System.Drawing.Image)
        Me.btnExe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExe.ForeColor = System.Drawing.Color.White
        Me.btnExe.Location = New System.Drawing.Point(400, 224)
        Me.btnExe.Name = "btnExe"
        Me.btnExe.Size = New System.Drawing.Size(144, 23)
        Me.btnExe.TabIndex = 33
        Me.btnExe.Text = "Executables"
        '
        'btnRoboGo
        '
        Me.btnRoboGo.BackColor = System.Drawing.Color.Black
        Me.btnRoboGo.BackgroundImage = CType(resources.GetObject("btnRoboGo.BackgroundImage"), System.Drawing.Image)
        Me.btnRoboGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRoboGo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRoboGo.ForeColor = System.Drawing.Color.White
        Me.btnRoboGo.Location = New System.Drawing.Point(400, 128)
        Me.btnRoboGo.Name = "btnRoboGo"
        Me.btnRoboGo.Size = New System.Drawing.Size(144, 23)
        Me.btnRoboGo.TabIndex = 34
        Me.btnRoboGo.Text = "RoboGo Files"
        '
        'btnText
        '
        Me.btnText.BackColor = System.Drawing.Color.Black
        Me.btnText.BackgroundImage = CType(resources.GetObject("btnText.BackgroundImage"), System.Drawing.Image)
        Me.btnText.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnText.ForeColor = System.Drawing.Color.White
        Me.btnText.Location = New System.Drawing.Point(400, 256)
        Me.btnText.Name = "btnText"
        Me.btnText.Size = New System.Drawing.Size(144, 23)
        Me.btnText.TabIndex = 35
        Me.btnText.Text = "Text"
        '
        'btnVideo
        '
        Me.btnVideo.BackColor = System.Drawing.Color.Black
        Me.btnVideo.BackgroundImage = CType(resources.GetObject("btnVideo.BackgroundImage"), System.Drawing.Image)
        Me.btnVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVideo.ForeColor = System.Drawing.Color.White
        Me.btnVideo.Location = New System.Drawing.Point(400, 192)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(144, 23)
        Me.btnVideo.TabIndex = 36
        Me.btnVideo.Text = "Video"
        '
        'btnOptions
        '
        Me.btnOptions.BackColor = System.Drawing.Color.Black
        Me.btnOptions.BackgroundImage = CType(resources.GetObject("btnOptions.BackgroundImage"), System.Drawing.Image)
        Me.btnOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOptions.ForeColor = System.Drawing.Color.White
        Me.btnOptions.Location = New System.Drawing.Point(40, 312)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(144, 23)
        Me.btnOptions.TabIndex = 37
        Me.btnOptions.Text = "Options"
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.Black
        Me.btnHelp.BackgroundImage = CType(resources.GetObject("btnHelp.BackgroundImage"), System.Drawing.Image)
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.White
        Me.btnHelp.Location = New System.Drawing.Point(224, 312)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(144, 23)
        Me.btnHelp.TabIndex = 38
        Me.btnHelp.Text = "Help"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Black
        Me.btnExit.BackgroundImage = CType(resources.GetObject("btnExit.BackgroundImage"), System.Drawing.Image)
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(400, 312)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(144, 23)
        Me.btnExit.TabIndex = 39
        Me.btnExit.Text = "Exit"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(584, 414)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.btnVideo)
        Me.Controls.Add(Me.btnText)
        Me.Controls.Add(Me.btnRoboGo)
        Me.Controls.Add(Me.btnExe)
        Me.Controls.Add(Me.btnPics)
        Me.Controls.Add(Me.btnSongs)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMain"
        Me.Text = "Quametor's Uplink"
        Me.ResumeLayout(False)

    End Sub

End Class
