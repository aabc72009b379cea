' When the user confirms on the shared Form11 dialog, the click handler copies the current rule
' descriptions into matching labels on Form3, Form4, Form5, Form9 and this form. It then picks a
' basic-strategy text file from the deck count, the dealer soft-17 rule, dealer peek and surrender
' settings, and reads its lines into PlayStrategy, giving each line a colour. Next it calls
' PLAYstrategyTOarray and SETplaySTRATEGYperRULES, blanks Form3's insurance cells and ends by
' calling RESETstatistics. RESETstatistics zeroes every counter and display and reloads the bet
' settings from Form13 or Form6, depending on RadioButton3. All of this works through module-level
' variables imported from Module1_General, so the order of the steps decides what each later call
' sees.
Imports Blackjack_Simulation2.Module1_General
Imports System.IO

Partial Public Class Form14
    Inherits Form

    ''' <summary>
    ''' Handles both the toolstrip button and the menu item, so both entry points run the same
    ''' confirm, load and reset sequence.
    ''' </summary>
    Private Sub BasicStrategyToolStrip1_Click(sender As Object, e As EventArgs) Handles BasicStrategyToolStrip1.Click, SetBasicStrategyMenu.Click

        ' Form11 serves as a general confirm dialog, so its text and all three buttons are set
        ' before every ShowDialog to fit this prompt whatever state it was left in.
        Form11.Label1.Text = "Load Basic Play Strategy for set Game Rules ?"
        Form11.Button1.Text = "OK"
        Form11.Button2.Text = "Cancel"
        Form11.Button2.Enabled = True
        Form11.Button2.Visible = True
        Form11.Button3.Visible = False
        Form11.ShowDialog()
        ' Only a MessageResponse of exactly "OK" proceeds. Any other value leaves the loaded
        ' strategy, the labels and the statistics untouched.
        If MessageResponse = "OK" Then
            Dim objReader As StreamReader
            Dim intLineNum As Integer
            InsuranceAll = "No"
            ' Called before the labels are filled, so the BasicRule strings shown below are the
            ' values as they stand after this call.
            SETplayOPTIONSperRULES()
            ' The same block repeats for Form3, Form4, Form5, Form9 and this form, with a mapping
            ' that is not in number order (InfoLab71 gets rule 6, InfoLab73 gets rule 5, InfoLab76
            ' gets rule 3). Any change to one mapping must be made in all five blocks.
            Form3.InfoLab71.Text = BasicRule6
            Form3.InfoLab72.Text = BasicRule7
            Form3.InfoLab73.Text = BasicRule5

            ' The surrender label shows BasicRule11 only when Surrender is exactly "Yes". Any
            ' other value, including an empty string, blanks it.
            If Surrender = "Yes" Then
                Form3.InfoLab74.Text = BasicRule11
            Else
                Form3.InfoLab74.Text = ""
            End If

            Form3.InfoLab75.Text = BasicRule1
            Form3.InfoLab76.Text = BasicRule3
            Form3.InfoLab77.Text = BasicRule2
            Form3.InfoLab78.Text = BasicRule4
            Form3.InfoLab79.Text = BasicRule8

            ' With MaxNumberSplits at 0 both split-rule labels are cleared. Any non-zero value,
            ' even a negative one, shows BasicRule9 and BasicRule10.
            If MaxNumberSplits = 0 Then
                Form3.InfoLab80.Text = ""
                Form3.InfoLab91.Text = ""
            Else
                Form3.InfoLab80.Text = BasicRule9
                Form3.InfoLab91.Text = BasicRule10
            End If

            Form3.InfoLab92.Text = BasicRule12

            Form4.InfoLab71.Text = BasicRule6
            Form4.InfoLab72.Text = BasicRule7
            Form4.InfoLab73.Text = BasicRule5

            If Surrender = "Yes" Then
                Form4.InfoLab74.Text = BasicRule11
            Else
                Form4.InfoLab74.Text = ""
            End If

            Form4.InfoLab75.Text = BasicRule1
            Form4.InfoLab76.Text = BasicRule3
            Form4.InfoLab77.Text = BasicRule2
            Form4.InfoLab78.Text = BasicRule4
            Form4.InfoLab79.Text = BasicRule8

            If MaxNumberSplits = 0 Then
                Form4.InfoLab80.Text = ""
                Form4.InfoLab91.Text = ""
            Else
                Form4.InfoLab80.Text = BasicRule9
                Form4.InfoLab91.Text = BasicRule10
            End If

            Form4.InfoLab92.Text = BasicRule12

            Form5.InfoLab71.Text = BasicRule6
            Form5.InfoLab72.Text = BasicRule7
            Form5.InfoLab73.Text = BasicRule5

            If Surrender = "Yes" Then
                Form5.InfoLab74.Text = BasicRule11
            Else
                Form5.InfoLab74.Text = ""
            End If

            Form5.InfoLab75.Text = BasicRule1
            Form5.InfoLab76.Text = BasicRule3
            Form5.InfoLab77.Text = BasicRule2
            Form5.InfoLab78.Text = BasicRule4
            Form5.InfoLab79.Text = BasicRule8

            If MaxNumberSplits = 0 Then
                Form5.InfoLab80.Text = ""
                Form5.InfoLab91.Text = ""
            Else
                Form5.InfoLab80.Text = BasicRule9
                Form5.InfoLab91.Text = BasicRule10
            End If

            Form5.InfoLab92.Text = BasicRule12

            ' This form's own labels, which use the same mapping, except that BasicRule12 goes to
            ' InfoLab95 instead of InfoLab92.
            InfoLab71.Text = BasicRule6
            InfoLab72.Text = BasicRule7
            InfoLab73.Text = BasicRule5

            If Surrender = "Yes" Then
                InfoLab74.Text = BasicRule11
            Else
                InfoLab74.Text = ""
            End If

            InfoLab75.Text = BasicRule1
            InfoLab76.Text = BasicRule3
            InfoLab77.Text = BasicRule2
            InfoLab78.Text = BasicRule4
            InfoLab79.Text = BasicRule8

            If MaxNumberSplits = 0 Then
                InfoLab80.Text = ""
                InfoLab91.Text = ""
            Else
                InfoLab80.Text = BasicRule9
                InfoLab91.Text = BasicRule10
            End If

            InfoLab95.Text = BasicRule12

            Form9.InfoLab71.Text = BasicRule6
            Form9.InfoLab72.Text = BasicRule7
            Form9.InfoLab73.Text = BasicRule5

            If Surrender = "Yes" Then
                Form9.InfoLab74.Text = BasicRule11
            Else
                Form9.InfoLab74.Text = ""
            End If

            Form9.InfoLab75.Text = BasicRule1
            Form9.InfoLab76.Text = BasicRule3
            Form9.InfoLab77.Text = BasicRule2
            Form9.InfoLab78.Text = BasicRule4
            Form9.InfoLab79.Text = BasicRule8

            If MaxNumberSplits = 0 Then
                Form9.InfoLab80.Text = ""
                Form9.InfoLab91.Text = ""
            Else
                Form9.InfoLab80.Text = BasicRule9
                Form9.InfoLab91.Text = BasicRule10
            End If

            Form9.InfoLab92.Text = BasicRule12

            ' Tests run top to bottom and the first match jumps to YESpeek. Every DECKS value
            ' above 3 uses the 4Deck file. For example, DECKS = 6 with DealerStand17 = "No" and
            ' SurrenderLate = "Yes" fails every DS17 and early-surrender test and matches at the
            ' 4Deck-DH17-Peek-LateSurr test.
            If DealerPeek = "WithAor10" Or DealerPeek = "WithAonly" Then
                ' Early surrender is tested before late surrender. If both SurrenderEarly and
                ' SurrenderLate are "Yes", the EarlySurr file wins.
                If DECKS = 1 And DealerStand17 = "Yes" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "1Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 2 And DealerStand17 = "Yes" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "2Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 3 And DealerStand17 = "Yes" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "3Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS > 3 And DealerStand17 = "Yes" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "4Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 1 And DealerStand17 = "Yes" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "1Deck-DS17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 2 And DealerStand17 = "Yes" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "2Deck-DS17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 3 And DealerStand17 = "Yes" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "3Deck-DS17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                If DECKS > 3 And DealerStand17 = "Yes" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "4Deck-DS17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                ' When Surrender is "No", the EarlySurr file for the same deck count and soft-17
                ' rule is selected, since no separate no-surrender file is named here.
                If DECKS = 1 And DealerStand17 = "Yes" And Surrender = "No" Then
                    BasicPlayStrategyFile = "1Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 2 And DealerStand17 = "Yes" And Surrender = "No" Then
                    BasicPlayStrategyFile = "2Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 3 And DealerStand17 = "Yes" And Surrender = "No" Then
                    BasicPlayStrategyFile = "3Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS > 3 And DealerStand17 = "Yes" And Surrender = "No" Then
                    BasicPlayStrategyFile = "4Deck-DS17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                ' DealerStand17 must be exactly "Yes" or "No" for any test in this branch to
                ' match. Another value falls through, and the no-peek tests that follow are keyed
                ' on BasicRule6, not on DealerPeek.
                If DECKS = 1 And DealerStand17 = "No" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "1Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 2 And DealerStand17 = "No" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "2Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 3 And DealerStand17 = "No" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "3Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS > 3 And DealerStand17 = "No" And SurrenderEarly = "Yes" Then
                    BasicPlayStrategyFile = "4Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 1 And DealerStand17 = "No" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "1Deck-DH17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 2 And DealerStand17 = "No" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "2Deck-DH17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 3 And DealerStand17 = "No" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "3Deck-DH17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                If DECKS > 3 And DealerStand17 = "No" And SurrenderLate = "Yes" Then
                    BasicPlayStrategyFile = "4Deck-DH17-Peek-LateSurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 1 And DealerStand17 = "No" And Surrender = "No" Then
                    BasicPlayStrategyFile = "1Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 2 And DealerStand17 = "No" And Surrender = "No" Then
                    BasicPlayStrategyFile = "2Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS = 3 And DealerStand17 = "No" And Surrender = "No" Then
                    BasicPlayStrategyFile = "3Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If

                If DECKS > 3 And DealerStand17 = "No" And Surrender = "No" Then
                    BasicPlayStrategyFile = "4Deck-DH17-Peek-EarlySurr.txt"
                    GoTo YESpeek
                End If
            End If

            ' The no-peek choice is driven by the BasicRule6 label text, not by DealerPeek. Only
            ' one file per deck count and soft-17 rule exists here, whatever the surrender
            ' setting.
            If BasicRule6 = "No Dealer Peek" Or BasicRule6 = "Full No Dealer Peek" Then
                If DealerStand17 = "Yes" Then
                    If DECKS = 1 Then
                        BasicPlayStrategyFile = "1Deck-DS17-NoPeek-Surr.txt"
                        GoTo YESpeek
                    End If

                    If DECKS = 2 Then
                        BasicPlayStrategyFile = "2Deck-DS17-NoPeek-Surr.txt"
                        GoTo YESpeek
                    End If

                    If DECKS = 3 Then
                        BasicPlayStrategyFile = "3Deck-DS17-NoPeek-Surr.txt"
                        GoTo YESpeek
                    End If

                    If DECKS > 3 Then
                        BasicPlayStrategyFile = "4Deck-DS17-NoPeek-Surr.txt"
                        GoTo YESpeek
                    End If
                End If
            End If

            ' No GoTo is needed here because YESpeek directly follows. If no test anywhere
            ' matches, including a DECKS value below 1, BasicPlayStrategyFile keeps the value it
            ' held before.
            If BasicRule6 = "No Dealer Peek" Or BasicRule6 = "Full No Dealer Peek" Then
                If DealerStand17 = "No" Then
                    If DECKS = 1 Then
                        BasicPlayStrategyFile = "1Deck-DH17-NoPeek-Surr.txt"
                    ElseIf DECKS = 2 Then
                        BasicPlayStrategyFile = "2Deck-DH17-NoPeek-Surr.txt"
                    ElseIf DECKS = 3 Then
                        BasicPlayStrategyFile = "3Deck-DH17-NoPeek-Surr.txt"
                    ElseIf DECKS > 3 Then
                        BasicPlayStrategyFile = "4Deck-DH17-NoPeek-Surr.txt"
                    Else
                    End If
                Else
                End If
            Else
            End If
' Every successful file selection converges here to load the chosen file.
YESpeek:

            ' The file name has no folder, so StreamReader resolves it against the process's
            ' current directory.
            FILE_NAME = BasicPlayStrategyFile
            ' A missing file makes the StreamReader constructor throw FileNotFoundException.
            ' Nothing in this handler catches it, so the labels above are already changed but no
            ' strategy is loaded.
            objReader = New StreamReader(FILE_NAME)
            intLineNum = 0
            ' Reads exactly 1110 lines into indices 0 to 1109. Extra lines in the file are
            ' ignored. If the file is shorter, ReadLine returns Nothing for the remaining slots,
            ' and those slots get the Wheat colour.
            Do
                PlayStrategy(intLineNum) = objReader.ReadLine()
                ' The whole line is compared, so "H", "D", "S" and "P" get LimeGreen, LightBlue,
                ' Crimson and Orchid. Any other content, including trailing spaces or an empty
                ' line, gets Wheat.
                If PlayStrategy(intLineNum) = "H" Then
                    StrategyColor(intLineNum) = Color.LimeGreen
                ElseIf PlayStrategy(intLineNum) = "D" Then
                    StrategyColor(intLineNum) = Color.LightBlue
                ElseIf PlayStrategy(intLineNum) = "S" Then
                    StrategyColor(intLineNum) = Color.Crimson
                ElseIf PlayStrategy(intLineNum) = "P" Then
                    StrategyColor(intLineNum) = Color.Orchid
                Else
                    StrategyColor(intLineNum) = Color.Wheat
                End If
                intLineNum = intLineNum + 1
            Loop Until intLineNum > 1109
            ' The reader is closed only on this path. An exception inside the loop would leave it
            ' open.
            objReader.Close()
            ' Slots 1110 to 1143 (34 entries, the same count as the Insur cells blanked below) are
            ' filled with "-" rather than read from the file. Their StrategyColor entries are not
            ' set here.
            For intLineNum = 1110 To 1143 : PlayStrategy(intLineNum) = "-" : Next

            ' Both calls run only after PlayStrategy holds the freshly read file plus padding, so
            ' their results depend on this load having finished.
            PLAYstrategyTOarray()
            SETplaySTRATEGYperRULES()


            ' Each of the 34 insurance cells on Form3 is reset to "-" on Beige, giving the same
            ' look as the padded strategy slots.
            Form3.Insur1.Text = "-"
            Form3.Insur1.BackColor = Color.Beige
            Form3.Insur2.Text = "-"
            Form3.Insur2.BackColor = Color.Beige
            Form3.Insur3.Text = "-"
            Form3.Insur3.BackColor = Color.Beige
            Form3.Insur4.Text = "-"
            Form3.Insur4.BackColor = Color.Beige
            Form3.Insur5.Text = "-"
            Form3.Insur5.BackColor = Color.Beige
            Form3.Insur6.Text = "-"
            Form3.Insur6.BackColor = Color.Beige
            Form3.Insur7.Text = "-"
            Form3.Insur7.BackColor = Color.Beige
            Form3.Insur8.Text = "-"
            Form3.Insur8.BackColor = Color.Beige
            Form3.Insur9.Text = "-"
            Form3.Insur9.BackColor = Color.Beige
            Form3.Insur10.Text = "-"
            Form3.Insur10.BackColor = Color.Beige
            Form3.Insur11.Text = "-"
            Form3.Insur11.BackColor = Color.Beige
            Form3.Insur12.Text = "-"
            Form3.Insur12.BackColor = Color.Beige
            Form3.Insur13.Text = "-"
            Form3.Insur13.BackColor = Color.Beige
            Form3.Insur14.Text = "-"
            Form3.Insur14.BackColor = Color.Beige
            Form3.Insur15.Text = "-"
            Form3.Insur15.BackColor = Color.Beige
            Form3.Insur16.Text = "-"
            Form3.Insur16.BackColor = Color.Beige
            Form3.Insur17.Text = "-"
            Form3.Insur17.BackColor = Color.Beige
            Form3.Insur18.Text = "-"
            Form3.Insur18.BackColor = Color.Beige
            Form3.Insur19.Text = "-"
            Form3.Insur19.BackColor = Color.Beige
            Form3.Insur20.Text = "-"
            Form3.Insur20.BackColor = Color.Beige
            Form3.Insur21.Text = "-"
            Form3.Insur21.BackColor = Color.Beige
            Form3.Insur22.Text = "-"
            Form3.Insur22.BackColor = Color.Beige
            Form3.Insur23.Text = "-"
            Form3.Insur23.BackColor = Color.Beige
            Form3.Insur24.Text = "-"
            Form3.Insur24.BackColor = Color.Beige
            Form3.Insur25.Text = "-"
            Form3.Insur25.BackColor = Color.Beige
            Form3.Insur26.Text = "-"
            Form3.Insur26.BackColor = Color.Beige
            Form3.Insur27.Text = "-"
            Form3.Insur27.BackColor = Color.Beige
            Form3.Insur28.Text = "-"
            Form3.Insur28.BackColor = Color.Beige
            Form3.Insur29.Text = "-"
            Form3.Insur29.BackColor = Color.Beige
            Form3.Insur30.Text = "-"
            Form3.Insur30.BackColor = Color.Beige
            Form3.Insur31.Text = "-"
            Form3.Insur31.BackColor = Color.Beige
            Form3.Insur32.Text = "-"
            Form3.Insur32.BackColor = Color.Beige
            Form3.Insur33.Text = "-"
            Form3.Insur33.BackColor = Color.Beige
            Form3.Insur34.Text = "-"
            Form3.Insur34.BackColor = Color.Beige

            ' Records which strategy is active so that the setup label shows "CURRENT SETUP: Basic
            ' Play Strategy".
            PlayStrategyCurrent = "Basic Play Strategy"
            Label37.Text = "CURRENT SETUP: " + PlayStrategyCurrent

            ' Forces the four other forms to repaint now, so their updated rule labels show at
            ' once.
            Form3.Refresh()
            Form4.Refresh()
            Form5.Refresh()
            Form9.Refresh()

            ' Resetting after the new strategy is loaded keeps results from the previous strategy
            ' out of the next run.
            RESETstatistics()

        End If
    End Sub

    ''' <summary>
    ''' Zeroes the statistics and reads the bet settings of the strategy in use (Form13 for
    ''' Calculated, Form6 for Pre-Set) for the next run.
    ''' </summary>
    Sub RESETstatistics()
        ' NewHand and StopPoint are set before CLEARcardsANDdata runs, so that call sees the state
        ' of a fresh hand.
        NewHand = "Yes"
        StopPoint = ""
        CLEARcardsANDdata()
        ' HANDNU starts at 1, but the display later shows HANDNU - 1, so the hand counter reads
        ' "0" before any hand is played.
        HANDNU = 1
        DealerBJNumber = 0
        PlayerBJNumber = 0
        ' Format with an empty format string leaves the text as built, so this shows "0 / 0".
        BlackjacksNumberDisp = Format(PlayerBJNumber & " / " & DealerBJNumber, "")
        InfoLab34.Text = BlackjacksNumberDisp
        PlayerBustNumber = 0
        PLAYERBUSTPERCENT = 0.0
        ' The "###0.000" pattern always keeps three decimals, so 0.0 shows as "0.000".
        PlayerBustPercentDisp = Format(PLAYERBUSTPERCENT, "###0.000")
        InfoLab31.Text = PlayerBustPercentDisp
        DealerBustNumber = 0
        DEALERBUSTPERCENT = 0.0
        DealerBustPercentDisp = Format(DEALERBUSTPERCENT, "###0.000")
        InfoLab32.Text = DealerBustPercentDisp
        SurrenderNumber = 0
        SURRENDERPERCENT = 0.0
        SurrenderPercentDisp = Format(SURRENDERPERCENT, "###0.000")
        InfoLab33.Text = SurrenderPercentDisp
        WINNU = 0
        LOSSNU = 0
        Gains = 0
        Losses = 0
        GainRun = 0
        LossRun = 0
        ' The maximum-run trackers are zeroed, and their display strings are set straight to "0"
        ' rather than formatted.
        GainRunMax = 0
        LossRunMax = 0
        GainRunMaxDisp = "0"
        LossRunMaxDisp = "0"
        PlayerBJRun = 0
        PlayerBJRunMax = 0
        PlayerBJRunMaxDisp = "0"
        PlayerBJNumberCurrent = 0
        DealtHandBustRun = 0
        DealtHandBustRunMax = 0
        DealtHandBustRunMaxDisp = "0"
        DealerBJRun = 0
        DealerBJRunMax = 0
        DealerBJNumberCurrent = 0
        DealerBJRunMaxDisp = "0"
        DealerBustRun = 0
        DealerBustRunMax = 0
        DealerBustRunMaxDisp = "0"
        PUSHNU = 0
        SPLITNU = 0
        DOUBLENU = 0
        DOUBLEWINNU = 0
        DOUBLELOSSNU = 0

        ' LimitReached is set to "No" here and again after the bet settings are read, so both
        ' halves of the reset start from an unreached limit.
        LimitReached = "No"
        LossLimitNumber = 0
        ProfitGoalNumber = 0
        ProfitLossDisp = Format(ProfitGoalNumber & " / " & LossLimitNumber, "")
        InfoLab59.Text = ProfitLossDisp
        BalGreaterBankrollCount = 0
        BalGreaterBankrollPercent = 0.0
        ' Returns the controls to the pre-run state: Button1 reads "Start" and is enabled, Button6
        ' is disabled, and the chart series is emptied and hidden.
        Button1.Text = "Start"
        Button1.Enabled = True
        Button6.Enabled = False
        Chart2.Series("Series2").Points.Clear()
        Chart2.Hide()
        Label19.Visible = False
        ' RadioButton3 selects Form13 as the source of the bet settings; otherwise Form6 is used.
        If RadioButton3.Checked Then
            'get SELECTED incrementing LOSS LIMIT,WIN GOAL,BANKROLL
            BETINITL = Form13.NumericUpDown9.Value
            LOSSLIMITINCR = Form13.NumericUpDown10c.Value
            INCRGOAL = Form13.NumericUpDown11c.Value
            BankRoll = Form13.NumericUpDown7c.Value
            STARTBAL = Form13.NumericUpDown7c.Value

            ' The minimum bet comes from NumericUpDown62 when RadioButton5 is checked, otherwise
            ' from NumericUpDown1.
            If Form13.RadioButton5.Checked Then 'get SELECTED Unit for Bets
                MINBET = Form13.NumericUpDown62.Value
            Else
                MINBET = Form13.NumericUpDown1.Value
            End If
            ' MINBET and MAXBET are set only in this branch. When Form6 is used they keep whatever
            ' values they already held.
            MAXBET = Form13.NumericUpDown8.Value

        Else
            ' The initial bet is taken from the control's Text with implicit conversion, while the
            ' next values use Val. Val reads only a leading number and gives 0 for text that has
            ' none.
            BETINITL = Form6.NumericUpDown101.Text
            ' PresetPosition is set to 101 only when Form6 supplies the settings.
            PresetPosition = 101
            LOSSLIMITINCR = Val(Form6.NumericUpDown11.Text)
            INCRGOAL = Val(Form6.NumericUpDown10.Text)
            BankRoll = Val(Form6.NumericUpDown7.Text)
            STARTBAL = Val(Form6.NumericUpDown7.Text)
        End If

        WINPERCENT = 0.0
        BetTotal = 0.0
        WLAmountNet = 0.0
        DOUBLEWINPERCENT = 0.0
        LimitReached = "No"
        ' The first hand's bet starts at the initial bet. STARTBAL is set again from BankRoll, so
        ' both branches leave BALANCE equal to the bankroll read above.
        BETHAND1 = BETINITL
        STARTBAL = BankRoll
        BALANCE = STARTBAL
        InfoLab64.Text = ""
        InfoLab66.Text = ""
        InfoLab86.Text = "0.00"
        InfoLab86.ForeColor = Color.Black
        ' With HANDNU at 1 this formats 0, matching a run that has not yet dealt a hand.
        HANDNUdisp = Format(HANDNU - 1, "###0")
        InfoLab25.Text = HANDNUdisp
        BETHAND1disp = Format(BETHAND1, "###0.00")
        ' The bet and total labels show fixed "0.00" text. The formatted disp strings are computed
        ' but not used for these two labels.
        InfoLab24.Text = "0.00"
        BetTotaldisp = Format(BetTotal, "###0.00")
        InfoLab11.Text = "0.00"
        WINNUdisp = Format(WINNU, "###0")
        LOSSNUdisp = Format(LOSSNU, "###0")
        InfoLab53.Text = WINNUdisp & " / " & LOSSNUdisp
        InfoLab54.Text = Format(Gains & " / " & Losses, "")
        PUSHNUdisp = Format(PUSHNU, "###0")
        InfoLab55.Text = PUSHNUdisp
        WLAmountNetdisp = Format(WLAmountNet, "###0.00")
        InfoLab12.Text = WLAmountNetdisp
        InfoLab12.ForeColor = Color.Black
        InfoLab41.Text = GainRunMaxDisp
        InfoLab42.Text = LossRunMaxDisp
        InfoLab43.Text = PlayerBJRunMaxDisp
        InfoLab45.Text = DealtHandBustRunMaxDisp
        InfoLab44.Text = DealerBJRunMaxDisp
        InfoLab46.Text = DealerBustRunMaxDisp
        WINPERCENTdisp = Format(WINPERCENT, "###0.000")
        InfoLab61.Text = WINPERCENTdisp
        BALANCEdisp = Format(BALANCE, "###0.00")
        InfoLab52.Text = BALANCEdisp
        InfoLab52.ForeColor = Color.Black
        SPLITNUdisp = Format(SPLITNU, "###0")
        InfoLab56.Text = SPLITNUdisp
        DOUBLENUdisp = Format(DOUBLENU, "###0")
        InfoLab57.Text = DOUBLENUdisp
        DOUBLEWINPERCENTdisp = Format(DOUBLEWINPERCENT, "###0.000")
        InfoLab58.Text = DOUBLEWINPERCENTdisp
        BankRolldisp = Format(BankRoll, "###0.00")
        InfoLab1.Text = BankRolldisp
        WinGoaldisp = Format(INCRGOAL, "###0")
        InfoLab81.Text = WinGoaldisp
        LossLimitdisp = Format(LOSSLIMITINCR, "###0")
        InfoLab82.Text = LossLimitdisp
        StartWagerdisp = Format(BETINITL, "###0")
        InfoLab83.Text = StartWagerdisp
        MinimumBetdisp = Format(MINBET, "###0")
        InfoLab84.Text = MinimumBetdisp
        MaximumBetdisp = Format(MAXBET, "###0")
        InfoLab85.Text = MaximumBetdisp

        ' Loss and win progressions are reloaded only when Form13 is the source. With Form6 the
        ' previous LossStrategy, WinStrategy and their multiplier and addend keep their earlier
        ' values.
        If RadioButton3.Checked Then 'INCR Strategy is Selected
            ' RadioButton6 chooses the custom controls (DomainUpDown1, NumericUpDown12 and
            ' NumericUpDown5) over the standard ones. The sign is "+" only when the DomainUpDown
            ' text is exactly "Add", and any other text gives "-".
            If Form13.RadioButton6.Checked Then 'Custom Strategy is set
                If Form13.DomainUpDown1.Text = "Add" Then
                    LossStrategy = "BETxA+B"
                Else
                    LossStrategy = "BETxA-B"
                End If
                LossPreWagerMult = Form13.NumericUpDown12.Value
                LossPreWagerAdd = Form13.NumericUpDown5.Value
            Else
                If Form13.DomainUpDown3.Text = "Add" Then
                    LossStrategy = "BETxA+B"
                Else
                    LossStrategy = "BETxA-B"
                End If
                LossPreWagerMult = Form13.NumericUpDown3.Value
                LossPreWagerAdd = Form13.NumericUpDown2.Value
            End If

            ' Same choice for wins: RadioButton8 picks DomainUpDown2, NumericUpDown4 and
            ' NumericUpDown6, otherwise DomainUpDown4, NumericUpDown7 and NumericUpDown10, giving
            ' "BETxC+D" only for "Add".
            If Form13.RadioButton8.Checked Then 'Custom Strategy is set
                If Form13.DomainUpDown2.Text = "Add" Then
                    WinStrategy = "BETxC+D"
                Else
                    WinStrategy = "BETxC-D"
                End If
                WinPreWagerMult = Form13.NumericUpDown4.Value
                WinPreWagerAdd = Form13.NumericUpDown6.Value
            Else
                If Form13.DomainUpDown4.Text = "Add" Then
                    WinStrategy = "BETxC+D"
                Else
                    WinStrategy = "BETxC-D"
                End If
                WinPreWagerMult = Form13.NumericUpDown7.Value
                WinPreWagerAdd = Form13.NumericUpDown10.Value
            End If
        End If

        ' The four fallback bet values all restart at the initial bet, so no adjustment carried
        ' over from the previous run affects the first bets of the next one.
        AfterLossLimitBet = BETINITL
        AfterWinGoalBet = BETINITL
        NextBetLessThanMin = BETINITL
        NextBetGreaterThanMax = BETINITL
    End Sub


 End Class
