' Collects betting-strategy settings. The user either picks a preset strategy (the radio buttons
' stored as Martingale, Paroli, DAlembert and OscarsGrind) or a user set-up. In the user set-up,
' four groups of a multiply box, an Add/Subtract sign box and an add box are edited: a loss group
' and a win group for each of the choices stored as BaseOnInitialBet and BaseOnResult. Each
' showing records every control into the ...In variables and greys out the groups the chosen
' options leave unused. While the form is open, ValueChanged handlers that share events keep the
' minimum, starting and maximum bets, the loss limit, the profit goal and the add amounts
' consistent. Finished copies the option choices into shared variables, saves the window position
' in NextFormLocation, sets ToStrategyPageFirstTime and hides the form; the next showing reads
' those values back.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on the first Shown event and, through Form13_VisibleChanged, on each later showing. It
    ''' first positions the form or, on a first visit, zeroes the two result-based add amounts. Only
    ''' then does it snapshot the controls, so the snapshot holds the values as the form opens,
    ''' those zeros included.
    ''' </summary>
    Private Sub Form13_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim formBackColor As Color
        ' UserGuideOpened is compared as the string "Yes"; when it matches, Form10 is made visible
        ' and focus is pulled back so this form keeps it.
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If
        ' ButtonFinished_Click sets ToStrategyPageFirstTime to "No", so a later showing reopens at
        ' the position saved there; only other values zero NumericUpDown2 and NumericUpDown10.
        If ToStrategyPageFirstTime = "No" Then
            Me.Location = NextFormLocation
        Else
            NumericUpDown2.Value = 0
            NumericUpDown10.Value = 0

        End If
        ' Multiply, add and sign values are captured whether or not their group is enabled.
        AddFactorLossIn = NumericUpDown5.Value
        AddFactorWinIn = NumericUpDown6.Value
        MultiplyFactorLossIn = NumericUpDown12.Value
        MultiplyFactorWinIn = NumericUpDown4.Value
        AddOrSubtractLossIn = DomainUpDown1.Text
        AddOrSubtractWinIn = DomainUpDown2.Text
        AddFactorLossResultIn = NumericUpDown2.Value
        AddFactorWinResultIn = NumericUpDown10.Value
        MultiplyFactorLossResultIn = NumericUpDown3.Value
        MultiplyFactorWinResultIn = NumericUpDown7.Value
        AddOrSubtractLossResultIn = DomainUpDown3.Text
        AddOrSubtractWinResultIn = DomainUpDown4.Text
        MaximumBetIn = NumericUpDown8.Value
        MinimumBetIn = NumericUpDown62.Value
        MinimumBetIn1 = NumericUpDown1.Value
        StartingBetIn = NumericUpDown9.Value
        LossLimitIn = NumericUpDown10c.Value
        ProfitGoalIn = NumericUpDown11c.Value
        BankrollIn = NumericUpDown7c.Value
        LossLimitNotExceedIn = CheckBox1.Checked
        ProfitGoalNotExceedIn = CheckBox2.Checked
        RoundUpIn = CheckBox3.Checked
        RoundDownIn = CheckBox4.Checked
        MartingaleIn = RadioButton1.Checked
        ParoliIn = RadioButton2.Checked
        DAlembertIn = RadioButton3.Checked
        OscarsGrindIn = RadioButton4.Checked
        UserSetUpIn = RadioButton5.Checked
        CalcBetAfterLossBaseOnInitialBetIn = RadioButton6.Checked
        CalcBetAfterLossBaseOnResultIn = RadioButton7.Checked
        CalcBetAfterGainBaseOnInitialBetIn = RadioButton8.Checked
        CalcBetAfterGainBaseOnResultIn = RadioButton9.Checked
        ' RadioButton5 is the user set-up choice. By the ...In names, the loss groups are
        ' NumericUpDown12/DomainUpDown1/NumericUpDown5 (initial bet) and
        ' NumericUpDown3/DomainUpDown3/NumericUpDown2 (result). The win groups are
        ' NumericUpDown4/DomainUpDown2/NumericUpDown6 (initial bet) and
        ' NumericUpDown7/DomainUpDown4/NumericUpDown10 (result).
        If RadioButton5.Checked = True Then
            RadioButton7.Enabled = True
            RadioButton9.Enabled = True
            ' RadioButton6 picks the initial-bet loss group, so exactly one of the two loss groups
            ' is editable. The other is disabled and painted DimGray on DimGray, which makes its
            ' numbers blend into the background.
            If RadioButton6.Checked = True Then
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

            ' The two win groups follow the same rule, chosen by RadioButton8.
            If RadioButton8.Checked = True Then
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
        Else
            ' With a preset strategy, both initial-bet groups stay readable in white and black but
            ' are disabled; NumericUpDown9_ValueChanged writes preset add amounts into
            ' NumericUpDown5 and NumericUpDown6. RadioButton7, RadioButton9 and both result groups
            ' are switched off and hidden in DimGray.
            NumericUpDown12.BackColor = Color.White
            DomainUpDown1.BackColor = Color.White
            NumericUpDown5.BackColor = Color.White
            NumericUpDown12.ForeColor = Color.Black
            DomainUpDown1.ForeColor = Color.Black
            NumericUpDown5.ForeColor = Color.Black
            NumericUpDown12.Enabled = False
            DomainUpDown1.Enabled = False
            NumericUpDown5.Enabled = False

            NumericUpDown4.BackColor = Color.White
            DomainUpDown2.BackColor = Color.White
            NumericUpDown6.BackColor = Color.White
            NumericUpDown4.ForeColor = Color.Black
            DomainUpDown2.ForeColor = Color.Black
            NumericUpDown6.ForeColor = Color.Black
            NumericUpDown4.Enabled = False
            DomainUpDown2.Enabled = False
            NumericUpDown6.Enabled = False
            RadioButton7.Enabled = False
            RadioButton9.Enabled = False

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
    ''' Hover shows the FinishedTip label and highlights the button; MouseLeave restores the colour
    ''' and hides the tip.
    ''' </summary>
    Private Sub ButtonFinished_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.MouseHover
        Dim formBackColor As Color
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True

    End Sub

    Private Sub ButtonFinished_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.MouseLeave
        Dim formBackColor As Color
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False

    End Sub

    ''' <summary>
    ''' Commits the choices and hides the form. NextFormLocation, together with
    ''' ToStrategyPageFirstTime set to "No", makes the next showing reopen at this spot without
    ''' zeroing the result add amounts.
    ''' </summary>
    Private Sub ButtonFinished_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFinished.Click
        ResetSimulation = "Yes"
        ToSimulationFrom = "InSim"
        NextFormLocation = Me.Location
        Question1HelpPanel.Visible = False
        Question2HelpPanel.Visible = False
        ToStrategyPageFirstTime = "No"
        ' Moving focus to Label6 fires LostFocus on any number box still being edited, so its
        ' typed text is taken through TAKEtypedNUMBERS before the form hides.
        Label6.Focus()
        ' Only check box and radio states are copied here, into the variables without the In
        ' suffix; no number box value is copied by this method.
        LossLimitNotExceed = CheckBox1.Checked
        ProfitGoalNotExceed = CheckBox2.Checked
        RoundUp = CheckBox3.Checked
        RoundDown = CheckBox4.Checked
        Martingale = RadioButton1.Checked
        Paroli = RadioButton2.Checked
        DAlembert = RadioButton3.Checked
        OscarsGrind = RadioButton4.Checked
        UserSetUp = RadioButton5.Checked
        Form14.Label57.Enabled = True
        ' Hiding rather than closing keeps every control value for the next showing.
        ' Form13_VisibleChanged then raises FormClosed for a modal showing, after all the shared
        ' variables above have been set.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Hover shows ResetTip and colours the button Fuchsia; MouseLeave hides the tip and sets it to
    ''' Violet.
    ''' </summary>
    Private Sub ButtonReset_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.MouseHover
        Dim formBackColor As Color
        ResetTip.Visible = True
        ButtonReset.BackColor = Color.Fuchsia

    End Sub

    Private Sub ButtonReset_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.MouseLeave
        Dim formBackColor As Color
        ResetTip.Visible = False
        ButtonReset.BackColor = Color.Violet

    End Sub

    ''' <summary>
    ''' Restores default settings. Radio buttons are set before any number box because
    ''' NumericUpDown9_ValueChanged reads RadioButton1 to RadioButton4 whenever the starting bet
    ''' changes.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        RadioButton5.Checked = True
        RadioButton6.Checked = True
        RadioButton7.Checked = False
        RadioButton8.Checked = True
        RadioButton9.Checked = False
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        ' Focus leaves any number box first, so its LostFocus handler runs on the old text before
        ' the defaults below are written.
        Label6.Focus()
        ' Default for every group: multiply 1 and add 0, with sign "Add" for losses and "Subtract"
        ' for wins. The multipliers are 1 before the bet boxes change, so the zero-multiplier
        ' clamps in NumericUpDown62_ValueChanged leave the add amounts at 0.
        NumericUpDown12.Value = 1
        DomainUpDown1.Text = "Add"
        NumericUpDown5.Value = 0
        NumericUpDown4.Value = 1
        DomainUpDown2.Text = "Subtract"
        NumericUpDown6.Value = 0
        NumericUpDown3.Value = 1
        DomainUpDown3.Text = "Add"
        NumericUpDown2.Value = 0
        NumericUpDown7.Value = 1
        DomainUpDown4.Text = "Subtract"
        NumericUpDown10.Value = 0
        ' Minimum, starting and maximum bets end at 1, 1 and 10 whatever they held. Example from
        ' 5, 5, 20: minimum 1 leaves starting at 5; starting 1 then meets minimum 1 and only
        ' copies into NumericUpDown1; maximum 10 is above both. Loss limit and profit goal 10 stay
        ' above the minimum.
        NumericUpDown62.Value = 1
        NumericUpDown1.Value = 1
        NumericUpDown9.Value = 1
        NumericUpDown8.Value = 10
        NumericUpDown10c.Value = 10
        NumericUpDown11c.Value = 10
        NumericUpDown7c.Value = 100

    End Sub

    ''' <summary>
    ''' Each click flips the sign between "Add" and "Subtract", and any other text becomes "Add".
    ''' When the multiplier NumericUpDown12 is 0, the sign is instead forced to "Add" and the box
    ''' disabled, as NumericUpDown12_ValueChanged does. The same pattern repeats for DomainUpDown2,
    ''' DomainUpDown3 and DomainUpDown4.
    ''' </summary>
    Private Sub DomainUpDown1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.Click
        If NumericUpDown12.Value = 0 Then
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            Exit Sub
        End If

        If DomainUpDown1.Text = "Add" Then
            DomainUpDown1.Text = "Subtract"
        Else
            DomainUpDown1.Text = "Add"
        End If

    End Sub

    ''' <summary>
    ''' Each wheel event toggles once; e.Delta is not read, so both wheel directions flip the sign
    ''' alike.
    ''' </summary>
    Private Sub DomainUpDown1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DomainUpDown1.MouseWheel
        If NumericUpDown12.Value = 0 Then
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            Exit Sub
        End If

        If DomainUpDown1.Text = "Add" Then
            DomainUpDown1.Text = "Subtract"
        Else
            DomainUpDown1.Text = "Add"
        End If

    End Sub

    Private Sub DomainUpDown1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DomainUpDown1.Scroll
        If NumericUpDown12.Value = 0 Then
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            Exit Sub
        End If

        If DomainUpDown1.Text = "Add" Then
            DomainUpDown1.Text = "Subtract"
        Else
            DomainUpDown1.Text = "Add"
        End If

    End Sub

    ''' <summary>
    ''' Win sign for the initial-bet group, guarded by its multiplier NumericUpDown4.
    ''' </summary>
    Private Sub DomainUpDown2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown2.Click
        If NumericUpDown4.Value = 0 Then
            DomainUpDown2.Text = "Add"
            DomainUpDown2.Enabled = False
            Exit Sub
        End If

        If DomainUpDown2.Text = "Add" Then
            DomainUpDown2.Text = "Subtract"
        Else
            DomainUpDown2.Text = "Add"
        End If

    End Sub

    Private Sub DomainUpDown2_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DomainUpDown2.MouseWheel
        If NumericUpDown4.Value = 0 Then
            DomainUpDown2.Text = "Add"
            DomainUpDown2.Enabled = False
            Exit Sub
        End If

        If DomainUpDown2.Text = "Add" Then
            DomainUpDown2.Text = "Subtract"
        Else
            DomainUpDown2.Text = "Add"
        End If

    End Sub

    Private Sub DomainUpDown2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DomainUpDown2.Scroll
        If NumericUpDown4.Value = 0 Then
            DomainUpDown2.Text = "Add"
            DomainUpDown2.Enabled = False
            Exit Sub
        End If

        If DomainUpDown2.Text = "Add" Then
            DomainUpDown2.Text = "Subtract"
        Else
            DomainUpDown2.Text = "Add"
        End If

    End Sub

    ''' <summary>
    ''' Loss sign for the result group, guarded by its multiplier NumericUpDown3.
    ''' </summary>
    Private Sub DomainUpDown3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown3.Click
        If NumericUpDown3.Value = 0 Then
            DomainUpDown3.Text = "Add"
            DomainUpDown3.Enabled = False
            Exit Sub
        End If

        If DomainUpDown3.Text = "Add" Then
            DomainUpDown3.Text = "Subtract"
        Else
            DomainUpDown3.Text = "Add"
        End If

    End Sub

    Private Sub DomainUpDown3_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DomainUpDown3.MouseWheel
        If NumericUpDown3.Value = 0 Then
            DomainUpDown3.Text = "Add"
            DomainUpDown3.Enabled = False
            Exit Sub
        End If

        If DomainUpDown3.Text = "Add" Then
            DomainUpDown3.Text = "Subtract"
        Else
            DomainUpDown3.Text = "Add"
        End If

    End Sub

    Private Sub DomainUpDown3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DomainUpDown3.Scroll
        If NumericUpDown3.Value = 0 Then
            DomainUpDown3.Text = "Add"
            DomainUpDown3.Enabled = False
            Exit Sub
        End If

        If DomainUpDown3.Text = "Add" Then
            DomainUpDown3.Text = "Subtract"
        Else
            DomainUpDown3.Text = "Add"
        End If

    End Sub

    ''' <summary>
    ''' Win sign for the result group, guarded by its multiplier NumericUpDown7.
    ''' </summary>
    Private Sub DomainUpDown4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown4.Click
        If NumericUpDown7.Value = 0 Then
            DomainUpDown4.Text = "Add"
            DomainUpDown4.Enabled = False
            Exit Sub
        End If

        If DomainUpDown4.Text = "Add" Then
            DomainUpDown4.Text = "Subtract"
        Else
            DomainUpDown4.Text = "Add"
        End If

    End Sub

    Private Sub DomainUpDown4_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DomainUpDown4.MouseWheel
        If NumericUpDown7.Value = 0 Then
            DomainUpDown4.Text = "Add"
            DomainUpDown4.Enabled = False
            Exit Sub
        End If

        If DomainUpDown4.Text = "Add" Then
            DomainUpDown4.Text = "Subtract"
        Else
            DomainUpDown4.Text = "Add"
        End If

    End Sub

    Private Sub DomainUpDown4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles DomainUpDown4.Scroll
        If NumericUpDown7.Value = 0 Then
            DomainUpDown4.Text = "Add"
            DomainUpDown4.Enabled = False
            Exit Sub
        End If

        If DomainUpDown4.Text = "Add" Then
            DomainUpDown4.Text = "Subtract"
        Else
            DomainUpDown4.Text = "Add"
        End If

    End Sub
    ''' <summary>
    ''' Keeps the bet boxes in line with the starting bet NumericUpDown9. This handler,
    ''' NumericUpDown62_ValueChanged and NumericUpDown8_ValueChanged are all wired to
    ''' NumericUpDown9, 62, 8, 10c and 11c, so a change to any of those five runs all three. Each
    ''' write raises ValueChanged again; the cascade ends because NumericUpDown raises ValueChanged
    ''' only when the value actually differs.
    ''' </summary>
    Private Sub NumericUpDown9_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown9.ValueChanged, NumericUpDown62.ValueChanged, NumericUpDown8.ValueChanged, NumericUpDown11c.ValueChanged, NumericUpDown10c.ValueChanged
        ' NumericUpDown1 mirrors the starting bet, and Form13_Shown records it as MinimumBetIn1.
        NumericUpDown1.Value = NumericUpDown9.Value
        ' The minimum follows the starting bet down and the maximum follows it up. Example with
        ' minimum 5 and maximum 10: starting lowered to 3 makes the minimum 3; starting raised to
        ' 12 makes the maximum 12.
        If NumericUpDown9.Value <= NumericUpDown62.Value Then
            NumericUpDown62.Value = NumericUpDown9.Value
        End If
        If NumericUpDown9.Value >= NumericUpDown8.Value Then
            NumericUpDown8.Value = NumericUpDown9.Value
        End If
        ' For a preset, the add amounts come from the starting bet. RadioButton1 sets the win add
        ' box. RadioButton2 sets the loss add box and zeroes the win one. RadioButton3 sets both,
        ' e.g. starting 2 makes NumericUpDown5 and NumericUpDown6 both 2. RadioButton4 zeroes the
        ' loss box and sets the win box and the profit goal NumericUpDown11c.
        If RadioButton1.Checked = True Then
            NumericUpDown6.Value = NumericUpDown9.Value
        End If
        If RadioButton2.Checked = True Then
            NumericUpDown5.Value = NumericUpDown9.Value
            NumericUpDown6.Value = 0
        End If
        If RadioButton3.Checked = True Then
            NumericUpDown6.Value = NumericUpDown9.Value
            NumericUpDown5.Value = NumericUpDown9.Value
        End If
        If RadioButton4.Checked = True Then
            NumericUpDown5.Value = 0
            NumericUpDown6.Value = NumericUpDown9.Value
            NumericUpDown11c.Value = NumericUpDown9.Value
        End If


    End Sub

    ''' <summary>
    ''' Raises everything to the minimum bet NumericUpDown62. Starting bet, maximum bet, loss limit
    ''' and profit goal are raised to it when at or below it. Example: minimum raised from 1 to 4,
    ''' with starting 2, maximum 10 and loss limit 3, gives starting 4 and loss limit 4, while the
    ''' maximum stays 10.
    ''' </summary>
    Private Sub NumericUpDown62_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown62.ValueChanged, NumericUpDown8.ValueChanged, NumericUpDown11c.ValueChanged, NumericUpDown10c.ValueChanged, NumericUpDown9.ValueChanged
        If NumericUpDown62.Value >= NumericUpDown9.Value Then
            NumericUpDown9.Value = NumericUpDown62.Value
        End If
        If NumericUpDown62.Value >= NumericUpDown8.Value Then
            NumericUpDown8.Value = NumericUpDown62.Value
        End If
        If NumericUpDown10c.Value <= NumericUpDown62.Value Then
            NumericUpDown10c.Value = NumericUpDown62.Value
        End If
        If NumericUpDown11c.Value <= NumericUpDown62.Value Then
            NumericUpDown11c.Value = NumericUpDown62.Value
        End If
        ' In each group whose multiplier is 0, the add amount is held at or above the minimum bet.
        ' The multiplier handlers below apply the same floor, plus a maximum-bet ceiling, when a
        ' multiplier becomes 0.
        If NumericUpDown12.Value = 0 Then
            If NumericUpDown5.Value <= NumericUpDown62.Value Then
                NumericUpDown5.Value = NumericUpDown62.Value
            End If
        End If
        If NumericUpDown3.Value = 0 Then
            If NumericUpDown2.Value <= NumericUpDown62.Value Then
                NumericUpDown2.Value = NumericUpDown62.Value
            End If
        End If
        If NumericUpDown4.Value = 0 Then
            If NumericUpDown6.Value <= NumericUpDown62.Value Then
                NumericUpDown6.Value = NumericUpDown62.Value
            End If
        End If
        If NumericUpDown7.Value = 0 Then
            If NumericUpDown10.Value <= NumericUpDown62.Value Then
                NumericUpDown10.Value = NumericUpDown62.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pulls the minimum and starting bets down when they reach or pass the maximum NumericUpDown8;
    ''' e.g. maximum lowered to 4 with minimum 1 and starting 5 gives starting 4. When
    ''' NumericUpDown12 is 0, it also lowers the NumericUpDown5 add amount to the maximum.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown8.ValueChanged, NumericUpDown62.ValueChanged, NumericUpDown9.ValueChanged, NumericUpDown10c.ValueChanged, NumericUpDown11c.ValueChanged
        If NumericUpDown8.Value <= NumericUpDown62.Value Then
            NumericUpDown62.Value = NumericUpDown8.Value
        End If
        If NumericUpDown8.Value <= NumericUpDown9.Value Then
            NumericUpDown9.Value = NumericUpDown8.Value
        End If
        If NumericUpDown12.Value = 0 Then
            If NumericUpDown5.Value >= NumericUpDown8.Value Then
                NumericUpDown5.Value = NumericUpDown8.Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps the loss limit NumericUpDown10c at least the minimum bet: a value at or below it is
    ''' set equal to it, e.g. minimum 3 and loss limit 1 gives 3. Changes to NumericUpDown11c also
    ''' run this handler.
    ''' </summary>
    Private Sub NumericUpDown10c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown10c.ValueChanged, NumericUpDown11c.ValueChanged
        If NumericUpDown10c.Value > NumericUpDown62.Value Then
            Exit Sub
        End If
        NumericUpDown10c.Value = NumericUpDown62.Value

    End Sub

    ''' <summary>
    ''' Applies the same minimum-bet floor to the profit goal NumericUpDown11c.
    ''' </summary>
    Private Sub NumericUpDown11c_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown11c.ValueChanged, NumericUpDown10c.ValueChanged
        If NumericUpDown11c.Value > NumericUpDown62.Value Then
            Exit Sub
        End If
        NumericUpDown11c.Value = NumericUpDown62.Value

    End Sub


   
    ''' <summary>
    ''' When the win multiplier NumericUpDown4 becomes 0, the sign is fixed at "Add" and disabled,
    ''' and NumericUpDown6 is clamped between the minimum and maximum bets. Example with minimum 2
    ''' and maximum 10: 0 becomes 2 and 15 becomes 10. Any nonzero multiplier re-enables the sign
    ''' box.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        If NumericUpDown4.Value = 0 Then
            DomainUpDown2.Text = "Add"
            DomainUpDown2.Enabled = False
            If NumericUpDown6.Value <= NumericUpDown62.Value Then
                NumericUpDown6.Value = NumericUpDown62.Value
            End If
            If NumericUpDown6.Value >= NumericUpDown8.Value Then
                NumericUpDown6.Value = NumericUpDown8.Value
            End If
        Else
            DomainUpDown2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for multiplier NumericUpDown7, sign DomainUpDown4 and add box NumericUpDown10.
    ''' </summary>
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        If NumericUpDown7.Value = 0 Then
            DomainUpDown4.Text = "Add"
            DomainUpDown4.Enabled = False
            If NumericUpDown10.Value <= NumericUpDown62.Value Then
                NumericUpDown10.Value = NumericUpDown62.Value
            End If
            If NumericUpDown10.Value >= NumericUpDown8.Value Then
                NumericUpDown10.Value = NumericUpDown8.Value
            End If
        Else
            DomainUpDown4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for multiplier NumericUpDown12, sign DomainUpDown1 and add box NumericUpDown5.
    ''' </summary>
    Private Sub NumericUpDown12_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown12.ValueChanged
        If NumericUpDown12.Value = 0 Then
            DomainUpDown1.Text = "Add"
            DomainUpDown1.Enabled = False
            If NumericUpDown5.Value <= NumericUpDown62.Value Then
                NumericUpDown5.Value = NumericUpDown62.Value
            End If
            If NumericUpDown5.Value >= NumericUpDown8.Value Then
                NumericUpDown5.Value = NumericUpDown8.Value
            End If
        Else
            DomainUpDown1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same rule for multiplier NumericUpDown3, sign DomainUpDown3 and add box NumericUpDown2.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        If NumericUpDown3.Value = 0 Then
            DomainUpDown3.Text = "Add"
            DomainUpDown3.Enabled = False
            If NumericUpDown2.Value <= NumericUpDown62.Value Then
                NumericUpDown2.Value = NumericUpDown62.Value
            End If
            If NumericUpDown2.Value >= NumericUpDown8.Value Then
                NumericUpDown2.Value = NumericUpDown8.Value
            End If
        Else
            DomainUpDown3.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Hover shows CancelTip and colours the button Gold; MouseLeave hides the tip and restores
    ''' LightSteelBlue.
    ''' </summary>
    Private Sub ButtonCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseHover
        Dim formBackColor As Color
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold

    End Sub

    Private Sub ButtonCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseLeave
        Dim formBackColor As Color
        CancelTip.Visible = False
        ButtonCancel.BackColor = Color.LightSteelBlue

    End Sub

    ''' <summary>
    ''' Stays false until the first Shown event has run, so the first showing's VisibleChanged does
    ''' not run Form13_Shown a second time.
    ''' </summary>
    Private shownOnce As Boolean

    ''' <summary>
    ''' Mono gives back the forms that ShowDialog disabled only when the dialog is closed, and
    ''' raises Shown only once for a dialog that hides instead. This one ends by hiding, so it hands
    ''' them back as it hides, and runs Form13_Shown itself each later time it is shown.
    ''' </summary>
    Private Sub Form13_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' The Me.Hide in ButtonFinished_Click arrives here. Modal limits the call to a ShowDialog
        ' showing, and OnFormClosed raises FormClosed for any subscribers.
        If Not Visible AndAlso Modal Then OnFormClosed(New FormClosedEventArgs(CloseReason.None))
        If Visible AndAlso shownOnce Then Form13_Shown(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A second Shown handler: both run on the first showing, and only later VisibleChanged events
    ''' read the flag, so their order does not matter.
    ''' </summary>
    Private Sub Form13_ShownOnce(sender As Object, e As EventArgs) Handles Me.Shown
        shownOnce = True
    End Sub

    ''' <summary>Each number box takes the number it shows as it is left.</summary>
    Private Sub NumericUpDowns_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.LostFocus, NumericUpDown2.LostFocus, NumericUpDown3.LostFocus, NumericUpDown4.LostFocus, NumericUpDown5.LostFocus, NumericUpDown6.LostFocus, NumericUpDown7.LostFocus, NumericUpDown8.LostFocus, NumericUpDown9.LostFocus, NumericUpDown10.LostFocus, NumericUpDown12.LostFocus, NumericUpDown62.LostFocus, NumericUpDown7c.LostFocus, NumericUpDown10c.LostFocus, NumericUpDown11c.LostFocus
        ' The Label6.Focus calls in ButtonFinished_Click and ButtonReset_Click reach this handler
        ' for whichever box had focus.
        TAKEtypedNUMBERS(sender)
    End Sub
End Class
