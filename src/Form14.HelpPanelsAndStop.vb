' Runs the simulator form's help overlays, tooltip gating, display reset and stop routine. The
' three question buttons each open one help panel together with Panel4, but only while SimStop or
' SimComplete is "Yes". STOPsimulation sets SimStop to "Yes", so after a stop the panels can be
' opened. Hover handlers on the question and close buttons only change borders and show the small
' HelpTip labels. CLEARcardsANDdata empties and hides the label groups, and STOPsimulation forces
' the active counter to SimulationLimit and re-enables the menus and controls.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each HelpTip label shows while its question button is hovered and its panel is closed, and
    ''' hides again on leave or click.
    ''' </summary>
    Friend WithEvents HelpTipDelay As System.Windows.Forms.Label
    Friend WithEvents HelpTipMode As System.Windows.Forms.Label
    Friend WithEvents HelpTipBetStrat As System.Windows.Forms.Label
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Panel4 is shown with each of the three help panels and hidden by each of their close
    ''' handlers; HelpOnStartPanel never touches it.
    ''' </summary>
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents InfoLab46 As System.Windows.Forms.Label
    Friend WithEvents InfoLab61 As System.Windows.Forms.Label
    Friend WithEvents InfoLab53 As System.Windows.Forms.Label
    Friend WithEvents InfoLab57 As System.Windows.Forms.Label
    Friend WithEvents InfoLab45 As System.Windows.Forms.Label
    Friend WithEvents InfoLab58 As System.Windows.Forms.Label
    Friend WithEvents InfoLab44 As System.Windows.Forms.Label
    Friend WithEvents InfoLab43 As System.Windows.Forms.Label
    Friend WithEvents InfoLab42 As System.Windows.Forms.Label
    Friend WithEvents InfoLab41 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label

    ''' <summary>
    ''' The menu is closed the moment it opens, so it never stays on screen; its Opening event
    ''' serves only as a right-click trigger for SHOWbetSTRATEGY.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuStrip1.Opened
        ContextMenuStrip1.Close()
    End Sub

    ''' <summary>
    ''' ToolTip2.Active is the gate here, and the radio hover handlers set it, so the strategy is
    ''' shown only when the right-click lands after hovering the radio that matches
    ''' BetStrategyToUse.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If ToolTip2.Active = True Then
            SHOWbetSTRATEGY(BetStrategyToUse)
        End If
    End Sub

    ''' <summary>
    ''' The tooltip and context menu are live only over the radio matching the current strategy:
    ''' with BetStrategyToUse "Pre-Set", hovering RadioButton3 deactivates ToolTip2 and disables
    ''' ContextMenuStrip1.
    ''' </summary>
    Private Sub RadioButton3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.MouseHover
        If BetStrategyToUse = "Calculated" Then
            ToolTip2.Active = True
            ContextMenuStrip1.Enabled = True
        Else
            ToolTip2.Active = False
            ContextMenuStrip1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the RadioButton3 handler for the "Pre-Set" value; any other string, including an
    ''' empty one, takes the Else branch.
    ''' </summary>
    Private Sub RadioButton4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.MouseHover
        If BetStrategyToUse = "Pre-Set" Then
            ToolTip2.Active = True
            ContextMenuStrip1.Enabled = True
        Else
            ToolTip2.Active = False
            ContextMenuStrip1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Leaving re-activates ToolTip2 but leaves ContextMenuStrip1 as the hover set it, so after
    ''' leaving a non-matching radio the menu stays disabled until a matching hover.
    ''' </summary>
    Private Sub RadioButton3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.MouseLeave
        ToolTip2.Active = True
    End Sub

    Private Sub RadioButton4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.MouseLeave
        ToolTip2.Active = True
    End Sub

    ''' <summary>
    ''' The black border and tip appear only while the panel is closed, so hovering the button of an
    ''' open panel shows nothing.
    ''' </summary>
    Private Sub BetStrategyQuestion_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles BetStrategyQuestion.MouseHover
        If BetStrategyHelpPanel.Visible = False Then
            BetStrategyQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipBetStrat.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Lavender restores the border colour unconditionally, even if the hover branch did not run.
    ''' </summary>
    Private Sub BetStrategyQuestion_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BetStrategyQuestion.MouseLeave
        BetStrategyQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipBetStrat.Visible = False
    End Sub

    Private Sub BetStrategyQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyQuestion.Click
        ' VB Or evaluates both comparisons; the panel opens only when the simulation is stopped or
        ' complete, and otherwise the click does nothing but move focus.
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            ' The three help panels are kept mutually exclusive: opening one hides the other two,
            ' so one Panel4 flag is enough for all of them.
            BetStrategyHelpPanel.Visible = True
            HelpTipBetStrat.Visible = False
            DelayHelpPanel.Visible = False
            ModeHelpPanel.Visible = False
            Panel4.Visible = True
        End If
        ' Focus moves to Label10 whether or not the panel opened, taking it off the question
        ' button.
        Label10.Focus()
    End Sub

    Private Sub BetStrategyHelpClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyHelpClose.MouseHover
        BetStrategyHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub BetStrategyHelpClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BetStrategyHelpClose.MouseLeave
        BetStrategyHelpClose.BorderStyle = BorderStyle.None
    End Sub

    Private Sub BetStrategyHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetStrategyHelpClose.Click
        ' Closing hides Panel4 too; the other two panels are already hidden because each opening
        ' click hid them.
        BetStrategyHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    Private Sub DelayQuestion_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayQuestion.MouseHover
        If DelayHelpPanel.Visible = False Then
            DelayQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipDelay.Visible = True
        End If
    End Sub
    Private Sub DelayQuestion_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayQuestion.MouseLeave
        DelayQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipDelay.Visible = False
    End Sub

    ''' <summary>
    ''' Same gate and exclusivity as the bet strategy click, opening DelayHelpPanel.
    ''' </summary>
    Private Sub DelayQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayQuestion.Click
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            BetStrategyHelpPanel.Visible = False
            DelayHelpPanel.Visible = True
            HelpTipDelay.Visible = False
            ModeHelpPanel.Visible = False
            Panel4.Visible = True
        End If
        Label10.Focus()
    End Sub

    Private Sub DelayHelpClose_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayHelpClose.MouseHover
        DelayHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub DelayHelpClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DelayHelpClose.MouseLeave
        DelayHelpClose.BorderStyle = BorderStyle.None
    End Sub
    Private Sub DelayHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayHelpClose.Click
        DelayHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    Private Sub ModeQuestion_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeQuestion.MouseHover
        If ModeHelpPanel.Visible = False Then
            ModeQuestion.FlatAppearance.BorderColor = Color.Black
            HelpTipMode.Visible = True
        End If
    End Sub
    Private Sub ModeQuestion_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModeQuestion.MouseLeave
        ModeQuestion.FlatAppearance.BorderColor = Color.Lavender
        HelpTipMode.Visible = False
    End Sub

    ''' <summary>
    ''' Same gate and exclusivity as the bet strategy click, opening ModeHelpPanel.
    ''' </summary>
    Private Sub ModeQuestion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeQuestion.Click
        If SimStop = "Yes" Or SimComplete = "Yes" Then
            BetStrategyHelpPanel.Visible = False
            DelayHelpPanel.Visible = False
            ModeHelpPanel.Visible = True
            HelpTipMode.Visible = False
            Panel4.Visible = True
        End If
        Label10.Focus()
    End Sub

    Private Sub ModeHelpClose_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeHelpClose.MouseHover
        ModeHelpClose.BorderStyle = BorderStyle.FixedSingle
    End Sub
    Private Sub ModeHelpClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ModeHelpClose.MouseLeave
        ModeHelpClose.BorderStyle = BorderStyle.None
    End Sub
    Private Sub ModeHelpClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModeHelpClose.Click
        ModeHelpPanel.Visible = False
        Panel4.Visible = False
    End Sub

    Private Sub HelpOnStartClose_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpOnStartClose.MouseHover
        HelpOnStartClose.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub HelpOnStartClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpOnStartClose.MouseLeave
        HelpOnStartClose.BorderStyle = BorderStyle.None
    End Sub

    Private Sub HelpOnStartClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpOnStartClose.Click
        ' HelpOnStartPanel closes on its own, because opening it never showed Panel4.
        HelpOnStartPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Resets the display by emptying each label's Text and setting Visible False: four matching
    ''' groups each with nine PcardLab labels, two PcardCntLab labels, three InfoLab labels and
    ''' plain labels, then nine DcardLab labels and two DcardCntLab labels, plus a set of InfoLab
    ''' labels.
    ''' </summary>
    Sub CLEARcardsANDdata()
        InfoLab1.Text = ""
        InfoLab25.Text = ""
        InfoLab24.Text = ""
        InfoLab11.Text = ""
        InfoLab53.Text = ""
        InfoLab54.Text = ""
        InfoLab55.Text = ""
        InfoLab56.Text = ""
        InfoLab57.Text = ""
        InfoLab58.Text = ""
        InfoLab12.Text = ""
        InfoLab61.Text = ""
        InfoLab52.Text = ""
        InfoLab41.Text = ""
        InfoLab42.Text = ""
        InfoLab43.Text = ""
        InfoLab44.Text = ""
        InfoLab45.Text = ""
        InfoLab46.Text = ""
        PcardLab27.Text = ""
        PcardLab28.Text = ""
        PcardLab29.Text = ""
        PcardLab30.Text = ""
        PcardLab31.Text = ""
        PcardLab32.Text = ""
        PcardLab33.Text = ""
        PcardLab34.Text = ""
        PcardLab35.Text = ""
        PcardCntLab49.Text = ""
        PcardCntLab56.Text = ""
        InfoLab2.Text = ""
        InfoLab6.Text = ""
        InfoLab13.Text = ""
        ' Labels are hidden as well as emptied, so any code that fills them again must also set
        ' Visible True or the values stay unseen.
        PcardCntLab49.Visible = False
        PcardCntLab56.Visible = False
        InfoLab2.Visible = False
        InfoLab6.Visible = False
        InfoLab13.Visible = False
        Label21.Visible = False
        Label74.Visible = False
        Label80.Visible = False
        Label28.Visible = False
        Label27.Visible = False
        PcardLab27.Visible = False
        PcardLab28.Visible = False
        PcardLab29.Visible = False
        PcardLab30.Visible = False
        PcardLab31.Visible = False
        PcardLab32.Visible = False
        PcardLab33.Visible = False
        PcardLab34.Visible = False
        PcardLab35.Visible = False
        PcardLab37.Text = ""
        PcardLab38.Text = ""
        PcardLab65.Text = ""
        PcardLab66.Text = ""
        PcardLab67.Text = ""
        PcardLab68.Text = ""
        PcardLab69.Text = ""
        PcardLab70.Text = ""
        PcardLab71.Text = ""
        PcardCntLab50.Text = ""
        PcardCntLab57.Text = ""
        InfoLab3.Text = ""
        InfoLab7.Text = ""
        InfoLab14.Text = ""
        PcardCntLab50.Visible = False
        PcardCntLab57.Visible = False
        InfoLab3.Visible = False
        InfoLab7.Visible = False
        InfoLab14.Visible = False
        Label73.Visible = False
        Label1.Visible = False
        Label29.Visible = False
        Label32.Visible = False
        PcardLab37.Visible = False
        PcardLab38.Visible = False
        PcardLab65.Visible = False
        PcardLab66.Visible = False
        PcardLab67.Visible = False
        PcardLab68.Visible = False
        PcardLab69.Visible = False
        PcardLab70.Visible = False
        PcardLab71.Visible = False
        PcardLab84.Text = ""
        PcardLab83.Text = ""
        PcardLab80.Text = ""
        PcardLab79.Text = ""
        PcardLab78.Text = ""
        PcardLab77.Text = ""
        PcardLab76.Text = ""
        PcardLab75.Text = ""
        PcardLab74.Text = ""
        PcardCntLab82.Text = ""
        PcardCntLab81.Text = ""
        InfoLab4.Text = ""
        InfoLab8.Text = ""
        InfoLab15.Text = ""
        PcardCntLab82.Visible = False
        PcardCntLab81.Visible = False
        InfoLab4.Visible = False
        InfoLab8.Visible = False
        InfoLab15.Visible = False
        Label71.Visible = False
        Label2.Visible = False
        Label30.Visible = False
        Label33.Visible = False
        PcardLab84.Visible = False
        PcardLab83.Visible = False
        PcardLab80.Visible = False
        PcardLab79.Visible = False
        PcardLab78.Visible = False
        PcardLab77.Visible = False
        PcardLab76.Visible = False
        PcardLab75.Visible = False
        PcardLab74.Visible = False
        PcardLab96.Text = ""
        PcardLab95.Text = ""
        PcardLab92.Text = ""
        PcardLab91.Text = ""
        PcardLab90.Text = ""
        PcardLab89.Text = ""
        PcardLab88.Text = ""
        PcardLab87.Text = ""
        PcardLab86.Text = ""
        PcardCntLab94.Text = ""
        PcardCntLab93.Text = ""
        InfoLab5.Text = ""
        InfoLab9.Text = ""
        InfoLab16.Text = ""
        PcardCntLab94.Visible = False
        PcardCntLab93.Visible = False
        InfoLab5.Visible = False
        InfoLab9.Visible = False
        InfoLab16.Visible = False
        Label69.Visible = False
        Label7.Visible = False
        Label31.Visible = False
        Label34.Visible = False
        PcardLab96.Visible = False
        PcardLab95.Visible = False
        PcardLab92.Visible = False
        PcardLab91.Visible = False
        PcardLab90.Visible = False
        PcardLab89.Visible = False
        PcardLab88.Visible = False
        PcardLab87.Visible = False
        PcardLab86.Visible = False
        DcardLab39.Text = ""
        DcardLab40.Text = ""
        DcardLab41.Text = ""
        DcardLab42.Text = ""
        DcardLab43.Text = ""
        DcardLab44.Text = ""
        DcardLab45.Text = ""
        DcardLab46.Text = ""
        DcardLab47.Text = ""
        DcardLab39.Visible = False
        DcardLab40.Visible = False
        DcardLab41.Visible = False
        DcardLab42.Visible = False
        DcardLab43.Visible = False
        DcardLab44.Visible = False
        DcardLab45.Visible = False
        DcardLab46.Visible = False
        DcardLab47.Visible = False
        DcardCntLab51.Text = ""
        DcardCntLab58.Text = ""
        DcardCntLab51.Visible = False
        DcardCntLab58.Visible = False
        ' InfoLab17 and InfoLab10 are only hidden here; their Text is not cleared, so the old
        ' value returns if they are made visible without being set.
        InfoLab17.Visible = False
        InfoLab10.Visible = False
        Label8.Visible = False
        Label81.Visible = False
        Label26.Visible = False
        Label36.Visible = False
        InfoLab64.Text = ""
        InfoLab66.Text = ""
        ' InfoLab86 is the only label reset to a value rather than blank, and its ForeColor goes
        ' back to black so a colour set for an earlier figure does not carry over.
        InfoLab86.Text = "0.00"
        InfoLab86.ForeColor = Color.Black
        Label45.Visible = False
        Label46.Visible = False
        InfoLab92.Visible = False
        InfoLab93.Visible = False
    End Sub

    Private Sub Form14_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Until InitialStart passes 2, each Resize only increments it; if it starts at 0, the
        ' first three resizes just count and the fourth and every later one, including minimize or
        ' maximize, calls STOPsimulation.
        If InitialStart > 2 Then
            STOPsimulation()
        Else
            InitialStart = InitialStart + 1
        End If
    End Sub

    ''' <summary>
    ''' Stops a running simulation and returns the form to its idle state: the stop routine of
    ''' Form14_Resize, also run by Stop (Button9).
    ''' </summary>
    Sub STOPsimulation()
        ' ResetSimulation is set to "No" both here and at the end of the routine.
        ResetSimulation = "No"
        BetStrategyQuestion.Enabled = True
        DelayQuestion.Enabled = True
        ModeQuestion.Enabled = True
        ' A strategy picked with the radios while running takes effect here, copied from
        ' BetStrategyToUse into BetStrategyUsing.
        BetStrategyUsing = BetStrategyToUse
        ' CardSimulation follows HandStepThru: "No" gives "No", and any other value, including an
        ' empty string, gives "Yes".
        If HandStepThru = "No" Then
            CardSimulation = "No"
        Else
            CardSimulation = "Yes"
        End If
        TrackBar1.Focus()
        ' The active counter is pushed to its limit and its real stopping point kept in
        ' SimStopCount: with RadioButton1 checked, SimulationCount 340 and SimulationLimit 1000,
        ' SimStopCount becomes 340 and SimulationCount 1000; otherwise HandCount is treated the
        ' same way.
        If RadioButton1.Checked = True Then
            SimStopCount = SimulationCount
            SimulationCount = SimulationLimit
        Else
            SimStopCount = HandCount
            HandCount = SimulationLimit
        End If
        ' Setting SimStop to "Yes" is what lets the three question-button clicks open their help
        ' panels.
        SimStop = "Yes"
        GameRulesMenu.Enabled = True
        GameRulesToolStrip.Enabled = True
        DealtHandMenu.Enabled = True
        DealtHandToolStrip1.Enabled = True
        DealtHandAfterHitMenu.Enabled = True
        DealtHandAfterHitToolStrip1.Enabled = True
        ' The four split-hand menu and toolstrip items follow Form2.RadioButton8: checked keeps
        ' them disabled, unchecked enables them, while the other items are enabled
        ' unconditionally.
        If Form2.RadioButton8.Checked = True Then
            SplitHandMenu.Enabled = False
            SplitHandToolStrip1.Enabled = False
            SplitHandAfterHitMenu.Enabled = False
            SplitHandAfterHitToolStrip1.Enabled = False
        Else
            SplitHandMenu.Enabled = True

            SplitHandToolStrip1.Enabled = True
            SplitHandAfterHitMenu.Enabled = True
            SplitHandAfterHitToolStrip1.Enabled = True
        End If
        ExitMenu.Enabled = True
        AdjustBettingToolStrip.Enabled = True
        BettingStrategyMenu.Enabled = True
        CalcWagersToolStrip.Enabled = True
        AdjustPlayToolStrip1.Enabled = True
        BasicStrategyToolStrip1.Enabled = True
        BettingStrategyMenu.Enabled = True
        SetBasicStrategyMenu.Enabled = True
        PlayStrategyMenu.Enabled = True
        ' Button9 is disabled and recoloured; its hover and leave handlers skip a disabled button,
        ' so PaleGoldenrod stays until it is enabled again.
        Button9.Enabled = False
        Button9.BackColor = Color.PaleGoldenrod
        Button6.Enabled = False
        NumericUpDown2.Enabled = True
        Button1.Enabled = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        ResetSimulation = "No"
        ' Form10 is hidden if it is showing, so stopping also closes it.
        If Form10.Visible = True Then
            Form10.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The box works against the setting: checked stores GenInstruction False. The setting is saved
    ''' and reloaded on every change, so each click persists at once; the Help menu's check mark
    ''' follows it.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            My.Settings.GenInstruction = False
        Else
            My.Settings.GenInstruction = True
        End If
        My.Settings.Save()
        My.Settings.Reload()
        ShowOnStartUp.Checked = My.Settings.GenInstruction
    End Sub

    ''' <summary>
    ''' Only moves focus to Label10, taking it off the button.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label10.Focus()
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Only ever enables Button1: with the box unchecked and BALANCE at 0 or below it is
        ' enabled, while BALANCE 5 or a checked box leaves Button1 unchanged.
        If CheckBox3.Checked = False And BALANCE <= 0 Then
            Button1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Handles both hover and leave of Panel3; unless Form10 has focus, focus goes to TrackBar1
    ''' when enabled, otherwise to Label10.
    ''' </summary>
    Private Sub Panel3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.MouseHover, Panel3.MouseLeave
        If Form10.Focused = False Then
            If TrackBar1.Enabled = True Then
                TrackBar1.Focus()
            Else
                Label10.Focus()
            End If
        End If
    End Sub


    Private Sub Button9_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseHover
        ' Red on hover and yellow on leave apply only while Button9 is enabled, so
        ' STOPsimulation's PaleGoldenrod stays on a disabled button.
        If Button9.Enabled Then Button9.BackColor = Color.Red
    End Sub

    Private Sub Button9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.MouseLeave
        If Button9.Enabled Then Button9.BackColor = Color.Yellow
    End Sub

    Private Sub GenInstructionsToolStripMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenInstructionsToolStripMenu.Click, GeneralInstructions.Click
        ' Both instruction menu items reopen HelpOnStartPanel, which HelpOnStartClose_Click hides
        ' again.
        HelpOnStartPanel.Visible = True
    End Sub

    Private Sub ToolStripUpradeInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripUpradeInfo.Click
        ' ShowDialog opens Form7 modally, blocking this form until it closes; the handler below
        ' opens it the same way from two more menu items.
        Form7.ShowDialog()
    End Sub

    Private Sub UpgradeInfoToolStripMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpgradeInfoToolStripMenu.Click, UpgradeMenu.Click
        Form7.ShowDialog()
    End Sub
End Class
