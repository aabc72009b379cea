''' <summary>
''' The play-strategy chart for a split hand (2 cards): the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' InitializeComponent must run before BUILDchart, because the Option controls passed to it are
    ''' created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Rows run from 590 ("4") to 850 ("A,T") in steps of 10, starting right after Form4's last
        ' slot, 589. Unlike Form3, the "A,A" row passes "HS" with an "H" control. Rows 18, 19, 20,
        ' A,9 and A,T pass no Option control.
        BUILDchart(Me, {
            CHARTrow("4", 590, "HR", "R", Option7), _
            CHARTrow("5", 600, "HR", "R", Option6), _
            CHARTrow("6", 610, "HR", "R", Option5), _
            CHARTrow("7", 620, "HR", "R", Option4), _
            CHARTrow("8", 630, "HDR", "R", Option3, "D", Option8), _
            CHARTrow("9", 640, "HD", "D", Option30), _
            CHARTrow("10", 650, "HD", "D", Option32), _
            CHARTrow("11", 660, "HD", "D", Option34), _
            CHARTrow("12", 670, "HSR", "R", Option9), _
            CHARTrow("13", 680, "HSR", "R", Option10), _
            CHARTrow("14", 690, "HSR", "R", Option11), _
            CHARTrow("15", 700, "HSR", "R", Option12), _
            CHARTrow("16", 710, "HSR", "R", Option2), _
            CHARTrow("17", 720, "HSR", "R", Option49), _
            CHARTrow("18", 730, ""), _
            CHARTrow("19", 740, ""), _
            CHARTrow("20", 750, ""), _
            CHARTrow("A,A", 760, "HS", "H", Option13), _
            CHARTrow("A,2", 770, "HD", "D", Option72), _
            CHARTrow("A,3", 780, "HD", "D", Option74), _
            CHARTrow("A,4", 790, "HD", "D", Option76), _
            CHARTrow("A,5", 800, "HD", "D", Option78), _
            CHARTrow("A,6", 810, "HSD", "D", Option51), _
            CHARTrow("A,7", 820, "HSD", "D", Option48), _
            CHARTrow("A,8", 830, "HSD", "D", Option47), _
            CHARTrow("A,9", 840, ""), _
            CHARTrow("A,T", 850, "")
        })
    End Sub

    Private Sub Form5_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged fires on hiding as well, so the chart is refilled only when the form is
        ' shown.
        If Visible Then FILLchart(Me)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
