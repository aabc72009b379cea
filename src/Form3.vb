''' <summary>
''' The play-strategy chart for a dealt hand (2 cards): the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form3

    Public Sub New()
        InitializeComponent()
        BuildChart(Me, {
            ChartRow("5", 0, "HR", "R", Option52), _
            ChartRow("6", 10, "HR", "R", Option42), _
            ChartRow("7", 20, "HR", "R", Option53), _
            ChartRow("8", 30, "HDR", "R", Option55, "D", Option59), _
            ChartRow("9", 40, "HD", "D", Option30), _
            ChartRow("10", 50, "HD", "D", Option32), _
            ChartRow("11", 60, "HD", "D", Option34), _
            ChartRow("12", 70, "HSR", "R", Option54), _
            ChartRow("13", 80, "HSR", "R", Option58), _
            ChartRow("14", 90, "HSR", "R", Option57), _
            ChartRow("15", 100, "HSR", "R", Option56), _
            ChartRow("16", 110, "HSR", "R", Option60), _
            ChartRow("17", 120, "HSR", "R", Option61), _
            ChartRow("18", 130, ""), _
            ChartRow("19", 140, ""), _
            ChartRow("A,2", 150, "HD", "D", Option72), _
            ChartRow("A,3", 160, "HD", "D", Option74), _
            ChartRow("A,4", 170, "HD", "D", Option76), _
            ChartRow("A,5", 180, "HD", "D", Option78), _
            ChartRow("A,6", 190, "HSD", "D", Option51), _
            ChartRow("A,7", 200, "HSD", "D", Option48), _
            ChartRow("A,8", 210, "HSD", "D", Option47), _
            ChartRow("A,9", 220, ""), _
            ChartRow("A,T", 230, ""), _
            ChartRow("2,2", 240, "HPR", "P", Option22, "R", Option79), _
            ChartRow("3,3", 250, "HPR", "P", Option20, "R", Option80), _
            ChartRow("4,4", 260, "HPRD", "P", Option18, "R", Option82, "D", Option81), _
            ChartRow("5,5", 270, "HDP", "P", Option15, "D", Option16), _
            ChartRow("6,6", 280, "HSPR", "P", Option12, "R", Option92), _
            ChartRow("7,7", 290, "HSPR", "P", Option9, "R", Option93), _
            ChartRow("8,8", 300, "HSPR", "P", Option5, "R", Option94), _
            ChartRow("9,9", 310, "PS", "P", Option28), _
            ChartRow("T,T", 320, "PS", "P", Option3), _
            ChartRow("A,A", 330, "PH", "P", Option96)
        })
        For k = 1 To 34
            AddHandler Controls("Insur" & k).Click, AddressOf Insur_Click
        Next
    End Sub

    Private Sub Form3_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then FillChart(Me)
        If Visible Then FillInsurance()
    End Sub

    ''' <summary>The 34 insurance codes PlayStrategy(1110 ... 1143), "-" while insurance is not available.</summary>
    Private Sub FillInsurance()
        For k = 1 To 34
            Dim ins = Controls("Insur" & k)
            ins.Text = If(ins.Enabled, PlayStrategy(1109 + k), "-")
            ColorCode = ins.Text
            STRATEGYcolorCODE()
            ins.BackColor = ColorChange
        Next
    End Sub

    Private Sub Insur_Click(sender As Object, e As EventArgs)
        Dim k = CInt(DirectCast(sender, Control).Name.Substring(5))
        SetStrategy(1109 + k, If(PlayStrategy(1109 + k) = "I", "-", "I"))
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        FillInsurance()
    End Sub

    ''' <summary>Insurance on every hand, or on none.</summary>
    Private Sub Option95_Click(sender As Object, e As EventArgs) Handles Option95.Click
        InsuranceAll = If(InsuranceAll = "Yes", "No", "Yes")
        For k = 1110 To 1143
            SetStrategy(k, If(InsuranceAll = "Yes", "I", "-"))
        Next
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        FillInsurance()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
