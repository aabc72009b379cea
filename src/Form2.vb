''' <summary>
''' The Game Rules screen. The main window reads its controls through SETplayOPTIONSperRULES, so
''' it hides instead of closing and keeps the rules chosen.
''' </summary>
Public Class Form2

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Hide()
    End Sub

    Private Sub Form2_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
