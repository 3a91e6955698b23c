Partial Public Class frmInfo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ' The program's name is the main window's title.
        Label1.Text = Application.OpenForms("frmMain").Text
    End Sub

End Class
