' Copies the blackjack table rules chosen on Form2 into module-level variables, which the strategy
' and EV code elsewhere reads. Most flags are stored as the strings "Yes" and "No", not Booleans,
' and each BasicRuleN gets a readable label for the rule summary. The same flags then enable or
' disable the play-choice controls on Form3, Form4, Form5 and Form9, so a rule that is off cannot
' be picked as a play. The order of steps matters: MaxNumberSplits, DoubleAfterSplit, DoubleOnSoft
' and the hard-double limits are set first, because the enabling blocks further down test them.
Option Explicit On

Imports System.IO.File
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Partial Module Module1_General

    ''' <summary>
    ''' Takes no arguments and returns nothing. Every result goes into shared module variables or
    ''' into the Enabled and Text properties of other forms' controls, so it must run after Form2's
    ''' controls show the user's choices and before code that reads these variables. Some variables
    ''' are set only on certain branches, for example the BasicRule9 and BasicRule10 labels,
    ''' SurrenderEarly and SurrenderLate. On the other paths those variables keep whatever value an
    ''' earlier call left.
    ''' </summary>
    Sub SETplayOPTIONSperRULES()

        'SET OTHER RULES NECESSARY FOR OPTIMAL PLAY STRATEGY AND EV CALCULATION
        If Form2.CheckBox17.CheckState = CheckState.Checked = True Then
            ' InsuranceAvail holds the string "Yes" or "No", like the other rule flags in this
            ' sub, so code that reads it must compare strings.
            InsuranceAvail = "Yes"
            Form3.Option95.Enabled = True
            BasicRule12 = "Insurance Available"

            ' Enabling the 34 Insur cells does not reset their Text, so a cell set to "-" by an
            ' earlier pass through the Else branch still shows "-" after this branch runs.
            Form3.Insur1.Enabled = True
            Form3.Insur2.Enabled = True
            Form3.Insur3.Enabled = True
            Form3.Insur4.Enabled = True
            Form3.Insur5.Enabled = True
            Form3.Insur6.Enabled = True
            Form3.Insur7.Enabled = True
            Form3.Insur8.Enabled = True
            Form3.Insur9.Enabled = True
            Form3.Insur10.Enabled = True
            Form3.Insur11.Enabled = True
            Form3.Insur12.Enabled = True
            Form3.Insur13.Enabled = True
            Form3.Insur14.Enabled = True
            Form3.Insur15.Enabled = True
            Form3.Insur16.Enabled = True
            Form3.Insur17.Enabled = True
            Form3.Insur18.Enabled = True
            Form3.Insur19.Enabled = True
            Form3.Insur20.Enabled = True
            Form3.Insur21.Enabled = True
            Form3.Insur22.Enabled = True
            Form3.Insur23.Enabled = True
            Form3.Insur24.Enabled = True
            Form3.Insur25.Enabled = True
            Form3.Insur26.Enabled = True
            Form3.Insur27.Enabled = True
            Form3.Insur28.Enabled = True
            Form3.Insur29.Enabled = True
            Form3.Insur30.Enabled = True
            Form3.Insur31.Enabled = True
            Form3.Insur32.Enabled = True
            Form3.Insur33.Enabled = True
            Form3.Insur34.Enabled = True

        Else
            InsuranceAvail = "No"
            Form3.Option95.Enabled = False
            BasicRule12 = "Insurance Not Available"
            Form3.Insur1.Enabled = False
            Form3.Insur2.Enabled = False
            Form3.Insur3.Enabled = False
            Form3.Insur4.Enabled = False
            Form3.Insur5.Enabled = False
            Form3.Insur6.Enabled = False
            Form3.Insur7.Enabled = False
            Form3.Insur8.Enabled = False
            Form3.Insur9.Enabled = False
            Form3.Insur10.Enabled = False
            Form3.Insur11.Enabled = False
            Form3.Insur12.Enabled = False
            Form3.Insur13.Enabled = False
            Form3.Insur14.Enabled = False
            Form3.Insur15.Enabled = False
            Form3.Insur16.Enabled = False
            Form3.Insur17.Enabled = False
            Form3.Insur18.Enabled = False
            Form3.Insur19.Enabled = False
            Form3.Insur20.Enabled = False
            Form3.Insur21.Enabled = False
            Form3.Insur22.Enabled = False
            Form3.Insur23.Enabled = False
            Form3.Insur24.Enabled = False
            Form3.Insur25.Enabled = False
            Form3.Insur26.Enabled = False
            Form3.Insur27.Enabled = False
            Form3.Insur28.Enabled = False
            Form3.Insur29.Enabled = False
            Form3.Insur30.Enabled = False
            Form3.Insur31.Enabled = False
            Form3.Insur32.Enabled = False
            Form3.Insur33.Enabled = False
            Form3.Insur34.Enabled = False
            ' The "-" placeholder is written only when insurance is off, after the cells are
            ' disabled. It blanks any insurance entry that was shown before.
            Form3.Insur1.Text = "-"
            Form3.Insur2.Text = "-"
            Form3.Insur3.Text = "-"
            Form3.Insur4.Text = "-"
            Form3.Insur5.Text = "-"
            Form3.Insur6.Text = "-"
            Form3.Insur7.Text = "-"
            Form3.Insur8.Text = "-"
            Form3.Insur9.Text = "-"
            Form3.Insur10.Text = "-"
            Form3.Insur11.Text = "-"
            Form3.Insur12.Text = "-"
            Form3.Insur13.Text = "-"
            Form3.Insur14.Text = "-"
            Form3.Insur15.Text = "-"
            Form3.Insur16.Text = "-"
            Form3.Insur17.Text = "-"
            Form3.Insur18.Text = "-"
            Form3.Insur19.Text = "-"
            Form3.Insur20.Text = "-"
            Form3.Insur21.Text = "-"
            Form3.Insur22.Text = "-"
            Form3.Insur23.Text = "-"
            Form3.Insur24.Text = "-"
            Form3.Insur25.Text = "-"
            Form3.Insur26.Text = "-"
            Form3.Insur27.Text = "-"
            Form3.Insur28.Text = "-"
            Form3.Insur29.Text = "-"
            Form3.Insur30.Text = "-"
            Form3.Insur31.Text = "-"
            Form3.Insur32.Text = "-"
            Form3.Insur33.Text = "-"
            Form3.Insur34.Text = "-"
        End If

        ' Each of the four radio buttons sets its own split limit. If none of them is checked,
        ' MaxNumberSplits keeps its value from before this call.
        If Form2.RadioButton8.Checked = True Then 'no splitting allowed
            MaxNumberSplits = 0
        End If

        If Form2.RadioButton9.Checked = True Then 'only 1 split allowed
            MaxNumberSplits = 1
        End If

        If Form2.RadioButton10.Checked = True Then 'only 2 splits allowed
            MaxNumberSplits = 2
        End If

        If Form2.RadioButton11.Checked = True Then 'only 3 splits allowed
            MaxNumberSplits = 3
        End If


        ' These ten Form3 options depend only on whether any splitting is allowed. The limit of 1,
        ' 2 or 3 splits does not change which of them are enabled.
        If MaxNumberSplits = 0 Then 'disable splitting plays selection
            Form3.Option22.Enabled = False
            Form3.Option20.Enabled = False
            Form3.Option18.Enabled = False
            Form3.Option15.Enabled = False
            Form3.Option12.Enabled = False
            Form3.Option9.Enabled = False
            Form3.Option5.Enabled = False
            Form3.Option28.Enabled = False
            Form3.Option3.Enabled = False
            Form3.Option96.Enabled = False
        Else 'enable splitting plays selection
            Form3.Option22.Enabled = True
            Form3.Option20.Enabled = True
            Form3.Option18.Enabled = True
            Form3.Option15.Enabled = True
            Form3.Option12.Enabled = True
            Form3.Option9.Enabled = True
            Form3.Option5.Enabled = True
            Form3.Option28.Enabled = True
            Form3.Option3.Enabled = True
            Form3.Option96.Enabled = True
        End If


        'BASIC RULE SETUP FOR STATISTICS DETERMINATION


        'splitting pairs data setup
        If MaxNumberSplits = 0 Then
            ' On this path BasicRule9 and BasicRule10 are not assigned and Form5.Option13 is left
            ' as it was. Only ResplitAces and DrawToSplitAces are forced to "No".
            BasicRule8 = "No Splitting Pairs"
            ResplitAces = "No"
            DrawToSplitAces = "No"
        Else
            If MaxNumberSplits = 1 Then
                ' Str puts a leading space before a positive number. With MaxNumberSplits = 1 this
                ' gives " 1 Split Permitted"; with 3 it gives " 3 Splits Permitted".
                BasicRule8 = Str(MaxNumberSplits) & " Split Permitted"
            Else
                BasicRule8 = Str(MaxNumberSplits) & " Splits Permitted"
            End If

            ' The resplit-aces and hit-split-aces checkboxes are read only when at least one split
            ' is allowed. With no splitting, both flags are fixed to "No" above, whatever the
            ' boxes show.
            If Form2.CheckBox5.CheckState = CheckState.Checked = True Then
                ResplitAces = "Yes"
                BasicRule9 = "Resplit Aces Allowed"
            Else
                ResplitAces = "No"
                BasicRule9 = "No Resplitting Aces"
            End If

            If Form2.CheckBox16.CheckState = CheckState.Checked = True Then
                DrawToSplitAces = "Yes"
                BasicRule10 = "Hit on Split Aces Allowed"
                ' Form5.Option13 is the only Form5 control gated by drawing to split aces.
                Form5.Option13.Enabled = True
            Else
                DrawToSplitAces = "No"
                BasicRule10 = "No Hit on Split Aces"
                Form5.Option13.Enabled = False
            End If
        End If

        'set up double/split data
        If Form2.RadioButton8.Checked <> True Then
            If Form2.CheckBox6.CheckState = CheckState.Checked = True Then
                DoubleAfterSplit = "Yes"
                BasicRule1 = "Double After Split Permitted"
            Else
                DoubleAfterSplit = "No"
                BasicRule1 = "No Double After Split"
            End If
        Else
            DoubleAfterSplit = "No"
            ' The empty label leaves the double-after-split line blank when splitting is off.
            BasicRule1 = ""
        End If

        ' The logic is inverted here: an unchecked CheckBox7 means doubling on soft counts is
        ' allowed, so the box marks the restriction.
        If Form2.CheckBox7.CheckState = CheckState.Unchecked = True Then
            DoubleOnSoft = "Yes"
            BasicRule2 = "Double on Soft Count Allowed"
        Else
            DoubleOnSoft = "No"
            BasicRule2 = "No Double on Soft Count"
        End If

        If Form2.CheckBox10.CheckState = CheckState.Checked = True Then
            DoubleAfterDraw = "Yes"
            BasicRule3 = "Double After Hit Allowed"
        Else
            DoubleAfterDraw = "No"
            BasicRule3 = "No Double After Hit"
        End If

        ' BasicRule4 is written by up to two of the three blocks below, and the last write wins.
        ' With CheckBox8 alone the label reads "Double on Hard 10,11 Only". With both CheckBox8
        ' and CheckBox9 checked, the 9,10,11 label overwrites it.
        If Form2.CheckBox8.CheckState = CheckState.Checked = True Then
            DblOnly1011 = "Yes"
            BasicRule4 = "Double on Hard 10,11 Only"
        Else
            DblOnly1011 = "No"
        End If

        If Form2.CheckBox9.CheckState = CheckState.Checked = True Then
            DblOnly91011 = "Yes"
            BasicRule4 = "Double on Hard 9,10,11 Only"
        Else
            DblOnly91011 = "No"
        End If

        ' DblAnyHard is "Yes" only when neither restriction box is checked. In that case this is
        ' the only block that sets BasicRule4.
        If Form2.CheckBox8.CheckState = CheckState.Unchecked = True And Form2.CheckBox9.CheckState = CheckState.Unchecked = True Then
            DblAnyHard = "Yes"
            BasicRule4 = "Double on Any Hard Count OK"
        Else
            DblAnyHard = "No"
        End If

        ' DblOnly1011 is tested first but only counts when DblOnly91011 is not "Yes", so when both
        ' flags are "Yes" the 9,10,11 restriction decides the Form3 options.
        If DblOnly1011 = "Yes" And DblOnly91011 <> "Yes" Then 'dims double situations other than 10 and 11 hard combinations
            ' Under the 10,11 limit, Option30, Option59 and Option81 are turned off. Under the
            ' 9,10,11 limit in the next branch, Option30 stays on, so Option30 is the control that
            ' separates the two limits.
            Form3.Option30.Enabled = False
            Form3.Option32.Enabled = True
            Form3.Option34.Enabled = True
            Form3.Option16.Enabled = True
            Form3.Option59.Enabled = False
            Form3.Option81.Enabled = False

        ElseIf DblOnly91011 = "Yes" Then 'dims double situations for 9 and less
            Form3.Option30.Enabled = True
            Form3.Option32.Enabled = True
            Form3.Option34.Enabled = True
            Form3.Option16.Enabled = True
            Form3.Option59.Enabled = False
            Form3.Option81.Enabled = False

        Else
            Form3.Option30.Enabled = True
            Form3.Option32.Enabled = True
            Form3.Option34.Enabled = True
            Form3.Option16.Enabled = True
            Form3.Option59.Enabled = True
            Form3.Option81.Enabled = True
        End If


        ' The seven soft-double controls on Form3 follow DoubleOnSoft alone. The same seven option
        ' numbers are gated the same way on Form5 further down, but only when DoubleAfterSplit is
        ' "Yes".
        If DoubleOnSoft = "Yes" Then 'dims double soft situations
            Form3.Option72.Enabled = True
            Form3.Option74.Enabled = True
            Form3.Option76.Enabled = True
            Form3.Option78.Enabled = True
            Form3.Option51.Enabled = True
            Form3.Option48.Enabled = True
            Form3.Option47.Enabled = True

        Else
            Form3.Option72.Enabled = False
            Form3.Option74.Enabled = False
            Form3.Option76.Enabled = False
            Form3.Option78.Enabled = False
            Form3.Option51.Enabled = False
            Form3.Option48.Enabled = False
            Form3.Option47.Enabled = False

        End If

        ' Form4's double controls are all disabled unless doubling after a hit is allowed. Inside
        ' that case, the hard-total controls follow the 9,10,11 or 10,11 limit and the soft
        ' controls follow DoubleOnSoft.
        If DoubleAfterDraw = "Yes" Then 'dims all draw double hard conditions
            ' Here DblOnly91011 is tested first, the reverse of the Form3 order above. Both give
            ' the 9,10,11 limit when both flags are "Yes".
            If DblOnly91011 = "Yes" Then 'dims double hard 8 draw and pair 8s selection
                ' The 9,10,11 limit turns off only Option10. The 10,11 limit in the next branch
                ' also turns off Option9.
                Form4.Option10.Enabled = False
                Form4.Option9.Enabled = True
                Form4.Option8.Enabled = True
                Form4.Option7.Enabled = True
            ElseIf DblOnly1011 = "Yes" Then 'dims double hard 8,9 draw and pair 8s & 9s selection
                Form4.Option10.Enabled = False
                Form4.Option9.Enabled = False
                Form4.Option8.Enabled = True
                Form4.Option7.Enabled = True
            Else
                Form4.Option10.Enabled = True
                Form4.Option9.Enabled = True
                Form4.Option8.Enabled = True
                Form4.Option7.Enabled = True
            End If

            ' This nested check runs only when doubling after a hit is allowed, so DoubleOnSoft =
            ' "Yes" alone is not enough to enable these Form4 controls.
            If DoubleOnSoft = "Yes" Then 'dims all draw double soft conditions
                Form4.Option14.Enabled = True
                Form4.Option13.Enabled = True
                Form4.Option12.Enabled = True
                Form4.Option11.Enabled = True
                Form4.Option17.Enabled = True
                Form4.Option16.Enabled = True
                Form4.Option15.Enabled = True
            Else
                Form4.Option14.Enabled = False
                Form4.Option13.Enabled = False
                Form4.Option12.Enabled = False
                Form4.Option11.Enabled = False
                Form4.Option17.Enabled = False
                Form4.Option16.Enabled = False
                Form4.Option15.Enabled = False
            End If
        Else
            Form4.Option10.Enabled = False
            Form4.Option9.Enabled = False
            Form4.Option8.Enabled = False
            Form4.Option7.Enabled = False
            Form4.Option14.Enabled = False
            Form4.Option13.Enabled = False
            Form4.Option12.Enabled = False
            Form4.Option11.Enabled = False
            Form4.Option17.Enabled = False
            Form4.Option16.Enabled = False
            Form4.Option15.Enabled = False
        End If


        ' Form9 repeats Form4's layout but needs both rules: doubling after a hit and doubling
        ' after a split. If either flag is "No", all eleven Form9 double controls are disabled.
        If DoubleAfterDraw = "Yes" And DoubleAfterSplit = "Yes" Then 'dims all draw and split double hard conditions
            If DblOnly91011 = "Yes" Then 'dims double hard 8 draw and pair 8s selection
                Form9.Option10.Enabled = False
                Form9.Option9.Enabled = True
                Form9.Option8.Enabled = True
                Form9.Option7.Enabled = True
            ElseIf DblOnly1011 = "Yes" Then 'dims double hard 8,9 draw and pair 8s & 9s selection
                Form9.Option10.Enabled = False
                Form9.Option9.Enabled = False
                Form9.Option8.Enabled = True
                Form9.Option7.Enabled = True
            Else
                Form9.Option10.Enabled = True
                Form9.Option9.Enabled = True
                Form9.Option8.Enabled = True
                Form9.Option7.Enabled = True
            End If


            If DoubleOnSoft = "Yes" Then 'dims all draw double soft conditions
                Form9.Option14.Enabled = True
                Form9.Option13.Enabled = True
                Form9.Option12.Enabled = True
                Form9.Option11.Enabled = True
                Form9.Option17.Enabled = True
                Form9.Option16.Enabled = True
                Form9.Option15.Enabled = True
            Else
                Form9.Option14.Enabled = False
                Form9.Option13.Enabled = False
                Form9.Option12.Enabled = False
                Form9.Option11.Enabled = False
                Form9.Option17.Enabled = False
                Form9.Option16.Enabled = False
                Form9.Option15.Enabled = False
            End If
        Else
            Form9.Option10.Enabled = False
            Form9.Option9.Enabled = False
            Form9.Option8.Enabled = False
            Form9.Option7.Enabled = False
            Form9.Option14.Enabled = False
            Form9.Option13.Enabled = False
            Form9.Option12.Enabled = False
            Form9.Option11.Enabled = False
            Form9.Option17.Enabled = False
            Form9.Option16.Enabled = False
            Form9.Option15.Enabled = False
        End If

        ' Form5's hard-double controls depend on DoubleAfterSplit and the hard limits only.
        ' DoubleAfterDraw is not tested here.
        If DoubleAfterSplit = "Yes" Then 'dims all split double conditions
            If DblOnly91011 = "Yes" Then 'dims double hard 8 draw split selection
                ' The 9,10,11 limit turns off Option8. The 10,11 limit also turns off Option30.
                ' This is the same pattern as Form4's Option10 and Option9, with different control
                ' numbers.
                Form5.Option8.Enabled = False
                Form5.Option30.Enabled = True
                Form5.Option32.Enabled = True
                Form5.Option34.Enabled = True

            ElseIf DblOnly1011 = "Yes" Then 'dims all draw and pair 8s & 9s selection
                Form5.Option8.Enabled = False
                Form5.Option30.Enabled = False
                Form5.Option32.Enabled = True
                Form5.Option34.Enabled = True


            Else
                Form5.Option8.Enabled = True
                Form5.Option30.Enabled = True
                Form5.Option32.Enabled = True
                Form5.Option34.Enabled = True

            End If


            If DoubleOnSoft = "Yes" Then 'dims all draw double soft conditions
                Form5.Option72.Enabled = True
                Form5.Option74.Enabled = True
                Form5.Option76.Enabled = True
                Form5.Option78.Enabled = True
                Form5.Option51.Enabled = True
                Form5.Option48.Enabled = True
                Form5.Option47.Enabled = True
            Else
                Form5.Option72.Enabled = False
                Form5.Option74.Enabled = False
                Form5.Option76.Enabled = False
                Form5.Option78.Enabled = False
                Form5.Option51.Enabled = False
                Form5.Option48.Enabled = False
                Form5.Option47.Enabled = False
            End If
        Else
            Form5.Option8.Enabled = False
            Form5.Option30.Enabled = False
            Form5.Option32.Enabled = False
            Form5.Option34.Enabled = False
            Form5.Option72.Enabled = False
            Form5.Option74.Enabled = False
            Form5.Option76.Enabled = False
            Form5.Option78.Enabled = False
            Form5.Option51.Enabled = False
            Form5.Option48.Enabled = False
            Form5.Option47.Enabled = False
        End If

        'obtain basic rule data for calculations
        DECKS = Val(Form2.ComboBox1.Text)
        ' The 1-based deck count becomes a 0-based selector. For example, 6 decks give
        ' NumOfDecksSelect = 5.
        NumOfDecksSelect = DECKS - 1

        ' Only the seven listed penetration values map to a selector: 0 maps to 0, 30 to 1, up to
        ' 80 to 6. For example, 50 gives 3. Any other value leaves DeckPenetrateSelect unchanged
        ' from before.
        DeckPenetration = Val(Form2.ComboBox2.Text)
        If DeckPenetration = 0 Then DeckPenetrateSelect = 0
        If DeckPenetration = 30 Then DeckPenetrateSelect = 1
        If DeckPenetration = 40 Then DeckPenetrateSelect = 2
        If DeckPenetration = 50 Then DeckPenetrateSelect = 3
        If DeckPenetration = 60 Then DeckPenetrateSelect = 4
        If DeckPenetration = 70 Then DeckPenetrateSelect = 5
        If DeckPenetration = 80 Then DeckPenetrateSelect = 6

        ' Only RadioButton17 is tested. Any other state of the dealer-17 choice is treated as
        ' drawing on soft 17.
        If Form2.RadioButton17.Checked = True Then
            DealerStand17 = "Yes"
            BasicRule7 = "Dealer Stands on Soft 17"
        Else
            DealerStand17 = "No"
            BasicRule7 = "Dealer Draws on Soft 17"
        End If

        ' FiveCard21, SixCard20 and TiesLost are stored as flags only. Unlike most rules here,
        ' they get no BasicRule label and enable no controls.
        If Form2.CheckBox14.CheckState = CheckState.Checked = True Then
            FiveCard21 = "Yes"
        Else
            FiveCard21 = "No"
        End If

        If Form2.CheckBox15.CheckState = CheckState.Checked = True Then
            SixCard20 = "Yes"
        Else
            SixCard20 = "No"
        End If

        If Form2.CheckBox13.CheckState = CheckState.Checked = True Then
            TiesLost = "Yes"
        Else
            TiesLost = "No"
        End If

        ' Each checked button writes its own payout value: 1.5, 2, 3, 1 or 1.2. If more than one
        ' were checked, the later line would win. If none is checked, BlackjackPay keeps its
        ' earlier value.
        If Form2.RadioButton16.Checked = True Then BlackjackPay = 1.5
        If Form2.RadioButton14.Checked = True Then BlackjackPay = 2
        If Form2.RadioButton15.Checked = True Then BlackjackPay = 3
        If Form2.RadioButton5.Checked = True Then BlackjackPay = 1
        If Form2.RadioButton19.Checked = True Then BlackjackPay = 1.2


        ' BJTie is one of three fixed strings, "Push", "PlayerWin" or "PlayerLoss", and any code
        ' that reads it must match them exactly.
        If Form2.RadioButton12.Checked = True Then BJTie = "Push"
        If Form2.RadioButton13.Checked = True Then BJTie = "PlayerWin"
        If Form2.RadioButton20.Checked = True Then BJTie = "PlayerLoss"

        ' The four peek choices set both DealerPeek and BasicRule6. If none is checked, both keep
        ' their earlier values.
        If Form2.RadioButton1.Checked = True Then
            DealerPeek = "WithAor10"
            BasicRule6 = "Dealer Peeks with A or 10"
        End If

        If Form2.RadioButton2.Checked = True Then
            DealerPeek = "WithAonly"
            BasicRule6 = "Dealer Peeks with A only"
        End If

        If Form2.RadioButton3.Checked = True Then
            DealerPeek = "NoneLoseOriginalBetOnBL"
            BasicRule6 = "No Dealer Peek"
        End If

        If Form2.RadioButton4.Checked = True Then
            DealerPeek = "NoneLoseAllBetsOnBL"
            BasicRule6 = "Full No Dealer Peek"
        End If


        ' When surrender is off, SurrenderEarly, SurrenderLate, SurrenderAfterSplit,
        ' SurrenderOnAny and BasicRule11 are not touched. They keep earlier values, and the
        ' enabling block below does not read them on that path.
        If Form2.RadioButton7.Checked = True Then
            Surrender = "No"
            BasicRule5 = "Surrender Not Permitted"

        Else
            Surrender = "Yes"

            ' The peek state is read again from RadioButton1 and RadioButton2 directly, not from
            ' DealerPeek. Early surrender takes priority when both CheckBox1 and CheckBox3 are
            ' checked. If neither is checked, the empty Else leaves SurrenderEarly, SurrenderLate
            ' and BasicRule5 as they were.
            If Form2.RadioButton1.Checked = True Or Form2.RadioButton2.Checked = True Then 'determine early/late options
                If Form2.CheckBox1.CheckState = CheckState.Checked = True Then 'allows early surrender
                    SurrenderLate = "No"
                    SurrenderEarly = "Yes"
                    BasicRule5 = "Early Surrender Permitted"
                ElseIf Form2.CheckBox3.CheckState = CheckState.Checked = True Then 'allows late surrender
                    SurrenderLate = "Yes"
                    SurrenderEarly = "No"
                    BasicRule5 = "Late Surrender Permitted"
                Else

                End If

            Else 'dealer peek is not an option
                ' Without a peek, only CheckBox1 is considered. Checking it sets SurrenderEarly to
                ' "Yes" and SurrenderLate to "No". If it is unchecked, the early and late flags
                ' and BasicRule5 are left unchanged.
                If Form2.CheckBox1.CheckState = CheckState.Checked = True Then 'if box checked, early and late assumed true for basic rules
                    SurrenderEarly = "Yes"
                    SurrenderLate = "No"
                    BasicRule5 = "Surrender Permitted"
                End If
            End If

            ' These two flags are set on every path where surrender is allowed, and both are read
            ' by the label logic and the Form4, Form5 and Form9 enabling below.
            If Form2.CheckBox2.CheckState = CheckState.Checked = True Then SurrenderAfterSplit = "Yes" Else SurrenderAfterSplit = "No"
            If Form2.CheckBox4.CheckState = CheckState.Checked = True Then SurrenderOnAny = "Yes" Else SurrenderOnAny = "No"

            ' Exactly one of the four "Yes"/"No" combinations matches, so BasicRule11 is always
            ' written here. For example, after-split "No" and on-any "Yes" with MaxNumberSplits =
            ' 0 gives "Surrender OK After Hit".
            If SurrenderAfterSplit = "Yes" And SurrenderOnAny = "Yes" Then BasicRule11 = "Surrender OK After Hit and Split"
            If SurrenderAfterSplit = "Yes" And SurrenderOnAny = "No" Then BasicRule11 = "Surrender OK After Split not Hit"
            If SurrenderAfterSplit = "No" And SurrenderOnAny = "Yes" Then
                ' The split wording is dropped when no splitting is allowed, so the label never
                ' mentions a split that cannot happen.
                If MaxNumberSplits = 0 Then
                    BasicRule11 = "Surrender OK After Hit"
                Else
                    BasicRule11 = "Surrender OK After Hit not Split"

                End If
            End If
            If SurrenderAfterSplit = "No" And SurrenderOnAny = "No" Then
                If MaxNumberSplits = 0 Then
                    BasicRule11 = "No Surrender After Hit"
                Else
                    BasicRule11 = "No Surrender After Hit or Split"
                End If
            End If
        End If

        ' With surrender off, every surrender control on the four forms is disabled: 16 on Form3,
        ' 9 on Form4, 11 on Form5 and 9 on Form9.
        If Surrender = "No" Then
            Form3.Option52.Enabled = False
            Form3.Option42.Enabled = False
            Form3.Option53.Enabled = False
            Form3.Option55.Enabled = False
            Form3.Option54.Enabled = False
            Form3.Option58.Enabled = False
            Form3.Option57.Enabled = False
            Form3.Option56.Enabled = False
            Form3.Option60.Enabled = False
            Form3.Option61.Enabled = False
            Form3.Option79.Enabled = False
            Form3.Option80.Enabled = False
            Form3.Option82.Enabled = False
            Form3.Option92.Enabled = False
            Form3.Option93.Enabled = False
            Form3.Option94.Enabled = False


            Form4.Option6.Enabled = False
            Form4.Option5.Enabled = False
            Form4.Option4.Enabled = False
            Form4.Option3.Enabled = False
            Form4.Option1.Enabled = False
            Form4.Option18.Enabled = False
            Form4.Option19.Enabled = False
            Form4.Option20.Enabled = False
            Form4.Option2.Enabled = False


            Form5.Option7.Enabled = False
            Form5.Option6.Enabled = False
            Form5.Option5.Enabled = False
            Form5.Option4.Enabled = False
            Form5.Option3.Enabled = False
            Form5.Option9.Enabled = False
            Form5.Option10.Enabled = False
            Form5.Option11.Enabled = False
            Form5.Option12.Enabled = False
            Form5.Option2.Enabled = False
            Form5.Option49.Enabled = False


            Form9.Option6.Enabled = False
            Form9.Option5.Enabled = False
            Form9.Option4.Enabled = False
            Form9.Option3.Enabled = False
            Form9.Option1.Enabled = False
            Form9.Option18.Enabled = False
            Form9.Option19.Enabled = False
            Form9.Option20.Enabled = False
            Form9.Option2.Enabled = False
        Else 'surrender is permitted
            ' With surrender on, Form3's 16 controls are always enabled. The other forms are gated
            ' by the finer surrender flags below.
            Form3.Option52.Enabled = True
            Form3.Option42.Enabled = True
            Form3.Option53.Enabled = True
            Form3.Option55.Enabled = True
            Form3.Option54.Enabled = True
            Form3.Option58.Enabled = True
            Form3.Option57.Enabled = True
            Form3.Option56.Enabled = True
            Form3.Option60.Enabled = True
            Form3.Option61.Enabled = True
            Form3.Option79.Enabled = True
            Form3.Option80.Enabled = True
            Form3.Option82.Enabled = True
            Form3.Option92.Enabled = True
            Form3.Option93.Enabled = True
            Form3.Option94.Enabled = True

            ' Form4's surrender controls follow SurrenderOnAny only.
            If SurrenderOnAny = "Yes" Then
                Form4.Option6.Enabled = True 'set surrender options for pairs
                Form4.Option5.Enabled = True
                Form4.Option4.Enabled = True
                Form4.Option3.Enabled = True
                Form4.Option1.Enabled = True
                Form4.Option18.Enabled = True
                Form4.Option19.Enabled = True
                Form4.Option20.Enabled = True
                Form4.Option2.Enabled = True
            Else
                Form4.Option6.Enabled = False 'set surrender options for pairs
                Form4.Option5.Enabled = False
                Form4.Option4.Enabled = False
                Form4.Option3.Enabled = False
                Form4.Option1.Enabled = False
                Form4.Option18.Enabled = False
                Form4.Option19.Enabled = False
                Form4.Option20.Enabled = False
                Form4.Option2.Enabled = False
            End If

            ' Form5's eleven surrender controls follow SurrenderAfterSplit only.
            If SurrenderAfterSplit = "Yes" Then
                Form5.Option7.Enabled = True 'set surrender options for pairs after split
                Form5.Option6.Enabled = True
                Form5.Option5.Enabled = True
                Form5.Option4.Enabled = True
                Form5.Option3.Enabled = True
                Form5.Option9.Enabled = True
                Form5.Option10.Enabled = True
                Form5.Option11.Enabled = True
                Form5.Option12.Enabled = True
                Form5.Option2.Enabled = True
                Form5.Option49.Enabled = True
            Else
                Form5.Option7.Enabled = False
                Form5.Option6.Enabled = False
                Form5.Option5.Enabled = False
                Form5.Option4.Enabled = False
                Form5.Option3.Enabled = False
                Form5.Option9.Enabled = False
                Form5.Option10.Enabled = False
                Form5.Option11.Enabled = False
                Form5.Option12.Enabled = False
                Form5.Option2.Enabled = False
                Form5.Option49.Enabled = False
            End If

            ' Form9 needs both SurrenderAfterSplit and SurrenderOnAny. If either is "No", its nine
            ' surrender controls stay disabled.
            If SurrenderAfterSplit = "Yes" And SurrenderOnAny = "Yes" Then
                Form9.Option6.Enabled = True 'set surrender options for double pairs after split
                Form9.Option5.Enabled = True
                Form9.Option4.Enabled = True
                Form9.Option3.Enabled = True
                Form9.Option1.Enabled = True
                Form9.Option18.Enabled = True
                Form9.Option19.Enabled = True
                Form9.Option20.Enabled = True
                Form9.Option2.Enabled = True
            Else
                Form9.Option6.Enabled = False
                Form9.Option5.Enabled = False
                Form9.Option4.Enabled = False
                Form9.Option3.Enabled = False
                Form9.Option1.Enabled = False
                Form9.Option18.Enabled = False
                Form9.Option19.Enabled = False
                Form9.Option20.Enabled = False
                Form9.Option2.Enabled = False
            End If
        End If

    End Sub

End Module
