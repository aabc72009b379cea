''' <summary>
''' A small window that is hidden rather than closed, placed beside Form14 whenever shown. A
''' checkbox stores the inverse of the OptimizerOn setting, a link opens a web page, and the hover
''' handlers swap button colours.
''' </summary>
Public Class Form7

    Private Sub ButtonClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.MouseHover
        ButtonClose.BackColor = Color.LightSteelBlue
    End Sub

    Private Sub ButtonClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.MouseLeave
        ButtonClose.BackColor = Color.Lavender
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        ' Focus moves to Label40 before hiding. Hiding keeps this instance and its control states
        ' for the next time it is shown.
        Label40.Focus()
        Me.Hide()
    End Sub

    Private Sub Form7_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Offsets from Form14's current position, so a Form14 at (100, 200) places this form at
        ' (400, 250).
        Me.Location = New Point(Form14.Location.X + 300, Form14.Location.Y + 50)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The checkbox is inverted: checked means the optimizer is off.
        If CheckBox1.Checked = True Then
            My.Settings.OptimizerOn = False
        Else
            My.Settings.OptimizerOn = True
        End If
        ' Save writes the setting out, and Reload then re-reads the stored values.
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub WebLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebLink.Click
        Label40.Focus()
        Me.Hide()
        ' Opens the page in the system's default browser after this form hides.
        System.Diagnostics.Process.Start("http://www.vendor.example/simulator.htm")
    End Sub

    Private Sub WebLink_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebLink.MouseHover
        WebLink.BackColor = Color.PaleGreen
    End Sub

    Private Sub WebLink_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebLink.MouseLeave
        WebLink.BackColor = Color.MistyRose
        Label40.Focus()
    End Sub

    ''' <summary>
    ''' Mono gives back the forms that ShowDialog disabled only when the dialog is closed; this one
    ''' ends by hiding, so it hands them back as it hides.
    ''' </summary>
    Private Sub Form7_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible AndAlso Modal Then OnFormClosed(New FormClosedEventArgs(CloseReason.None))
    End Sub
End Class
