''' <summary>
''' The startup form. It places the main window (Form14), shows it and stays out of sight; the
''' program ends when it closes, which Form14 does as it closes.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.ShowInTaskbar = False
        Me.Opacity = 0
        Me.FormBorderStyle = FormBorderStyle.None
        Me.Size = New Size(1, 1)
    End Sub

    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Hide()
        Dim screen As Rectangle = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea
        NextFormLocation = New Point(Math.Max(0, (screen.Width - 980) \ 2), Math.Max(0, (screen.Height - 708) \ 2))
        Form14.Show()
    End Sub
End Class
