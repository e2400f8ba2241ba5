''' <summary>
''' Shows the main window's title and the version and copyright texts of its status strip.
''' </summary>
Public Class about

    Private Sub about_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.LabelTitle.Text = CameraSettings.Text
        Me.LabelVersion.Text = CameraSettings.ToolStripStatusLabel1.Text
        Me.LabelCopyright.Text = CameraSettings.ToolStripStatusLabel2.Text
    End Sub

    Private Sub ButtonClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
