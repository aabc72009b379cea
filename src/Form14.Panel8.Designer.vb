Partial Class Form14
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel8 As System.Windows.Forms.Panel
End Class
