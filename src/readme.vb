''' <summary>
''' Closes itself when ButtonClose is clicked and has no other behavior.
''' </summary>
Public Class readme

    Private Sub ButtonClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
