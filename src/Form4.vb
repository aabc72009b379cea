''' <summary>
''' The play-strategy chart for a dealt hand after a hit: the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form4

    ''' <summary>The PlayStrategy index of the chart's first row (hard 6 against a 2).</summary>
    Protected Overridable ReadOnly Property FirstRow As Integer
        Get
            ' 340 follows Form3's last row, which starts at 330 and spans 330-339. The rows below
            ' end at FirstRow + 240, so this chart runs to 589 and Form5 starts at 590.
            Return 340
        End Get
    End Property

    ''' <summary>
    ''' FirstRow is Overridable and is read inside this constructor. An override in a derived form
    ''' therefore runs before that form's own constructor body, so it must return a value that does
    ''' not depend on the derived form's fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Each row is FirstRow plus a step of 10. With 340, the "Soft 13" row is 340 + 160 = 500.
        ' The rows 18-21, Soft 20 and Soft 21 pass no Option control.
        BUILDchart(Me, {
            CHARTrow("6", FirstRow + 0, "HR", "R", Option6), _
            CHARTrow("7", FirstRow + 10, "HR", "R", Option5), _
            CHARTrow("8", FirstRow + 20, "HDR", "R", Option4, "D", Option10), _
            CHARTrow("9", FirstRow + 30, "HD", "D", Option9), _
            CHARTrow("10", FirstRow + 40, "HD", "D", Option8), _
            CHARTrow("11", FirstRow + 50, "HD", "D", Option7), _
            CHARTrow("12", FirstRow + 60, "HSR", "R", Option3), _
            CHARTrow("13", FirstRow + 70, "HSR", "R", Option1), _
            CHARTrow("14", FirstRow + 80, "HSR", "R", Option18), _
            CHARTrow("15", FirstRow + 90, "HSR", "R", Option19), _
            CHARTrow("16", FirstRow + 100, "HSR", "R", Option20), _
            CHARTrow("17", FirstRow + 110, "HSR", "R", Option2), _
            CHARTrow("18", FirstRow + 120, ""), _
            CHARTrow("19", FirstRow + 130, ""), _
            CHARTrow("20", FirstRow + 140, ""), _
            CHARTrow("21", FirstRow + 150, ""), _
            CHARTrow("Soft 13", FirstRow + 160, "HD", "D", Option14), _
            CHARTrow("Soft 14", FirstRow + 170, "HD", "D", Option13), _
            CHARTrow("Soft 15", FirstRow + 180, "HD", "D", Option12), _
            CHARTrow("Soft 16", FirstRow + 190, "HD", "D", Option11), _
            CHARTrow("Soft 17", FirstRow + 200, "HSD", "D", Option17), _
            CHARTrow("Soft 18", FirstRow + 210, "HSD", "D", Option16), _
            CHARTrow("Soft 19", FirstRow + 220, "HSD", "D", Option15), _
            CHARTrow("Soft 20", FirstRow + 230, ""), _
            CHARTrow("Soft 21", FirstRow + 240, "")
        })
    End Sub

    Private Sub Form4_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Runs only when the form becomes visible, not when it hides.
        If Visible Then FILLchart(Me)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
