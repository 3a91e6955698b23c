Partial Class frmMain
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents cmdStart As System.Windows.Forms.Button
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIExit As System.Windows.Forms.MenuItem
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents mnuIToString As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuITHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIContact As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIInfo As System.Windows.Forms.MenuItem
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents mnuView As System.Windows.Forms.MenuItem
    Friend WithEvents mnuWindow As System.Windows.Forms.MenuItem
    Friend WithEvents mnuISize As System.Windows.Forms.MenuItem
    Friend WithEvents mnuISmall As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIMedium As System.Windows.Forms.MenuItem
    Friend WithEvents mnuILarge As System.Windows.Forms.MenuItem
    Friend WithEvents mnuITrackbar As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.cmdStart = New System.Windows.Forms.Button()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.cmdReset = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuIToString = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.mnuIExit = New System.Windows.Forms.MenuItem()
        Me.mnuView = New System.Windows.Forms.MenuItem()
        Me.mnuITrackbar = New System.Windows.Forms.MenuItem()
        Me.mnuWindow = New System.Windows.Forms.MenuItem()
        Me.mnuISize = New System.Windows.Forms.MenuItem()
        Me.mnuISmall = New System.Windows.Forms.MenuItem()
        Me.mnuIMedium = New System.Windows.Forms.MenuItem()
        Me.mnuILarge = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.mnuITHelp = New System.Windows.Forms.MenuItem()
        Me.mnuIContact = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.mnuIInfo = New System.Windows.Forms.MenuItem()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdStart
        '
        Me.cmdStart.Location = New System.Drawing.Point(8, 8)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(56, 23)
        Me.cmdStart.TabIndex = 8
        Me.cmdStart.Text = "Start"
        '
        'cmdStop
        '
        Me.cmdStop.Location = New System.Drawing.Point(72, 8)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(56, 23)
        Me.cmdStop.TabIndex = 9
        Me.cmdStop.Text = "Stop"
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(136, 8)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(56, 23)
        Me.cmdReset.TabIndex = 10
        Me.cmdReset.Text = "Reset"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuView, Me.mnuWindow, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuIToString, Me.MenuItem1, Me.mnuIExit})
        Me.mnuFile.Text = "File"
        '
        'mnuIToString
        '
        Me.mnuIToString.Index = 0
        Me.mnuIToString.Text = "ToString"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        '
        'mnuIExit
        '
        Me.mnuIExit.Index = 2
        Me.mnuIExit.Text = "Exit"
        '
        'mnuView
        '
        Me.mnuView.Index = 1
        Me.mnuView.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuITrackbar})
        Me.mnuView.Text = "View"
        '
        'mnuITrackbar
        '
        Me.mnuITrackbar.Index = 0
        Me.mnuITrackbar.Text = "Trackbar"
        '
        'mnuWindow
        '
        Me.mnuWindow.Index = 2
        Me.mnuWindow.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuISize})
        Me.mnuWindow.Text = "Window"
        '
        'mnuISize
        '
        Me.mnuISize.Index = 0
        Me.mnuISize.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuISmall, Me.mnuIMedium, Me.mnuILarge})
        Me.mnuISize.Text = "Size"
        '
        'mnuISmall
        '
        Me.mnuISmall.Index = 0
        Me.mnuISmall.Text = "Small"
        '
        'mnuIMedium
        '
        Me.mnuIMedium.Index = 1
        Me.mnuIMedium.Text = "Medium"
        '
        'mnuILarge
        '
        Me.mnuILarge.Index = 2
        Me.mnuILarge.Text = "Large"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 3
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuITHelp, Me.mnuIContact, Me.MenuItem2, Me.mnuIInfo})
        Me.mnuHelp.Text = "Help"
        '
        'mnuITHelp
        '
        Me.mnuITHelp.Index = 0
        Me.mnuITHelp.Text = "Timer Help"
        '
        'mnuIContact
        '
        Me.mnuIContact.Index = 1
        Me.mnuIContact.Text = "Contact"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "-"
        '
        'mnuIInfo
        '
        Me.mnuIInfo.Index = 3
        Me.mnuIInfo.Text = "Info"
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Location = New System.Drawing.Point(0, 32)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(200, 88)
        Me.lblTime.TabIndex = 12
        Me.lblTime.Text = "0:0:0:0"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(8, 96)
        Me.TrackBar1.Maximum = 1
        Me.TrackBar1.Minimum = -1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(192, 45)
        Me.TrackBar1.TabIndex = 13
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(206, 141)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.cmdReset)
        Me.Controls.Add(Me.cmdStop)
        Me.Controls.Add(Me.cmdStart)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.Text = "GALLANIX Timer 3"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
