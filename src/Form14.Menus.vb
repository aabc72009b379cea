''' <summary>
''' The menus and the toolbar of the main window: each opens its screen.
''' </summary>
Partial Public Class Form14

    ''' <summary>
    ''' The game rules. When Form2 closes, the rules go to the charts and the rule lines, and the
    ''' chart in use is played by them.
    ''' </summary>
    Private Sub GameRulesMenu_Click(sender As Object, e As EventArgs) Handles GameRulesMenu.Click, GameRulesToolStrip.Click
        Form2.ShowDialog()
        SETplayOPTIONSperRULES()
        SHOWgameRULES()
        SplitHandMenu.Enabled = Not Form2.RadioButton8.Checked
        SplitHandToolStrip1.Enabled = SplitHandMenu.Enabled
        SplitHandAfterHitMenu.Enabled = SplitHandMenu.Enabled
        SplitHandAfterHitToolStrip1.Enabled = SplitHandMenu.Enabled
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
    End Sub

    Private Sub DealtHandMenu_Click(sender As Object, e As EventArgs) Handles DealtHandMenu.Click, DealtHandToolStrip1.Click
        Form3.ShowDialog()
    End Sub

    Private Sub DealtHandAfterHitMenu_Click(sender As Object, e As EventArgs) Handles DealtHandAfterHitMenu.Click, DealtHandAfterHitToolStrip1.Click
        Form4.ShowDialog()
    End Sub

    Private Sub SplitHandMenu_Click(sender As Object, e As EventArgs) Handles SplitHandMenu.Click, SplitHandToolStrip1.Click
        Form5.ShowDialog()
    End Sub

    Private Sub SplitHandAfterHitMenu_Click(sender As Object, e As EventArgs) Handles SplitHandAfterHitMenu.Click, SplitHandAfterHitToolStrip1.Click
        Form9.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens a bet strategy page: "Calculated" opens Form13, any other value Form6. The user guide
    ''' is put away first (UserGuideOpened records whether it was showing, and the page shows it
    ''' again), and Label57 is disabled until the page's Finished or Cancel enables it again.
    ''' ShowDialog blocks until the page closes.
    ''' </summary>
    Sub SHOWbetSTRATEGY(strategy As String)
        If Form10.Visible = True Then
            UserGuideOpened = "Yes"
            Form10.Visible = False
        Else
            UserGuideOpened = "No"
        End If
        TrackBar1.Focus()
        Label57.Enabled = False
        If strategy = "Calculated" Then
            Form13.ShowDialog()
        Else
            Form6VisibilityChanged = "Yes"
            Form6.ShowDialog()
        End If
    End Sub

    Private Sub CalcWagersMenu_Click(sender As Object, e As EventArgs) Handles CalcWagersMenu.Click, CalcWagersToolStrip.Click
        SHOWbetSTRATEGY("Calculated")
    End Sub

    Private Sub PreSetWagersMenu_Click(sender As Object, e As EventArgs) Handles PreSetWagersMenu.Click, PreSetWagersToolStrip.Click
        SHOWbetSTRATEGY("Pre-Set")
    End Sub

    Private Sub UserGuide_Click(sender As Object, e As EventArgs) Handles UserGuide.Click, ButtonGuide.Click
        If Form10.Visible = False Then
            Form10.Visible = True
            Form10.Activate()
        End If
        Form10.Location = Me.Location
        Form10.Visible = True
        Form10.Focus()
    End Sub

    Private Sub ButtonGuide_MouseHover(sender As Object, e As EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(sender As Object, e As EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    ''' <summary>CheckBox1, the inverse of the menu's check mark, saves the GenInstruction setting.</summary>
    Private Sub ShowOnStartUp_Click(sender As Object, e As EventArgs) Handles ShowOnStartUp.Click
        CheckBox1.Checked = Not ShowOnStartUp.Checked
    End Sub

    Private Sub ExitMenu_Click(sender As Object, e As EventArgs) Handles ExitMenu.Click
        Me.Close()
    End Sub
End Class
