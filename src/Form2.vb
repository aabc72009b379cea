''' <summary>
''' The Game Rules screen, shown with ShowDialog, so closing it keeps the rules chosen for the main
''' window, which reads its controls through SETplayOPTIONSperRULES.
''' </summary>
Public Class Form2

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
