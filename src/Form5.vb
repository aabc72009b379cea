''' <summary>
''' The play-strategy chart for a split hand (2 cards): the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form5

    Public Sub New()
        InitializeComponent()
        BuildChart(Me, {
            ChartRow("4", 590, "HR", "R", Option7), _
            ChartRow("5", 600, "HR", "R", Option6), _
            ChartRow("6", 610, "HR", "R", Option5), _
            ChartRow("7", 620, "HR", "R", Option4), _
            ChartRow("8", 630, "HDR", "R", Option3, "D", Option8), _
            ChartRow("9", 640, "HD", "D", Option30), _
            ChartRow("10", 650, "HD", "D", Option32), _
            ChartRow("11", 660, "HD", "D", Option34), _
            ChartRow("12", 670, "HSR", "R", Option9), _
            ChartRow("13", 680, "HSR", "R", Option10), _
            ChartRow("14", 690, "HSR", "R", Option11), _
            ChartRow("15", 700, "HSR", "R", Option12), _
            ChartRow("16", 710, "HSR", "R", Option2), _
            ChartRow("17", 720, "HSR", "R", Option49), _
            ChartRow("18", 730, ""), _
            ChartRow("19", 740, ""), _
            ChartRow("20", 750, ""), _
            ChartRow("A,A", 760, "HS", "H", Option13), _
            ChartRow("A,2", 770, "HD", "D", Option72), _
            ChartRow("A,3", 780, "HD", "D", Option74), _
            ChartRow("A,4", 790, "HD", "D", Option76), _
            ChartRow("A,5", 800, "HD", "D", Option78), _
            ChartRow("A,6", 810, "HSD", "D", Option51), _
            ChartRow("A,7", 820, "HSD", "D", Option48), _
            ChartRow("A,8", 830, "HSD", "D", Option47), _
            ChartRow("A,9", 840, ""), _
            ChartRow("A,T", 850, "")
        })
    End Sub

    Private Sub Form5_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then FillChart(Me)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
