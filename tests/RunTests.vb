Imports Blackjack_Simulation2.My

' The simulation run through the main window's buttons, and the rules each hand rests on.
Public Class RunTests

    <Fact>
    Public Sub HandsRunEscContinueAndReset()
        Dim main = MainWindow()
        main.TrackBar1.Value = 10
        main.NumericUpDown2.Value = 12
        ' Esc stops the run as soon as it has played a few hands: the key as the focused control
        ' takes it in from the window system.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Module1_General.HandCount >= 3 Then
                                       timer.Stop()
                                       Dim key = Message.Create(main.TrackBar1.Handle, &H100, New IntPtr(Keys.Escape), IntPtr.Zero)
                                       GetType(Control).GetMethod("ProcessKeyMessage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.TrackBar1, {key})
                                   End If
                               End Sub
        timer.Start()
        main.Button1.PerformClick()
        Dim stopped = Module1_General.SimStopCount
        Assert.InRange(stopped, 3, 11)
        Assert.Equal("Continue", main.Button1.Text)
        Assert.Equal(stopped, Module1_General.HANDNU - 1)
        ' The bet strategy pages open again after the run.
        Assert.True(main.CalcWagersMenu.Enabled)
        Assert.True(main.PreSetWagersMenu.Enabled)
        Assert.True(main.PreSetWagersToolStrip.Enabled)

        main.Button1.PerformClick()
        Assert.Equal(12, Module1_General.HANDNU - 1)
        Assert.Equal("Yes", Module1_General.SimComplete)
        Assert.InRange(Module1_General.WINNU + Module1_General.LOSSNU + Module1_General.PUSHNU, 12, 12 + 3 * 12)
        Assert.Equal(12, main.Chart2.Series("Series2").Points.Count)
        Assert.Equal("12", main.InfoLab25.Text)

        main.Button6.PerformClick()
        Assert.Equal(0, Module1_General.HANDNU - 1)
        Assert.Equal(0, Module1_General.WINNU)
        Assert.Equal(0, main.Chart2.Series("Series2").Points.Count)
        Assert.Equal("Start", main.Button1.Text)
    End Sub

    <Fact>
    Public Sub TypedNumberToRunIsRun()
        Dim main = MainWindow()
        main.TrackBar1.Value = 10
        ' Typed: the box takes "3" in and re-formats it to itself, so Mono leaves the "5" typed next unmarked.
        main.NumericUpDown2.Text = "3"
        main.Button1.PerformClick()
        main.NumericUpDown2.Text = "5"
        main.Button6.PerformClick()
        main.Button1.PerformClick()
        Assert.Equal(5, Module1_General.HANDNU - 1)
    End Sub

    <Fact>
    Public Sub ResetOrClearingBankrollDepletedGivesStartBackAfterADepletedStop()
        Dim main = MainWindow()
        main.TrackBar1.Value = 10
        main.CheckBox3.Checked = True
        Deplete(main)
        Assert.False(main.Button1.Enabled)
        main.Button6.PerformClick()
        Assert.True(main.Button1.Enabled)
        Deplete(main)
        main.CheckBox3.Checked = False
        Assert.True(main.Button1.Enabled)
    End Sub

    ''' <summary>A hand from the start, then one more on a balance far below 0.</summary>
    Private Sub Deplete(main As Form14)
        main.NumericUpDown2.Value = 1
        main.Button1.PerformClick()
        Module1_General.BALANCE = -1000000
        main.Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub SimulationsRunToTheirStopConditions()
        Dim main = MainWindow()
        main.RadioButton1.Checked = True
        Assert.False(main.Panel10.Visible)
        main.CheckBox2.Checked = True
        main.CheckBox5.Checked = True
        main.NumericUpDown2.Value = 4
        main.Button1.PerformClick()
        Assert.Equal(4, Module1_General.SimulationCount)
        Assert.Equal(4, Module1_General.LossLimitNumber + Module1_General.ProfitGoalNumber)
        Assert.True(main.Button1.Enabled)
    End Sub

    ' Deals the given cards (ace 1, ten 10) in order from a 6-deck shoe: player, dealer up card,
    ' player, dealer hole card, then the draws; then plays one round of the main window.
    Private Shared Function Round(main As Form14, ParamArray cards() As Integer) As Double
        Module1_General.DECKS = 6
        For i = 0 To cards.Length - 1
            Module1_General.CardRankShuffled(i) = (cards(i) - 1) * 24 + 1 + (i Mod 6)
        Next
        Module1_General.L = -1
        Module1_General.BETHAND1 = 10
        Dim before = Module1_General.WLAmountNet
        main.PLAYround()
        Return Module1_General.WLAmountNet - before
    End Function

    <Fact>
    Public Sub SettlementFollowsTheRules()
        Dim main = MainWindow()
        main.RESETstatistics()
        Assert.Equal(15.0, Round(main, 1, 9, 10, 7))           'blackjack 3:2
        Module1_General.BlackjackPay = 1.2
        Assert.Equal(12.0, Round(main, 10, 9, 1, 7))           'blackjack 6:5
        Assert.Equal(0.0, Round(main, 1, 1, 10, 10))           'both blackjack: a push
        Module1_General.BJTie = "PlayerLoss"
        Assert.Equal(-10.0, Round(main, 1, 1, 10, 10))
        Assert.Equal(20.0, Round(main, 6, 6, 5, 10, 9, 10))    '11 against 6 doubles to 20, dealer busts
        Assert.Equal(-5.0, Round(main, 10, 10, 6, 7))          '16 against T surrenders
        Dim splits = Module1_General.SPLITNU
        Assert.Equal(20.0, Round(main, 8, 6, 8, 10, 10, 10, 10)) '8-8 splits into two 18s, dealer busts
        Assert.Equal(splits + 1, Module1_General.SPLITNU)
        Assert.Equal(20.0, Round(main, 1, 6, 1, 10, 5, 9, 10))   'split aces take one card each: A-5 stands
        Assert.Equal(-10.0, Round(main, 10, 10, 9, 10))        'dealer 20 beats 19
        Module1_General.TiesLost = "Yes"
        Assert.Equal(-10.0, Round(main, 10, 10, 10, 10))       'a lost tie
        Module1_General.DealerPeek = "NoneLoseOriginalBetOnBL"
        Assert.Equal(-10.0, Round(main, 6, 10, 5, 1, 9))        '11 doubles against T, dealer blackjack: original bet
        Module1_General.DealerPeek = "NoneLoseAllBetsOnBL"
        Assert.Equal(-20.0, Round(main, 6, 10, 5, 1, 9))        'the doubled bet too
    End Sub

    <Fact>
    Public Sub CalculatedProgressionMartingaleLimitsAndMaximum()
        Dim main = MainWindow()
        main.RESETstatistics()
        MyProject.Forms.Form13.RadioButton6.Checked = True
        MyProject.Forms.Form13.RadioButton8.Checked = True
        Module1_General.BetStrategyUsing = "Calculated"
        Module1_General.LossStrategy = "BETxA+B" : Module1_General.LossPreWagerMult = 2 : Module1_General.LossPreWagerAdd = 0
        Module1_General.WinStrategy = "BETxC+D" : Module1_General.WinPreWagerMult = 0 : Module1_General.WinPreWagerAdd = 5
        Module1_General.BETINITL = 5 : Module1_General.MINBET = 1 : Module1_General.MAXBET = 100
        Module1_General.AfterLossLimitBet = 5 : Module1_General.NextBetGreaterThanMax = 5
        Module1_General.LOSSLIMITINCR = 15 : Module1_General.INCRGOAL = 1000
        Module1_General.STARTBAL = 100
        main.NEWbankroll()
        main.NEXTbet(-5)
        Assert.Equal(10.0, Module1_General.BETHAND1)
        Module1_General.BALANCE = 95
        main.NEXTbet(10)
        Assert.Equal(5.0, Module1_General.BETHAND1)
        main.NEXTbet(0)
        Assert.Equal(5.0, Module1_General.BETHAND1)

        ' The loss limit restarts at the start bet; a bet over the maximum becomes NextBetGreaterThanMax.
        Dim limits = Module1_General.LossLimitNumber
        Module1_General.BALANCE = 84
        main.NEXTbet(-5)
        Assert.Equal(limits + 1, Module1_General.LossLimitNumber)
        Assert.Equal(5.0, Module1_General.BETHAND1)
        Module1_General.BETHAND1 = 80
        main.NEXTbet(-80)
        Assert.Equal(5.0, Module1_General.BETHAND1)
    End Sub

    <Fact>
    Public Sub PreSetProgressionMovesAlongRowsAndBack()
        Dim main = MainWindow()
        Dim page = MyProject.Forms.Form6
        page.NumericUpDown111.SelectedIndex = 280
        page.NumericUpDown112.SelectedIndex = 290
        page.NumericUpDown102.SelectedIndex = 285
        For Each key In {101, 102, 111, 112}
            Module1_General.PreSetStrategyVis(key) = "True"
        Next
        Module1_General.PreSetStrategyVis(121) = "False"
        Assert.Equal(111, main.NEXTstep(101, True))
        Assert.Equal(101, main.NEXTstep(111, True))       'the next step shows "To Start"
        Module1_General.AfterWinLoss = "LossProgBet"
        Assert.Equal(102, main.NEXTstep(111, False))
        Assert.Equal(101, main.NEXTstep(102, True))       'step 121 is not shown
        Module1_General.AfterWinLoss = "StartBet"
        Assert.Equal(101, main.NEXTstep(111, False))
    End Sub
End Class
