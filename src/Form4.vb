''' <summary>
''' The play-strategy chart for a dealt hand after a hit: the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form4

    Public Sub New()
        InitializeComponent()
        BuildChart(Me, {
            ChartRow("6", 340, "HR", "R", Option6), _
            ChartRow("7", 350, "HR", "R", Option5), _
            ChartRow("8", 360, "HDR", "R", Option4, "D", Option10), _
            ChartRow("9", 370, "HD", "D", Option9), _
            ChartRow("10", 380, "HD", "D", Option8), _
            ChartRow("11", 390, "HD", "D", Option7), _
            ChartRow("12", 400, "HSR", "R", Option3), _
            ChartRow("13", 410, "HSR", "R", Option1), _
            ChartRow("14", 420, "HSR", "R", Option18), _
            ChartRow("15", 430, "HSR", "R", Option19), _
            ChartRow("16", 440, "HSR", "R", Option20), _
            ChartRow("17", 450, "HSR", "R", Option2), _
            ChartRow("18", 460, ""), _
            ChartRow("19", 470, ""), _
            ChartRow("20", 480, ""), _
            ChartRow("21", 490, ""), _
            ChartRow("Soft 13", 500, "HD", "D", Option14), _
            ChartRow("Soft 14", 510, "HD", "D", Option13), _
            ChartRow("Soft 15", 520, "HD", "D", Option12), _
            ChartRow("Soft 16", 530, "HD", "D", Option11), _
            ChartRow("Soft 17", 540, "HSD", "D", Option17), _
            ChartRow("Soft 18", 550, "HSD", "D", Option16), _
            ChartRow("Soft 19", 560, "HSD", "D", Option15), _
            ChartRow("Soft 20", 570, ""), _
            ChartRow("Soft 21", 580, "")
        })
    End Sub

    Private Sub Form4_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then FillChart(Me)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
