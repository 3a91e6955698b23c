Public Module TimeModule
    Public strTime As String
End Module


Partial Public Class frmTime

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmTime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read once on load, so strTime must be set before showing.
        txtTime.Text = strTime
    End Sub
End Class
