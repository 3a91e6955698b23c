' Each test drives a shown frmMain as the program builds it, through its own buttons and menus.
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts with its own
    ''' fresh frmMain.
    ''' </summary>
    Private ReadOnly frm As New frmMain

    Public Sub New()
        ' Showing the form puts it in Application.OpenForms, where frmInfo looks up "frmMain" by
        ' name and where the exit test checks for an empty collection.
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because disposing a form removes it from
        ' Application.OpenForms while the loop would still be walking it.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ' Calls a control's protected On... method, as the control does when its event happens.
    Private Shared Sub Raise(target As Object, method As String)
        ' If no such method exists, GetMethod returns Nothing and the call fails, which ends the
        ' test.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    Private Sub Tick(count As Integer)
        For i As Integer = 1 To count
            ' The timer never fires by itself in a test, so each call stands for one elapsed
            ' interval.
            Raise(frm.Timer1, "OnTick")
        Next
    End Sub

    Private Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub StartsAtZeroAtNormalSpeedAndSmall()
        Assert.Equal("0:0:0:0", frm.lblTime.Text)
        Assert.Equal(100, frm.Timer1.Interval)
        Assert.False(frm.TrackBar1.Visible)
        Assert.True(frm.mnuISmall.Checked)
    End Sub

    <Fact>
    Public Sub StartStopResetAndTheClockCarries()
        frm.cmdStart.PerformClick()
        Assert.True(frm.Timer1.Enabled)
        ' Each tick is a tenth of a second and the last field counts tenths, so 10 ticks give one
        ' second, 600 in all give one minute and 36000 give one hour.
        Tick(10)
        Assert.Equal("0:0:1:0", frm.lblTime.Text)
        Tick(590)
        Assert.Equal("0:1:0:0", frm.lblTime.Text)
        Tick(35400)
        Assert.Equal("1:0:0:0", frm.lblTime.Text)
        frm.cmdStop.PerformClick()
        Assert.False(frm.Timer1.Enabled)

        frm.cmdStart.PerformClick()
        Tick(3)
        frm.cmdReset.PerformClick()
        Assert.False(frm.Timer1.Enabled)
        Assert.Equal("0:0:0:0", frm.lblTime.Text)
        ' Raising OnTick directly bypasses Enabled, which shows that Reset cleared the count: one
        ' more tick reads "0:0:0:1".
        Tick(1)
        Assert.Equal("0:0:0:1", frm.lblTime.Text)
    End Sub

    <Fact>
    Public Sub ToStringStopsAndShowsTheTime()
        frm.cmdStart.PerformClick()
        ' 25 tenths are 2.5 seconds, which shows as "0:0:2:5".
        Tick(25)
        frm.mnuIToString.PerformClick()
        Assert.False(frm.Timer1.Enabled)
        Assert.Equal("0:0:2:5", OpenForm(Of frmTime)().txtTime.Text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheForms()
        frm.mnuIExit.PerformClick()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub TrackbarShowsTheSliderInsideTheWindowAndSetsTheSpeed()
        frm.mnuITrackbar.PerformClick()
        Assert.True(frm.TrackBar1.Visible)
        Assert.True(frm.mnuITrackbar.Checked)
        Assert.True(frm.ClientRectangle.Contains(frm.TrackBar1.Bounds))
        ' Each slider step changes the interval tenfold, from 1000 ms at -1 down to 10 ms at 1.
        For Each speed In {(-1, 1000), (0, 100), (1, 10)}
            frm.TrackBar1.Value = speed.Item1
            Raise(frm.TrackBar1, "OnScroll")
            Assert.Equal(speed.Item2, frm.Timer1.Interval)
        Next
        frm.mnuITrackbar.PerformClick()
        Assert.False(frm.TrackBar1.Visible)
        Assert.False(frm.mnuITrackbar.Checked)
    End Sub

    <Fact>
    Public Sub SizeScalesTheWindowAndFont()
        Dim width As Integer = frm.ClientSize.Width
        ' Widths are compared with the width recorded at Small, and Small comes last so the loop
        ' ends back at the start size.
        For Each size In {(frm.mnuIMedium, 60, 2), (frm.mnuILarge, 120, 4), (frm.mnuISmall, 22, 1)}
            size.Item1.PerformClick()
            Assert.Equal(size.Item2, frm.lblTime.Font.Size)
            Assert.Equal(width * size.Item3, frm.ClientSize.Width)
            Assert.True(size.Item1.Checked)
            Assert.Equal(1, {frm.mnuISmall, frm.mnuIMedium, frm.mnuILarge}.Count(Function(m) m.Checked))
        Next
    End Sub

    <Fact>
    Public Sub HelpOpensTimerHelpAndInfo()
        frm.mnuITHelp.PerformClick()
        OpenForm(Of frmTHelp)()
        frm.mnuIInfo.PerformClick()
        ' frmInfo's constructor copies the main window's title into Label1.
        Assert.Equal(frm.Text, OpenForm(Of frmInfo)().Label1.Text)
    End Sub
End Class
