Partial Public Class frmTime
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTime))
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(8, 24)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(152, 20)
        Me.txtTime.TabIndex = 0
        Me.txtTime.Text = ""
        '
        'frmTime
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(168, 70)
        Me.Controls.Add(Me.txtTime)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmTime"
        Me.Text = "Your Time: "
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
