' Handles the bet settings page: cancelling edits, two pop-up help panels, five strategy presets,
' and the rules that tie the bet inputs together. Cancel writes each saved *In value back into its
' control and hides the form. Most of those writes raise CheckedChanged or ValueChanged, so the
' preset, clamp and check-box handlers below run during the restore, and the order of its
' assignments matters. RadioButton1 to RadioButton4 fix the loss and win factors and lock their
' inputs, while RadioButton5 unlocks them for hand entry. RadioButton6 and RadioButton8 switch
' between the initial-bet and result-based sets of inputs, and the hover handlers choose which
' description label and underline show.
Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Text
Imports System.Runtime.InteropServices

Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Discards the page's edits by restoring every control from its saved *In value, then hides
    ''' the form. Before restoring, it calls TAKEtypedNUMBERS with this form, sets the shared
    ''' ToSimulationFrom and ToStrategyPageFirstTime values, and records the window position in
    ''' NextFormLocation.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        TAKEtypedNUMBERS(Me)
        ToSimulationFrom = "InSim"
        ToStrategyPageFirstTime = "No"
        NextFormLocation = Me.Location
        'Cancel changes on page
        Question1HelpPanel.Visible = False
        Question2HelpPanel.Visible = False

        ' Each of these writes raises CheckedChanged when the state actually changes. The handlers
        ' for RadioButton1 to RadioButton5 reassign NumericUpDown62 and NumericUpDown1 and clear or
        ' set the check boxes, the first four also the factor boxes, so this block comes first and
        ' the saved values below are written over what they set.
        RadioButton1.Checked = MartingaleIn
        RadioButton2.Checked = ParoliIn
        RadioButton3.Checked = DAlembertIn
        RadioButton4.Checked = OscarsGrindIn
        RadioButton5.Checked = UserSetUpIn

        ' These are restored after the presets, which force RadioButton6 and RadioButton8 on, so
        ' the saved calculation basis replaces theirs. Each change runs the RadioButton6 or
        ' RadioButton8 handler, which enables one set of inputs and grays the other.
        RadioButton6.Checked = CalcBetAfterLossBaseOnInitialBetIn
        RadioButton7.Checked = CalcBetAfterLossBaseOnResultIn
        RadioButton8.Checked = CalcBetAfterGainBaseOnInitialBetIn
        RadioButton9.Checked = CalcBetAfterGainBaseOnResultIn

        ' Val reads the leading number of the saved string and gives 0 for empty or non-numeric
        ' text. A result outside a control's Minimum to Maximum range makes the Value assignment
        ' throw ArgumentOutOfRangeException.
        NumericUpDown9.Value = Val(StartingBetIn)
        NumericUpDown8.Value = Val(MaximumBetIn)
        NumericUpDown62.Value = Val(MinimumBetIn)
        NumericUpDown1.Value = Val(MinimumBetIn1)

        ' The bets and multipliers are restored before the add amounts: setting an add amount raises
        ' its clamp handler, which reads the multiplier, NumericUpDown62 and NumericUpDown8.
        NumericUpDown12.Value = Val(MultiplyFactorLossIn)
        NumericUpDown4.Value = Val(MultiplyFactorWinIn)
        ' Example: with MultiplyFactorLossIn "0", MinimumBetIn "1" and MaximumBetIn "100", a saved
        ' AddFactorLossIn of "0" is raised to 1 by the NumericUpDown5 clamp. If the box already
        ' held 0, no ValueChanged is raised and the 0 stays; with a nonzero multiplier it also
        ' stays 0.
        NumericUpDown5.Value = Val(AddFactorLossIn)
        NumericUpDown6.Value = Val(AddFactorWinIn)
        DomainUpDown1.Text = AddOrSubtractLossIn
        DomainUpDown2.Text = AddOrSubtractWinIn

        NumericUpDown2.Value = Val(AddFactorLossResultIn)
        NumericUpDown10.Value = Val(AddFactorWinResultIn)
        NumericUpDown3.Value = Val(MultiplyFactorLossResultIn)
        NumericUpDown7.Value = Val(MultiplyFactorWinResultIn)
        DomainUpDown3.Text = AddOrSubtractLossResultIn
        DomainUpDown4.Text = AddOrSubtractWinResultIn

        ' If the control accepts a saved BankrollIn above 100000, the NumericUpDown7c handler cuts
        ' it to 100000.
        NumericUpDown10c.Value = Val(LossLimitIn)
        NumericUpDown11c.Value = Val(ProfitGoalIn)
        NumericUpDown7c.Value = Val(BankrollIn)

        ' The presets above cleared these boxes, and RadioButton4 re-ticked CheckBox2, so the
        ' saved states written here are the ones that remain.
        CheckBox1.Checked = LossLimitNotExceedIn
        CheckBox2.Checked = ProfitGoalNotExceedIn
        ' If RoundUpIn and RoundDownIn are both True, ticking CheckBox4 clears CheckBox3 through
        ' its handler, so round-down is what remains.
        CheckBox3.Checked = RoundUpIn
        CheckBox4.Checked = RoundDownIn

        Label6.Focus()
        Form14.Label57.Enabled = True   'OK button in webguide
        ' Hide, not Close, keeps this same instance with the values just restored for the next
        ' time it is shown.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' The tip and black border appear only while the help panel is closed. MouseLeave resets both
    ''' whether or not the panel is open.
    ''' </summary>
    Private Sub Question1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1.MouseHover
        If Question1HelpPanel.Visible = False Then
            Question1.FlatAppearance.BorderColor = Color.Black
            HelpTip1.Visible = True
        End If
    End Sub

    Private Sub Question1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1.MouseLeave
        Question1.FlatAppearance.BorderColor = Color.Lavender
        HelpTip1.Visible = False
    End Sub

    ''' <summary>
    ''' Opening the panel hides the tip at once and moves focus into the panel. It stays open until
    ''' Question1Close is clicked or Cancel hides it.
    ''' </summary>
    Private Sub Question1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question1.Click
        Question1HelpPanel.Visible = True
        HelpTip1.Visible = False
        Question1HelpPanel.Focus()
    End Sub

    ''' <summary>
    ''' The close control shows a single border only while the pointer is over it.
    ''' </summary>
    Private Sub Question1Close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1Close.MouseHover
        Question1Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question1Close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question1Close.MouseLeave
        Question1Close.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Question1Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question1Close.Click
        Question1HelpPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Same behaviour as the Question1 handlers, applied to the second help panel and HelpTip2.
    ''' </summary>
    Private Sub Question2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question2.MouseHover
        If Question2HelpPanel.Visible = False Then
            Question2.FlatAppearance.BorderColor = Color.Black
            HelpTip2.Visible = True
        End If
    End Sub

    Private Sub Question2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question2.MouseLeave
        Question2.FlatAppearance.BorderColor = Color.Lavender
        HelpTip2.Visible = False
    End Sub

    Private Sub Question2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question2.Click
        Question2HelpPanel.Visible = True
        HelpTip2.Visible = False
        Question2HelpPanel.Focus()
    End Sub

    Private Sub Question2Close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question2Close.MouseHover
        Question2Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question2Close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Question2Close.MouseLeave
        Question2Close.BorderStyle = BorderStyle.None
    End Sub

    Private Sub Question2Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Question2Close.Click
        Question2HelpPanel.Visible = False
    End Sub

    ''' <summary>
    ''' The guide button swaps colour while the pointer is over it and restores it on leave.
    ''' </summary>
    Private Sub ButtonGuide_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    ''' <summary>
    ''' The first branch runs only when Form10 is hidden, making it visible and activating it. The
    ''' lines after it run every time, so a guide that is already open is also moved to this form's
    ''' location and given focus.
    ''' </summary>
    Private Sub ButtonGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGuide.Click
        If Form10.Visible = False Then
            Form10.Visible = True
            Form10.Activate()
        End If
        Form10.Location = Me.Location
        Form10.Visible = True
        Form10.Focus()
    End Sub

    ''' <summary>
    ''' Clamps the add-on-loss amount between NumericUpDown62 and NumericUpDown8, but only while the
    ''' loss multiplier NumericUpDown12 is 0. Because ValueChanged is also handled, a clamp
    ''' re-enters once, and that pass finds the value already at the bound. Example with min 1 and
    ''' max 100: 0 becomes 1, 150 becomes 100, and 40 is kept.
    ''' </summary>
    Private Sub NumericUpDown5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown5.LostFocus, NumericUpDown5.ValueChanged
        'If "on losing bet amount is to increase/decrease status bar by: value = 0.
        If NumericUpDown12.Value = 0 Then
            'value less than mimimum bet
            If NumericUpDown5.Value <= NumericUpDown62.Value Then
                NumericUpDown5.Value = NumericUpDown62.Value
            End If
            'value more than maimum bet
            If NumericUpDown5.Value >= NumericUpDown8.Value Then
                NumericUpDown5.Value = NumericUpDown8.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the NumericUpDown5 clamp for the add-on-win amount, active only while the win
    ''' multiplier NumericUpDown4 is 0. RadioButton1 sets NumericUpDown4 to 0 just before writing
    ''' NumericUpDown6, so that preset's copy of the starting bet is clamped here.
    ''' </summary>
    Private Sub NumericUpDown6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown6.LostFocus, NumericUpDown6.ValueChanged
        'If "on winning bet amount is to increase/decrease status bar by: value = 0.
        If NumericUpDown4.Value = 0 Then
            'value less than mimimum bet
            If NumericUpDown6.Value <= NumericUpDown62.Value Then
                NumericUpDown6.Value = NumericUpDown62.Value
            End If
            'value more than maimum bet
            If NumericUpDown6.Value >= NumericUpDown8.Value Then
                NumericUpDown6.Value = NumericUpDown8.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fixed preset: loss multiplier 2 with a loss add of 0, and win multiplier 0 with a win add
    ''' equal to the starting bet NumericUpDown9, both on the initial-bet basis. Checking
    ''' RadioButton6 and RadioButton8 first runs their handlers, which enable the factor inputs. The
    ''' later Enabled = False lines override that, so they must stay after. The unchecking of this
    ''' button also raises the event and is ignored.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            RadioButton6.Checked = True
            RadioButton7.Checked = False
            RadioButton7.Enabled = False
            RadioButton8.Checked = True
            RadioButton9.Checked = False
            RadioButton9.Enabled = False
            Label15.Visible = False
            Label4.Visible = False
            Label11.Visible = False
            Label13.Visible = True
            Label10.Visible = False
            ' NumericUpDown12 becomes 2 before NumericUpDown5 is zeroed, so the NumericUpDown5
            ' clamp is skipped and the 0 stands.
            NumericUpDown12.Value = 2
            NumericUpDown12.Enabled = False
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            NumericUpDown5.Value = 0
            NumericUpDown5.Enabled = False
            NumericUpDown4.Value = 0
            NumericUpDown4.Enabled = False
            DomainUpDown2.Text = "Add"
            DomainUpDown2.Enabled = False
            ' NumericUpDown4 is 0 at this point, so this copy passes through the NumericUpDown6
            ' clamp. With starting bet 5, current minimum 3 and maximum 100 it stays 5; with
            ' starting bet 2 it becomes 3.
            NumericUpDown6.Value = NumericUpDown9.Value
            NumericUpDown6.Enabled = False
            ' The minimum bet is reset to 1 only after the clamps above, so those clamps used the
            ' previous minimum.
            NumericUpDown62.Value = 1
            NumericUpDown11c.Enabled = True
            Panel4.Visible = True
            ' NumericUpDown1, which Cancel restores from MinimumBetIn1, takes the starting bet.
            NumericUpDown1.Value = NumericUpDown9.Value
            ' Every preset clears the loss-limit, profit-goal and rounding boxes; RadioButton4
            ' then ticks CheckBox2 again.
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            ' The result-based inputs are grayed here directly because RadioButton6 = True raises
            ' no event when it was already checked, and its handler would then not run.
            NumericUpDown3.Enabled = False
            DomainUpDown3.Enabled = False
            NumericUpDown2.Enabled = False
            NumericUpDown3.BackColor = Color.DimGray
            DomainUpDown3.BackColor = Color.DimGray
            NumericUpDown2.BackColor = Color.DimGray
            NumericUpDown3.ForeColor = Color.DimGray
            DomainUpDown3.ForeColor = Color.DimGray
            NumericUpDown2.ForeColor = Color.DimGray
            NumericUpDown7.Enabled = False
            DomainUpDown4.Enabled = False
            NumericUpDown10.Enabled = False
            NumericUpDown7.BackColor = Color.DimGray
            DomainUpDown4.BackColor = Color.DimGray
            NumericUpDown10.BackColor = Color.DimGray
            NumericUpDown7.ForeColor = Color.DimGray
            DomainUpDown4.ForeColor = Color.DimGray
            NumericUpDown10.ForeColor = Color.DimGray
        End If
    End Sub

    ''' <summary>
    ''' Mirror of RadioButton1 on the win side: win multiplier 2 with a win add of 0, and loss
    ''' multiplier 0 with a loss add equal to the starting bet.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            RadioButton6.Checked = True
            RadioButton7.Checked = False
            RadioButton7.Enabled = False
            RadioButton8.Checked = True
            RadioButton9.Checked = False
            RadioButton9.Enabled = False
            Label15.Visible = False
            Label4.Visible = False
            Label11.Visible = True
            Label13.Visible = False
            Label10.Visible = False
            NumericUpDown4.Value = 2
            NumericUpDown4.Enabled = False
            DomainUpDown2.Text = "Add"
            DomainUpDown2.Enabled = False
            ' NumericUpDown4 is already 2, so the NumericUpDown6 clamp skips this 0.
            NumericUpDown6.Value = 0
            NumericUpDown6.Enabled = False
            NumericUpDown12.Value = 0
            NumericUpDown12.Enabled = False
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            ' NumericUpDown12 was set to 0 just before, so this copy of the starting bet is
            ' clamped between the current NumericUpDown62 and NumericUpDown8.
            NumericUpDown5.Value = NumericUpDown9.Value
            NumericUpDown5.Enabled = False
            NumericUpDown62.Value = 1
            NumericUpDown11c.Enabled = True
            Panel4.Visible = True
            NumericUpDown1.Value = NumericUpDown9.Value
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            NumericUpDown3.Enabled = False
            DomainUpDown3.Enabled = False
            NumericUpDown2.Enabled = False
            NumericUpDown3.BackColor = Color.DimGray
            DomainUpDown3.BackColor = Color.DimGray
            NumericUpDown2.BackColor = Color.DimGray
            NumericUpDown3.ForeColor = Color.DimGray
            DomainUpDown3.ForeColor = Color.DimGray
            NumericUpDown2.ForeColor = Color.DimGray
            NumericUpDown7.Enabled = False
            DomainUpDown4.Enabled = False
            NumericUpDown10.Enabled = False
            NumericUpDown7.BackColor = Color.DimGray
            DomainUpDown4.BackColor = Color.DimGray
            NumericUpDown10.BackColor = Color.DimGray
            NumericUpDown7.ForeColor = Color.DimGray
            DomainUpDown4.ForeColor = Color.DimGray
            NumericUpDown10.ForeColor = Color.DimGray
        End If
    End Sub
    ''' <summary>
    ''' Preset with both multipliers at 1: on a loss the starting bet is added, on a win it is
    ''' subtracted. Both multipliers are nonzero before the add amounts are set, so neither clamp
    ''' runs.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            RadioButton6.Checked = True
            RadioButton7.Checked = False
            RadioButton7.Enabled = False
            RadioButton8.Checked = True
            RadioButton9.Checked = False
            RadioButton9.Enabled = False
            Label15.Visible = False
            Label4.Visible = True
            Label11.Visible = False
            Label13.Visible = False
            Label10.Visible = False
            NumericUpDown12.Value = 1
            NumericUpDown12.Enabled = False
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            NumericUpDown5.Value = NumericUpDown9.Value
            NumericUpDown5.Enabled = False
            NumericUpDown4.Value = 1
            NumericUpDown4.Enabled = False
            ' The only preset that puts Subtract in the win direction box.
            DomainUpDown2.Text = "Subtract"
            DomainUpDown2.Enabled = False
            NumericUpDown6.Value = NumericUpDown9.Value
            NumericUpDown6.Enabled = False
            NumericUpDown62.Value = 1
            NumericUpDown11c.Enabled = True
            Panel4.Visible = True
            NumericUpDown1.Value = NumericUpDown9.Value
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            NumericUpDown3.Enabled = False
            DomainUpDown3.Enabled = False
            NumericUpDown2.Enabled = False
            NumericUpDown3.BackColor = Color.DimGray
            DomainUpDown3.BackColor = Color.DimGray
            NumericUpDown2.BackColor = Color.DimGray
            NumericUpDown3.ForeColor = Color.DimGray
            DomainUpDown3.ForeColor = Color.DimGray
            NumericUpDown2.ForeColor = Color.DimGray
            NumericUpDown7.Enabled = False
            DomainUpDown4.Enabled = False
            NumericUpDown10.Enabled = False
            NumericUpDown7.BackColor = Color.DimGray
            DomainUpDown4.BackColor = Color.DimGray
            NumericUpDown10.BackColor = Color.DimGray
            NumericUpDown7.ForeColor = Color.DimGray
            DomainUpDown4.ForeColor = Color.DimGray
            NumericUpDown10.ForeColor = Color.DimGray
        End If
    End Sub
    ''' <summary>
    ''' Preset with both multipliers at 1, a win add equal to the starting bet and a loss add of 0.
    ''' It also fixes the profit goal.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            RadioButton6.Checked = True
            RadioButton7.Checked = False
            RadioButton7.Enabled = False
            RadioButton8.Checked = True
            RadioButton9.Checked = False
            RadioButton9.Enabled = False
            Label15.Visible = False
            Label4.Visible = False
            Label11.Visible = False
            Label13.Visible = False
            Label10.Visible = True
            NumericUpDown4.Value = 1
            NumericUpDown4.Enabled = False
            DomainUpDown2.Text = "Add"
            DomainUpDown2.Enabled = False
            NumericUpDown6.Value = NumericUpDown9.Value
            NumericUpDown6.Enabled = False
            NumericUpDown12.Value = 1
            NumericUpDown12.Enabled = False
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            NumericUpDown5.Value = 0
            NumericUpDown5.Enabled = False
            NumericUpDown62.Value = 1
            NumericUpDown11c.Enabled = True
            Panel4.Visible = True
            NumericUpDown1.Value = NumericUpDown9.Value
            ' The profit goal NumericUpDown11c, enabled a few lines up, is set to the starting bet
            ' and then locked; for example, a starting bet of 10 gives a profit goal of 10.
            NumericUpDown11c.Value = NumericUpDown9.Value
            NumericUpDown11c.Enabled = False
            CheckBox1.Checked = False
            ' CheckBox2 is forced on, and Label9_Click and CheckBox2_Click keep it on while this
            ' preset is selected.
            CheckBox2.Checked = True
            CheckBox3.Checked = False
            CheckBox4.Checked = False
            NumericUpDown3.Enabled = False
            DomainUpDown3.Enabled = False
            NumericUpDown2.Enabled = False
            NumericUpDown3.BackColor = Color.DimGray
            DomainUpDown3.BackColor = Color.DimGray
            NumericUpDown2.BackColor = Color.DimGray
            NumericUpDown3.ForeColor = Color.DimGray
            DomainUpDown3.ForeColor = Color.DimGray
            NumericUpDown2.ForeColor = Color.DimGray
            NumericUpDown7.Enabled = False
            DomainUpDown4.Enabled = False
            NumericUpDown10.Enabled = False
            NumericUpDown7.BackColor = Color.DimGray
            DomainUpDown4.BackColor = Color.DimGray
            NumericUpDown10.BackColor = Color.DimGray
            NumericUpDown7.ForeColor = Color.DimGray
            DomainUpDown4.ForeColor = Color.DimGray
            NumericUpDown10.ForeColor = Color.DimGray
        End If
    End Sub
    ''' <summary>
    ''' Hand-entry mode unlocks the factor inputs and the result-based radio buttons. It leaves
    ''' RadioButton6 to RadioButton9 checked as they were and keeps the factor values the previous
    ''' preset left.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            RadioButton7.Enabled = True
            RadioButton9.Enabled = True
            Label15.Visible = True
            Label4.Visible = False
            Label11.Visible = False
            Label13.Visible = False
            Label10.Visible = False
            NumericUpDown12.Enabled = True
            DomainUpDown1.Enabled = True
            NumericUpDown5.Enabled = True
            NumericUpDown4.Enabled = True
            DomainUpDown2.Enabled = True
            NumericUpDown6.Enabled = True
            NumericUpDown62.Value = 1
            NumericUpDown11c.Enabled = True
            ' Panel4 is shown by the four fixed presets and hidden only in this mode.
            Panel4.Visible = False
            NumericUpDown1.Value = NumericUpDown9.Value
            CheckBox1.Checked = False
            CheckBox2.Checked = False
            CheckBox3.Checked = False
            CheckBox4.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Label9 toggles CheckBox2 when clicked, except while RadioButton4 is checked, when the
    ''' profit-goal box stays on.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If RadioButton4.Checked = False Then
            If CheckBox2.CheckState = CheckState.Checked Then
                CheckBox2.Checked = False
            Else
                CheckBox2.Checked = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hovering a preset shows its description label: Label13 here, then Label11, Label4, Label10
    ''' and Label15 for RadioButton2 to RadioButton5. The button is underlined only when it is not
    ''' the selected one.
    ''' </summary>
    Private Sub RadioButton1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.MouseHover
        Label15.Visible = False
        Label4.Visible = False
        Label11.Visible = False
        Label13.Visible = True
        Label10.Visible = False

        If RadioButton1.Checked = True Then
            Underline1.Visible = False
        Else
            Underline1.Visible = True
        End If

        Underline2.Visible = False
        Underline3.Visible = False
        Underline4.Visible = False
        Underline5.Visible = False
    End Sub

    Private Sub RadioButton2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.MouseHover
        Label15.Visible = False
        Label4.Visible = False
        Label11.Visible = True
        Label13.Visible = False
        Label10.Visible = False
        Underline1.Visible = False
        If RadioButton2.Checked = True Then
            Underline2.Visible = False
        Else
            Underline2.Visible = True
        End If
        Underline3.Visible = False
        Underline4.Visible = False
        Underline5.Visible = False
    End Sub

    Private Sub RadioButton3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton3.MouseHover
        Label15.Visible = False
        Label4.Visible = True
        Label11.Visible = False
        Label13.Visible = False
        Label10.Visible = False
        Underline1.Visible = False
        Underline2.Visible = False
        If RadioButton3.Checked = True Then
            Underline3.Visible = False
        Else
            Underline3.Visible = True
        End If
        Underline4.Visible = False
        Underline5.Visible = False
    End Sub

    Private Sub RadioButton4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.MouseHover
        Label15.Visible = False
        Label4.Visible = False
        Label11.Visible = False
        Label13.Visible = False
        Label10.Visible = True
        Underline1.Visible = False
        Underline2.Visible = False
        Underline3.Visible = False
        If RadioButton4.Checked = True Then
            Underline4.Visible = False
        Else
            Underline4.Visible = True
        End If
        Underline5.Visible = False
    End Sub

    Private Sub RadioButton5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.MouseHover
        Label15.Visible = True
        Label4.Visible = False
        Label11.Visible = False
        Label13.Visible = False
        Label10.Visible = False
        Underline1.Visible = False
        Underline2.Visible = False
        Underline3.Visible = False
        Underline4.Visible = False
        If RadioButton5.Checked = True Then
            Underline5.Visible = False
        Else
            Underline5.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Shared by all five preset buttons: clears every underline and switches back to the label of
    ''' the checked preset. If none is checked, the label from the last hover stays visible. If
    ''' several are checked, the last test in this order decides.
    ''' </summary>
    Private Sub RadioButton1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.MouseLeave, RadioButton2.MouseLeave, RadioButton3.MouseLeave, RadioButton4.MouseLeave, RadioButton5.MouseLeave
        Underline1.Visible = False
        Underline2.Visible = False
        Underline3.Visible = False
        Underline4.Visible = False
        Underline5.Visible = False

        If RadioButton1.Checked = True Then
            Label15.Visible = False
            Label4.Visible = False
            Label11.Visible = False
            Label13.Visible = True
            Label10.Visible = False
        End If

        If RadioButton2.Checked = True Then
            Label15.Visible = False
            Label4.Visible = False
            Label11.Visible = True
            Label13.Visible = False
            Label10.Visible = False
        End If

        If RadioButton3.Checked = True Then
            Label15.Visible = False
            Label4.Visible = True
            Label11.Visible = False
            Label13.Visible = False
            Label10.Visible = False
        End If

        If RadioButton4.Checked = True Then
            Label15.Visible = False
            Label4.Visible = False
            Label11.Visible = False
            Label13.Visible = False
            Label10.Visible = True
        End If

        If RadioButton5.Checked = True Then
            Label15.Visible = True
            Label4.Visible = False
            Label11.Visible = False
            Label13.Visible = False
            Label10.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Caps the bankroll at 100000. The assignment raises ValueChanged once more, and that pass
    ''' finds the cap already met; for example, an entry of 250000, where the control's Maximum
    ''' allows it, becomes 100000.
    ''' </summary>
    Private Sub NumericUpDown7c_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown7c.ValueChanged
        If NumericUpDown7c.Value > 100000 Then
            NumericUpDown7c.Value = 100000
        End If
    End Sub

    ''' <summary>
    ''' Moves focus to Label6 when the pointer rests on or leaves Panel2, unless Form10 has focus.
    ''' </summary>
    Private Sub Panel2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.MouseHover
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    Private Sub Panel2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.MouseLeave
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same focus rule for Panel3.
    ''' </summary>
    Private Sub Panel3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.MouseHover
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    Private Sub Panel3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.MouseLeave
        If Form10.Focused = False Then
            Label6.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Switches the loss inputs between the initial-bet set (NumericUpDown12, DomainUpDown1,
    ''' NumericUpDown5) and the result-based set (NumericUpDown3, DomainUpDown3, NumericUpDown2).
    ''' The chosen set is enabled in white with black text. The other is disabled in DimGray with
    ''' DimGray text, so its value cannot be read. The Else branch runs whenever RadioButton6
    ''' becomes unchecked.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked Then
            NumericUpDown12.Enabled = True
            DomainUpDown1.Enabled = True
            NumericUpDown5.Enabled = True
            NumericUpDown12.BackColor = Color.White
            DomainUpDown1.BackColor = Color.White
            NumericUpDown5.BackColor = Color.White
            NumericUpDown12.ForeColor = Color.Black
            DomainUpDown1.ForeColor = Color.Black
            NumericUpDown5.ForeColor = Color.Black

            NumericUpDown3.Enabled = False
            DomainUpDown3.Enabled = False
            NumericUpDown2.Enabled = False
            NumericUpDown3.BackColor = Color.DimGray
            DomainUpDown3.BackColor = Color.DimGray
            NumericUpDown2.BackColor = Color.DimGray
            NumericUpDown3.ForeColor = Color.DimGray
            DomainUpDown3.ForeColor = Color.DimGray
            NumericUpDown2.ForeColor = Color.DimGray
        Else
            NumericUpDown12.Enabled = False
            DomainUpDown1.Enabled = False
            NumericUpDown5.Enabled = False
            NumericUpDown12.BackColor = Color.DimGray
            DomainUpDown1.BackColor = Color.DimGray
            NumericUpDown5.BackColor = Color.DimGray
            NumericUpDown12.ForeColor = Color.DimGray
            DomainUpDown1.ForeColor = Color.DimGray
            NumericUpDown5.ForeColor = Color.DimGray

            NumericUpDown3.Enabled = True
            DomainUpDown3.Enabled = True
            NumericUpDown2.Enabled = True
            NumericUpDown3.BackColor = Color.White
            DomainUpDown3.BackColor = Color.White
            NumericUpDown2.BackColor = Color.White
            NumericUpDown3.ForeColor = Color.Black
            DomainUpDown3.ForeColor = Color.Black
            NumericUpDown2.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Same switch for the win inputs: NumericUpDown4, DomainUpDown2 and NumericUpDown6 on the
    ''' initial-bet basis against NumericUpDown7, DomainUpDown4 and NumericUpDown10.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked Then
            NumericUpDown4.Enabled = True
            DomainUpDown2.Enabled = True
            NumericUpDown6.Enabled = True
            NumericUpDown4.BackColor = Color.White
            DomainUpDown2.BackColor = Color.White
            NumericUpDown6.BackColor = Color.White
            NumericUpDown4.ForeColor = Color.Black
            DomainUpDown2.ForeColor = Color.Black
            NumericUpDown6.ForeColor = Color.Black

            NumericUpDown7.Enabled = False
            DomainUpDown4.Enabled = False
            NumericUpDown10.Enabled = False
            NumericUpDown7.BackColor = Color.DimGray
            DomainUpDown4.BackColor = Color.DimGray
            NumericUpDown10.BackColor = Color.DimGray
            NumericUpDown7.ForeColor = Color.DimGray
            DomainUpDown4.ForeColor = Color.DimGray
            NumericUpDown10.ForeColor = Color.DimGray
        Else
            NumericUpDown4.Enabled = False
            DomainUpDown2.Enabled = False
            NumericUpDown6.Enabled = False
            NumericUpDown4.BackColor = Color.DimGray
            DomainUpDown2.BackColor = Color.DimGray
            NumericUpDown6.BackColor = Color.DimGray
            NumericUpDown4.ForeColor = Color.DimGray
            DomainUpDown2.ForeColor = Color.DimGray
            NumericUpDown6.ForeColor = Color.DimGray

            NumericUpDown7.Enabled = True
            DomainUpDown4.Enabled = True
            NumericUpDown10.Enabled = True
            NumericUpDown7.BackColor = Color.White
            DomainUpDown4.BackColor = Color.White
            NumericUpDown10.BackColor = Color.White
            NumericUpDown7.ForeColor = Color.Black
            DomainUpDown4.ForeColor = Color.Black
            NumericUpDown10.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Round up and round down exclude each other: checking one clears the other. That clearing
    ''' raises the other handler, which does nothing because it acts only on checking.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            CheckBox4.Checked = False
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            CheckBox3.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' By the time Click is raised, the check box has already toggled itself, so while RadioButton4
    ''' is selected this puts the tick straight back.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.Click
        If RadioButton4.Checked Then
            CheckBox2.Checked = True
        End If
    End Sub

End Class
