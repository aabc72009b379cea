''' <summary>
''' The play-strategy chart for a dealt hand after a hit: the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form4

    ''' <summary>The PlayStrategy index of the chart's first row (hard 6 against a 2).</summary>
    Protected Overridable ReadOnly Property FirstRow As Integer
        Get
            Return 340
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        BuildChart(Me, {
            ChartRow("6", FirstRow + 0, "HR", "R", Option6), _
            ChartRow("7", FirstRow + 10, "HR", "R", Option5), _
            ChartRow("8", FirstRow + 20, "HDR", "R", Option4, "D", Option10), _
            ChartRow("9", FirstRow + 30, "HD", "D", Option9), _
            ChartRow("10", FirstRow + 40, "HD", "D", Option8), _
            ChartRow("11", FirstRow + 50, "HD", "D", Option7), _
            ChartRow("12", FirstRow + 60, "HSR", "R", Option3), _
            ChartRow("13", FirstRow + 70, "HSR", "R", Option1), _
            ChartRow("14", FirstRow + 80, "HSR", "R", Option18), _
            ChartRow("15", FirstRow + 90, "HSR", "R", Option19), _
            ChartRow("16", FirstRow + 100, "HSR", "R", Option20), _
            ChartRow("17", FirstRow + 110, "HSR", "R", Option2), _
            ChartRow("18", FirstRow + 120, ""), _
            ChartRow("19", FirstRow + 130, ""), _
            ChartRow("20", FirstRow + 140, ""), _
            ChartRow("21", FirstRow + 150, ""), _
            ChartRow("Soft 13", FirstRow + 160, "HD", "D", Option14), _
            ChartRow("Soft 14", FirstRow + 170, "HD", "D", Option13), _
            ChartRow("Soft 15", FirstRow + 180, "HD", "D", Option12), _
            ChartRow("Soft 16", FirstRow + 190, "HD", "D", Option11), _
            ChartRow("Soft 17", FirstRow + 200, "HSD", "D", Option17), _
            ChartRow("Soft 18", FirstRow + 210, "HSD", "D", Option16), _
            ChartRow("Soft 19", FirstRow + 220, "HSD", "D", Option15), _
            ChartRow("Soft 20", FirstRow + 230, ""), _
            ChartRow("Soft 21", FirstRow + 240, "")
        })
    End Sub

    Private Sub Form4_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then FillChart(Me)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
