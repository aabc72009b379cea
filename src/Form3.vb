''' <summary>
''' The play-strategy chart for a dealt hand (2 cards): the cells of the chart in use, the Option controls that
''' the game rules enable, and the rule lines.
''' </summary>
Public Class Form3

    Public Sub New()
        InitializeComponent()
        ' Row start indices step by 10, from 0 for "5" to 330 for "A,A", so these 34 rows cover
        ' PlayStrategy 0-339 and Form4 continues at 340. Rows 18, 19, A,9 and A,T pass an empty
        ' string and no Option control.
        BUILDchart(Me, {
            CHARTrow("5", 0, "HR", "R", Option52), _
            CHARTrow("6", 10, "HR", "R", Option42), _
            CHARTrow("7", 20, "HR", "R", Option53), _
            CHARTrow("8", 30, "HDR", "R", Option55, "D", Option59), _
            CHARTrow("9", 40, "HD", "D", Option30), _
            CHARTrow("10", 50, "HD", "D", Option32), _
            CHARTrow("11", 60, "HD", "D", Option34), _
            CHARTrow("12", 70, "HSR", "R", Option54), _
            CHARTrow("13", 80, "HSR", "R", Option58), _
            CHARTrow("14", 90, "HSR", "R", Option57), _
            CHARTrow("15", 100, "HSR", "R", Option56), _
            CHARTrow("16", 110, "HSR", "R", Option60), _
            CHARTrow("17", 120, "HSR", "R", Option61), _
            CHARTrow("18", 130, ""), _
            CHARTrow("19", 140, ""), _
            CHARTrow("A,2", 150, "HD", "D", Option72), _
            CHARTrow("A,3", 160, "HD", "D", Option74), _
            CHARTrow("A,4", 170, "HD", "D", Option76), _
            CHARTrow("A,5", 180, "HD", "D", Option78), _
            CHARTrow("A,6", 190, "HSD", "D", Option51), _
            CHARTrow("A,7", 200, "HSD", "D", Option48), _
            CHARTrow("A,8", 210, "HSD", "D", Option47), _
            CHARTrow("A,9", 220, ""), _
            CHARTrow("A,T", 230, ""), _
            CHARTrow("2,2", 240, "HPR", "P", Option22, "R", Option79), _
            CHARTrow("3,3", 250, "HPR", "P", Option20, "R", Option80), _
            CHARTrow("4,4", 260, "HPRD", "P", Option18, "R", Option82, "D", Option81), _
            CHARTrow("5,5", 270, "HDP", "P", Option15, "D", Option16), _
            CHARTrow("6,6", 280, "HSPR", "P", Option12, "R", Option92), _
            CHARTrow("7,7", 290, "HSPR", "P", Option9, "R", Option93), _
            CHARTrow("8,8", 300, "HSPR", "P", Option5, "R", Option94), _
            CHARTrow("9,9", 310, "PS", "P", Option28), _
            CHARTrow("T,T", 320, "PS", "P", Option3), _
            CHARTrow("A,A", 330, "PH", "P", Option96)
        })
        ' One shared handler is attached to Insur1-Insur34 here rather than through Handles
        ' clauses. The string indexer of Controls searches only the form's direct children, so
        ' each InsurN must sit on the form itself. A missing name gives Nothing, and the
        ' AddHandler then throws.
        For k As Integer = 1 To 34
            AddHandler Controls("Insur" & k).Click, AddressOf Insur_Click
        Next
    End Sub

    Private Sub Form3_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' VisibleChanged also fires when the form hides, so both refreshes run only when it is
        ' shown. The chart is filled before the insurance boxes.
        If Visible Then FILLchart(Me)
        If Visible Then FILLinsurance()
    End Sub

    ''' <summary>The 34 insurance codes PlayStrategy(1110 ... 1143), "-" while insurance is not available.</summary>
    Private Sub FILLinsurance()
        For k As Integer = 1 To 34
            Dim ins As Control = Controls("Insur" & k)
            ' k runs from 1 to 34, so the index runs from 1110 (Insur1) to 1143 (Insur34). A
            ' disabled box shows "-" whatever is stored.
            If ins.Enabled Then ins.Text = PlayStrategy(1109 + k) Else ins.Text = "-"
            ' ColorCode is set before the STRATEGYcolorCODE call and ColorChange is read after it.
            ' These shared fields carry the value in and out, so the three lines must stay in this
            ' order.
            ColorCode = ins.Text
            STRATEGYcolorCODE()
            ins.BackColor = ColorChange
        Next
    End Sub

    Private Sub Insur_Click(sender As Object, e As EventArgs)
        ' Substring(5) drops the five letters of "Insur", so "Insur12" gives 12 and index 1121. A
        ' name with no number after the prefix makes CInt throw.
        Dim k As Integer = CInt(CType(sender, Control).Name.Substring(5))
        ' Any stored value other than "I" is replaced by "I", so the box flips between "I" and
        ' "-".
        If PlayStrategy(1109 + k) = "I" Then SETstrategy(1109 + k, "-") Else SETstrategy(1109 + k, "I")
        ' These are the same three steps, in the same order, as in Option95_Click.
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        FILLinsurance()
    End Sub

    ''' <summary>Insurance on every hand, or on none.</summary>
    Private Sub Option95_Click(sender As Object, e As EventArgs) Handles Option95.Click
        Dim code As String
        ' Any value other than exactly "Yes", including Nothing, counts as off and switches to
        ' "Yes". Insur_Click never changes this flag, so the next click here follows the flag, not
        ' the boxes.
        If InsuranceAll = "Yes" Then
            InsuranceAll = "No"
            code = "-"
        Else
            InsuranceAll = "Yes"
            code = "I"
        End If
        ' Writes all 34 insurance slots with one code, overriding every single-box choice made
        ' through Insur_Click.
        For k As Integer = 1110 To 1143
            SETstrategy(k, code)
        Next
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        FILLinsurance()
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
End Class
