''' <summary>
''' Runs a stopwatch form: a WinForms timer ticking every 100 ms by default advances tenth, second,
''' minute and hour counters held in fields, and writes them to a label. Start and stop only switch
''' the timer on and off without clearing the counts, while reset clears both the counters and the
''' label. A trackbar that is hidden until shown from the menu changes the tick interval, but each
''' tick is still counted as one tenth. Other menu items resize the whole form between three sizes
''' tracked in strSize, or open helper forms, a mail link, or a copy of the current time passed
''' through a shared module field.
''' </summary>
Public Class frmMain
    Dim tenths As Integer 'tenths of a second
    Dim seconds As Integer
    Dim minutes As Integer
    Dim hours As Integer
    Dim days As Integer
    ''' <summary>
    ''' Holds "s", "m" or "l", which stand for relative scale factors 1, 2 and 4; the size handlers
    ''' scale the form by the ratio between the old size and the new one.
    ''' </summary>
    Dim strSize As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        seconds = 0
        minutes = 0
        hours = 0
        days = 0
        ' One tick every 100 ms matches the tenth of a second that each tick counts.
        Timer1.Interval = 100
        TrackBar1.Value = 0
        TrackBar1.Visible = False
        mnuITrackbar.Checked = False
        mnuISmall.Checked = True
        strSize = "s"
    End Sub

    Private Sub cmdStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStart.Click
        ' The counters are kept while stopped, so Start resumes from the time already shown.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The carry checks run in order, so one tick can ripple through every field: 0:59:59:9
        ' becomes 1:0:0:0. Hours have no upper limit, and no field is zero-padded.
        tenths = tenths + 1
        If tenths = 10 Then
            seconds = seconds + 1
            tenths = 0
        End If
        If seconds = 60 Then
            minutes = minutes + 1
            seconds = 0
        End If
        If minutes = 60 Then
            hours = hours + 1
            minutes = 0
        End If
        lblTime.Text = hours & ":" & minutes & ":" & seconds & ":" & tenths
    End Sub

    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        Timer1.Enabled = False
    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        Timer1.Enabled = False
        ' Stopping first keeps the timer from counting up again from zero until Start is pressed.
        tenths = 0
        seconds = 0
        minutes = 0
        hours = 0
        days = 0
        lblTime.Text = "0:0:0:0"
    End Sub

    Private Sub mnuIExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIExit.Click
        Application.Exit()
    End Sub

    Private Sub mnuIToString_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIToString.Click
        ' Stopping first keeps the captured label text in step with the counters. The text goes
        ' into the module field before the new form is created.
        Timer1.Enabled = False
        TimeModule.strTime = lblTime.Text
        Dim t As New frmTime
        t.Show()
    End Sub

    Private Sub mnuITHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuITHelp.Click
        Dim cl As New frmTHelp
        cl.Show()
    End Sub

    Private Sub mnuIContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIContact.Click
        System.Diagnostics.Process.Start("mailto:contact@vendor.example?subject=Timer")
    End Sub

    Private Sub mnuIInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIInfo.Click
        Dim inf As New frmInfo
        inf.Show()
    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' Each tick still adds one tenth. So at -1 (1000 ms), a shown second takes ten real
        ' seconds, and at 1 (10 ms), ten seconds are shown per real second. Any other value leaves
        ' the interval unchanged.
        If TrackBar1.Value = -1 Then
            Timer1.Interval = 1000
        ElseIf TrackBar1.Value = 0 Then
            Timer1.Interval = 100
        ElseIf TrackBar1.Value = 1 Then
            Timer1.Interval = 10
        End If
    End Sub

    Private Sub mnuITrackbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuITrackbar.Click
        If mnuITrackbar.Checked = False Then
            TrackBar1.Visible = True
            mnuITrackbar.Checked = True
        ElseIf mnuITrackbar.Checked = True Then
            TrackBar1.Visible = False
            mnuITrackbar.Checked = False
        End If
    End Sub

    Private Sub mnuISmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuISmall.Click
        ' From "l" the factor 0.25 undoes the ×4. If the size is already "s", no scaling happens
        ' and only the font and checks are reset.
        If strSize = "m" Then
            Me.Scale(New System.Drawing.SizeF(0.5, 0.5))
        ElseIf strSize = "l" Then
            Me.Scale(New System.Drawing.SizeF(0.25, 0.25))
        End If
        lblTime.Font = New Font("Microsoft Sans Serif", 22)
        mnuISmall.Checked = True
        mnuILarge.Checked = False
        mnuIMedium.Checked = False
        strSize = "s"
    End Sub

    Private Sub mnuIMedium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIMedium.Click
        ' Scale resizes the form and its child controls, so the label font is set explicitly
        ' afterwards.
        If strSize = "s" Then
            Me.Scale(New System.Drawing.SizeF(2, 2))
        ElseIf strSize = "l" Then
            Me.Scale(New System.Drawing.SizeF(0.5, 0.5))
        End If
        lblTime.Font = New Font("Microsoft Sans Serif", 60)
        mnuISmall.Checked = False
        mnuILarge.Checked = False
        mnuIMedium.Checked = True
        strSize = "m"
    End Sub

    Private Sub mnuILarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuILarge.Click
        ' Going from "s" needs ×4 and from "m" needs ×2 to reach four times the base size.
        If strSize = "s" Then
            Me.Scale(New System.Drawing.SizeF(4, 4))
        ElseIf strSize = "m" Then
            Me.Scale(New System.Drawing.SizeF(2, 2))
        End If
        lblTime.Font = New Font("Microsoft Sans Serif", 120)
        mnuILarge.Checked = True
        mnuIMedium.Checked = False
        mnuISmall.Checked = False
        strSize = "l"
    End Sub

End Class
