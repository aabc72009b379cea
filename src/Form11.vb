''' <summary>
''' A message box whose caller fills the question and the buttons. A click sets MessageResponse to
''' the button's text and closes it; closed any other way, MessageResponse is set to "".
''' </summary>
Public Class Form11

    Private Sub Form11_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        MessageResponse = ""
    End Sub

    Private Sub Button_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
        MessageResponse = CType(sender, Button).Text
        Me.Close()
    End Sub
End Class
