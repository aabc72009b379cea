<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.LabelUpCard = New System.Windows.Forms.Label()
        Me.LabelRules = New System.Windows.Forms.Label()
        Me.Option7 = New System.Windows.Forms.Label()
        Me.Option6 = New System.Windows.Forms.Label()
        Me.Option5 = New System.Windows.Forms.Label()
        Me.Option4 = New System.Windows.Forms.Label()
        Me.Option8 = New System.Windows.Forms.Label()
        Me.Option3 = New System.Windows.Forms.Label()
        Me.Option30 = New System.Windows.Forms.Label()
        Me.Option32 = New System.Windows.Forms.Label()
        Me.Option34 = New System.Windows.Forms.Label()
        Me.Option9 = New System.Windows.Forms.Label()
        Me.Option10 = New System.Windows.Forms.Label()
        Me.Option11 = New System.Windows.Forms.Label()
        Me.Option12 = New System.Windows.Forms.Label()
        Me.Option2 = New System.Windows.Forms.Label()
        Me.Option49 = New System.Windows.Forms.Label()
        Me.Option13 = New System.Windows.Forms.Label()
        Me.Option72 = New System.Windows.Forms.Label()
        Me.Option74 = New System.Windows.Forms.Label()
        Me.Option76 = New System.Windows.Forms.Label()
        Me.Option78 = New System.Windows.Forms.Label()
        Me.Option51 = New System.Windows.Forms.Label()
        Me.Option48 = New System.Windows.Forms.Label()
        Me.Option47 = New System.Windows.Forms.Label()
        Me.InfoLab71 = New System.Windows.Forms.Label()
        Me.InfoLab72 = New System.Windows.Forms.Label()
        Me.InfoLab73 = New System.Windows.Forms.Label()
        Me.InfoLab74 = New System.Windows.Forms.Label()
        Me.InfoLab75 = New System.Windows.Forms.Label()
        Me.InfoLab76 = New System.Windows.Forms.Label()
        Me.InfoLab77 = New System.Windows.Forms.Label()
        Me.InfoLab78 = New System.Windows.Forms.Label()
        Me.InfoLab79 = New System.Windows.Forms.Label()
        Me.InfoLab80 = New System.Windows.Forms.Label()
        Me.InfoLab91 = New System.Windows.Forms.Label()
        Me.InfoLab92 = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelTitle
        '
        Me.LabelTitle.Location = New System.Drawing.Point(10, 8)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(400, 22)
        Me.LabelTitle.Text = "Split Hand (2 Cards)"
        Me.LabelTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        '
        'LabelUpCard
        '
        Me.LabelUpCard.Location = New System.Drawing.Point(70, 30)
        Me.LabelUpCard.Name = "LabelUpCard"
        Me.LabelUpCard.Size = New System.Drawing.Size(340, 14)
        Me.LabelUpCard.Text = "Dealer's Up Card"
        Me.LabelUpCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRules
        '
        Me.LabelRules.Location = New System.Drawing.Point(506, 30)
        Me.LabelRules.Name = "LabelRules"
        Me.LabelRules.Size = New System.Drawing.Size(230, 14)
        Me.LabelRules.Text = "Game Rules"
        '
        'Option7
        '
        Me.Option7.Location = New System.Drawing.Point(416, 56)
        Me.Option7.Name = "Option7"
        Me.Option7.Size = New System.Drawing.Size(18, 17)
        Me.Option7.Text = "R"
        Me.Option7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option6
        '
        Me.Option6.Location = New System.Drawing.Point(416, 74)
        Me.Option6.Name = "Option6"
        Me.Option6.Size = New System.Drawing.Size(18, 17)
        Me.Option6.Text = "R"
        Me.Option6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option5
        '
        Me.Option5.Location = New System.Drawing.Point(416, 92)
        Me.Option5.Name = "Option5"
        Me.Option5.Size = New System.Drawing.Size(18, 17)
        Me.Option5.Text = "R"
        Me.Option5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option4
        '
        Me.Option4.Location = New System.Drawing.Point(416, 110)
        Me.Option4.Name = "Option4"
        Me.Option4.Size = New System.Drawing.Size(18, 17)
        Me.Option4.Text = "R"
        Me.Option4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option8
        '
        Me.Option8.Location = New System.Drawing.Point(416, 128)
        Me.Option8.Name = "Option8"
        Me.Option8.Size = New System.Drawing.Size(18, 17)
        Me.Option8.Text = "D"
        Me.Option8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option3
        '
        Me.Option3.Location = New System.Drawing.Point(436, 128)
        Me.Option3.Name = "Option3"
        Me.Option3.Size = New System.Drawing.Size(18, 17)
        Me.Option3.Text = "R"
        Me.Option3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option30
        '
        Me.Option30.Location = New System.Drawing.Point(416, 146)
        Me.Option30.Name = "Option30"
        Me.Option30.Size = New System.Drawing.Size(18, 17)
        Me.Option30.Text = "D"
        Me.Option30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option32
        '
        Me.Option32.Location = New System.Drawing.Point(416, 164)
        Me.Option32.Name = "Option32"
        Me.Option32.Size = New System.Drawing.Size(18, 17)
        Me.Option32.Text = "D"
        Me.Option32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option34
        '
        Me.Option34.Location = New System.Drawing.Point(416, 182)
        Me.Option34.Name = "Option34"
        Me.Option34.Size = New System.Drawing.Size(18, 17)
        Me.Option34.Text = "D"
        Me.Option34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option9
        '
        Me.Option9.Location = New System.Drawing.Point(416, 200)
        Me.Option9.Name = "Option9"
        Me.Option9.Size = New System.Drawing.Size(18, 17)
        Me.Option9.Text = "R"
        Me.Option9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option10
        '
        Me.Option10.Location = New System.Drawing.Point(416, 218)
        Me.Option10.Name = "Option10"
        Me.Option10.Size = New System.Drawing.Size(18, 17)
        Me.Option10.Text = "R"
        Me.Option10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option11
        '
        Me.Option11.Location = New System.Drawing.Point(416, 236)
        Me.Option11.Name = "Option11"
        Me.Option11.Size = New System.Drawing.Size(18, 17)
        Me.Option11.Text = "R"
        Me.Option11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option12
        '
        Me.Option12.Location = New System.Drawing.Point(416, 254)
        Me.Option12.Name = "Option12"
        Me.Option12.Size = New System.Drawing.Size(18, 17)
        Me.Option12.Text = "R"
        Me.Option12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option2
        '
        Me.Option2.Location = New System.Drawing.Point(416, 272)
        Me.Option2.Name = "Option2"
        Me.Option2.Size = New System.Drawing.Size(18, 17)
        Me.Option2.Text = "R"
        Me.Option2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option49
        '
        Me.Option49.Location = New System.Drawing.Point(416, 290)
        Me.Option49.Name = "Option49"
        Me.Option49.Size = New System.Drawing.Size(18, 17)
        Me.Option49.Text = "R"
        Me.Option49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option13
        '
        Me.Option13.Location = New System.Drawing.Point(416, 362)
        Me.Option13.Name = "Option13"
        Me.Option13.Size = New System.Drawing.Size(18, 17)
        Me.Option13.Text = "H"
        Me.Option13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option72
        '
        Me.Option72.Location = New System.Drawing.Point(416, 380)
        Me.Option72.Name = "Option72"
        Me.Option72.Size = New System.Drawing.Size(18, 17)
        Me.Option72.Text = "D"
        Me.Option72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option74
        '
        Me.Option74.Location = New System.Drawing.Point(416, 398)
        Me.Option74.Name = "Option74"
        Me.Option74.Size = New System.Drawing.Size(18, 17)
        Me.Option74.Text = "D"
        Me.Option74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option76
        '
        Me.Option76.Location = New System.Drawing.Point(416, 416)
        Me.Option76.Name = "Option76"
        Me.Option76.Size = New System.Drawing.Size(18, 17)
        Me.Option76.Text = "D"
        Me.Option76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option78
        '
        Me.Option78.Location = New System.Drawing.Point(416, 434)
        Me.Option78.Name = "Option78"
        Me.Option78.Size = New System.Drawing.Size(18, 17)
        Me.Option78.Text = "D"
        Me.Option78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option51
        '
        Me.Option51.Location = New System.Drawing.Point(416, 452)
        Me.Option51.Name = "Option51"
        Me.Option51.Size = New System.Drawing.Size(18, 17)
        Me.Option51.Text = "D"
        Me.Option51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option48
        '
        Me.Option48.Location = New System.Drawing.Point(416, 470)
        Me.Option48.Name = "Option48"
        Me.Option48.Size = New System.Drawing.Size(18, 17)
        Me.Option48.Text = "D"
        Me.Option48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Option47
        '
        Me.Option47.Location = New System.Drawing.Point(416, 488)
        Me.Option47.Name = "Option47"
        Me.Option47.Size = New System.Drawing.Size(18, 17)
        Me.Option47.Text = "D"
        Me.Option47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Option47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'InfoLab71
        '
        Me.InfoLab71.Location = New System.Drawing.Point(506, 56)
        Me.InfoLab71.Name = "InfoLab71"
        Me.InfoLab71.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab71.Text = ""
        '
        'InfoLab72
        '
        Me.InfoLab72.Location = New System.Drawing.Point(506, 76)
        Me.InfoLab72.Name = "InfoLab72"
        Me.InfoLab72.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab72.Text = ""
        '
        'InfoLab73
        '
        Me.InfoLab73.Location = New System.Drawing.Point(506, 96)
        Me.InfoLab73.Name = "InfoLab73"
        Me.InfoLab73.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab73.Text = ""
        '
        'InfoLab74
        '
        Me.InfoLab74.Location = New System.Drawing.Point(506, 116)
        Me.InfoLab74.Name = "InfoLab74"
        Me.InfoLab74.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab74.Text = ""
        '
        'InfoLab75
        '
        Me.InfoLab75.Location = New System.Drawing.Point(506, 136)
        Me.InfoLab75.Name = "InfoLab75"
        Me.InfoLab75.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab75.Text = ""
        '
        'InfoLab76
        '
        Me.InfoLab76.Location = New System.Drawing.Point(506, 156)
        Me.InfoLab76.Name = "InfoLab76"
        Me.InfoLab76.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab76.Text = ""
        '
        'InfoLab77
        '
        Me.InfoLab77.Location = New System.Drawing.Point(506, 176)
        Me.InfoLab77.Name = "InfoLab77"
        Me.InfoLab77.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab77.Text = ""
        '
        'InfoLab78
        '
        Me.InfoLab78.Location = New System.Drawing.Point(506, 196)
        Me.InfoLab78.Name = "InfoLab78"
        Me.InfoLab78.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab78.Text = ""
        '
        'InfoLab79
        '
        Me.InfoLab79.Location = New System.Drawing.Point(506, 216)
        Me.InfoLab79.Name = "InfoLab79"
        Me.InfoLab79.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab79.Text = ""
        '
        'InfoLab80
        '
        Me.InfoLab80.Location = New System.Drawing.Point(506, 236)
        Me.InfoLab80.Name = "InfoLab80"
        Me.InfoLab80.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab80.Text = ""
        '
        'InfoLab91
        '
        Me.InfoLab91.Location = New System.Drawing.Point(506, 256)
        Me.InfoLab91.Name = "InfoLab91"
        Me.InfoLab91.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab91.Text = ""
        '
        'InfoLab92
        '
        Me.InfoLab92.Location = New System.Drawing.Point(506, 276)
        Me.InfoLab92.Name = "InfoLab92"
        Me.InfoLab92.Size = New System.Drawing.Size(230, 18)
        Me.InfoLab92.Text = ""
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(636, 550)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(100, 30)
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'Form5
        '
        Me.BackColor = System.Drawing.Color.Lavender
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(746, 592)
        Me.Controls.Add(Me.LabelTitle)
        Me.Controls.Add(Me.LabelUpCard)
        Me.Controls.Add(Me.LabelRules)
        Me.Controls.Add(Me.Option7)
        Me.Controls.Add(Me.Option6)
        Me.Controls.Add(Me.Option5)
        Me.Controls.Add(Me.Option4)
        Me.Controls.Add(Me.Option8)
        Me.Controls.Add(Me.Option3)
        Me.Controls.Add(Me.Option30)
        Me.Controls.Add(Me.Option32)
        Me.Controls.Add(Me.Option34)
        Me.Controls.Add(Me.Option9)
        Me.Controls.Add(Me.Option10)
        Me.Controls.Add(Me.Option11)
        Me.Controls.Add(Me.Option12)
        Me.Controls.Add(Me.Option2)
        Me.Controls.Add(Me.Option49)
        Me.Controls.Add(Me.Option13)
        Me.Controls.Add(Me.Option72)
        Me.Controls.Add(Me.Option74)
        Me.Controls.Add(Me.Option76)
        Me.Controls.Add(Me.Option78)
        Me.Controls.Add(Me.Option51)
        Me.Controls.Add(Me.Option48)
        Me.Controls.Add(Me.Option47)
        Me.Controls.Add(Me.InfoLab71)
        Me.Controls.Add(Me.InfoLab72)
        Me.Controls.Add(Me.InfoLab73)
        Me.Controls.Add(Me.InfoLab74)
        Me.Controls.Add(Me.InfoLab75)
        Me.Controls.Add(Me.InfoLab76)
        Me.Controls.Add(Me.InfoLab77)
        Me.Controls.Add(Me.InfoLab78)
        Me.Controls.Add(Me.InfoLab79)
        Me.Controls.Add(Me.InfoLab80)
        Me.Controls.Add(Me.InfoLab91)
        Me.Controls.Add(Me.InfoLab92)
        Me.Controls.Add(Me.ButtonClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Split Hand (2 Cards)"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents LabelUpCard As System.Windows.Forms.Label
    Friend WithEvents LabelRules As System.Windows.Forms.Label
    Friend WithEvents Option7 As System.Windows.Forms.Label
    Friend WithEvents Option6 As System.Windows.Forms.Label
    Friend WithEvents Option5 As System.Windows.Forms.Label
    Friend WithEvents Option4 As System.Windows.Forms.Label
    Friend WithEvents Option8 As System.Windows.Forms.Label
    Friend WithEvents Option3 As System.Windows.Forms.Label
    Friend WithEvents Option30 As System.Windows.Forms.Label
    Friend WithEvents Option32 As System.Windows.Forms.Label
    Friend WithEvents Option34 As System.Windows.Forms.Label
    Friend WithEvents Option9 As System.Windows.Forms.Label
    Friend WithEvents Option10 As System.Windows.Forms.Label
    Friend WithEvents Option11 As System.Windows.Forms.Label
    Friend WithEvents Option12 As System.Windows.Forms.Label
    Friend WithEvents Option2 As System.Windows.Forms.Label
    Friend WithEvents Option49 As System.Windows.Forms.Label
    Friend WithEvents Option13 As System.Windows.Forms.Label
    Friend WithEvents Option72 As System.Windows.Forms.Label
    Friend WithEvents Option74 As System.Windows.Forms.Label
    Friend WithEvents Option76 As System.Windows.Forms.Label
    Friend WithEvents Option78 As System.Windows.Forms.Label
    Friend WithEvents Option51 As System.Windows.Forms.Label
    Friend WithEvents Option48 As System.Windows.Forms.Label
    Friend WithEvents Option47 As System.Windows.Forms.Label
    Friend WithEvents InfoLab71 As System.Windows.Forms.Label
    Friend WithEvents InfoLab72 As System.Windows.Forms.Label
    Friend WithEvents InfoLab73 As System.Windows.Forms.Label
    Friend WithEvents InfoLab74 As System.Windows.Forms.Label
    Friend WithEvents InfoLab75 As System.Windows.Forms.Label
    Friend WithEvents InfoLab76 As System.Windows.Forms.Label
    Friend WithEvents InfoLab77 As System.Windows.Forms.Label
    Friend WithEvents InfoLab78 As System.Windows.Forms.Label
    Friend WithEvents InfoLab79 As System.Windows.Forms.Label
    Friend WithEvents InfoLab80 As System.Windows.Forms.Label
    Friend WithEvents InfoLab91 As System.Windows.Forms.Label
    Friend WithEvents InfoLab92 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
