''' <summary>
''' The play-strategy chart for a split hand after a hit: the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form9

    Public Sub New()
        InitializeComponent()
        BuildChart(Me, {
            ChartRow("6", 860, "HR", "R", Option6), _
            ChartRow("7", 870, "HR", "R", Option5), _
            ChartRow("8", 880, "HDR", "R", Option4, "D", Option10), _
            ChartRow("9", 890, "HD", "D", Option9), _
            ChartRow("10", 900, "HD", "D", Option8), _
            ChartRow("11", 910, "HD", "D", Option7), _
            ChartRow("12", 920, "HSR", "R", Option3), _
            ChartRow("13", 930, "HSR", "R", Option1), _
            ChartRow("14", 940, "HSR", "R", Option18), _
            ChartRow("15", 950, "HSR", "R", Option19), _
            ChartRow("16", 960, "HSR", "R", Option20), _
            ChartRow("17", 970, "HSR", "R", Option2), _
            ChartRow("18", 980, ""), _
            ChartRow("19", 990, ""), _
            ChartRow("20", 1000, ""), _
            ChartRow("21", 1010, ""), _
            ChartRow("Soft 13", 1020, "HD", "D", Option14), _
            ChartRow("Soft 14", 1030, "HD", "D", Option13), _
            ChartRow("Soft 15", 1040, "HD", "D", Option12), _
            ChartRow("Soft 16", 1050, "HD", "D", Option11), _
            ChartRow("Soft 17", 1060, "HSD", "D", Option17), _
            ChartRow("Soft 18", 1070, "HSD", "D", Option16), _
            ChartRow("Soft 19", 1080, "HSD", "D", Option15), _
            ChartRow("Soft 20", 1090, ""), _
            ChartRow("Soft 21", 1100, "")
        })
    End Sub

    Private Sub Form9_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then FillChart(Me)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
