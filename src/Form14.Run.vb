''' <summary>
''' The simulation run on the main window: Start/Continue, Stop, Reset, the mode and the bet
''' strategy, and the hands played from the shoe by the strategy modules.
''' </summary>
Partial Public Class Form14

    ''' <summary>One hand of the player (the dealt hand or a split hand), or the dealer's.</summary>
    Private Class Hand
        ' CardCount cards: at most 21, as 21 aces make 21.
        Public Cards(21) As Integer, Names(21) As String, Images(21) As Image, CardCount As Integer
        Public Bet, Net As Double
        Public Doubled, Surrendered, Busted, SplitHand As Boolean
        Public Decision As String = ""

        Sub ADDcard(ByVal value As Integer, ByVal name As String, ByVal picture As Image)
            Cards(CardCount) = value
            Names(CardCount) = name
            Images(CardCount) = picture
            CardCount = CardCount + 1
        End Sub

        Function Low() As Integer
            Dim sum As Integer = 0
            For c As Integer = 0 To CardCount - 1
                sum = sum + Cards(c)
            Next
            Return sum
        End Function

        ''' <summary>The total with the first ace counted 11, as the decision subs take it.</summary>
        Function High() As Integer
            For c As Integer = 0 To CardCount - 1
                If Cards(c) = 1 Then Return Low() + 10
            Next
            Return Low()
        End Function

        Function Total() As Integer
            If High() <= 21 Then Return High()
            Return Low()
        End Function

        Function Blackjack() As Boolean
            Return Not SplitHand And CardCount = 2 And High() = 21
        End Function
    End Class

    Private ReadOnly Ranks() As String = {"A", "2", "3", "4", "5", "6", "7", "8", "9", "10", "J", "Q", "K"}
    Private ReadOnly Suits() As String = {"♣", "♠", "♦", "♥"}
    ' The dealt hand and its split hands, HandsCount of them (at most 1 + 3 splits).
    Private Hands(3) As Hand, HandsCount As Integer, Dealer As New Hand
    Private ShoeShuffled As Boolean
    Private ReferenceBalance, Insurance As Double

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Simulations run without cards, and the stop conditions under Panel10 show.
        If RadioButton1.Checked Then
            HandStepThru = "No"
        Else
            HandStepThru = "Yes"
        End If
        CardSimulation = HandStepThru
        Panel10.Visible = Not RadioButton1.Checked
        ResetSimulation = "Yes"
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            BetStrategyToUse = "Calculated"
        Else
            BetStrategyToUse = "Pre-Set"
        End If
        ResetSimulation = "Yes"
    End Sub

    ''' <summary>The profit goal and loss limit open the bet strategy in use while no run is going.</summary>
    Private Sub InfoLab81_Click(sender As Object, e As EventArgs) Handles InfoLab81.Click, InfoLab82.Click, Label15.Click, Label24.Click
        If SimStop = "Yes" Then SHOWbetSTRATEGY(BetStrategyToUse)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        RESETstatistics()
        Panel7.Visible = False
    End Sub

    ''' <summary>NUMBER TO RUN takes the number it shows as it is left; Start takes it on Enter.</summary>
    Private Sub NumericUpDown2_LostFocus(sender As Object, e As EventArgs) Handles NumericUpDown2.LostFocus
        TAKEtypedNUMBERS(NumericUpDown2)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        STOPsimulation()
    End Sub

    ''' <summary>Esc in a run presses Stop: under Mono the CancelButton is not pressed while the run loops.</summary>
    Private Sub Form14_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape And SimStop = "No" Then Button9.PerformClick()
    End Sub

    ''' <summary>
    ''' Start, or Continue with the same statistics. A start, or a change of bet settings
    ''' (ResetSimulation "Yes"), first resets the statistics and the bets.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim reached As Integer
        If Button1.Text <> "Continue" Or ResetSimulation = "Yes" Then
            RESETstatistics()
            SimulationCount = 0
            HandCount = 0
            NEWbankroll()
        Else
            reached = SimStopCount
        End If
        TAKEtypedNUMBERS(NumericUpDown2)
        SimulationLimit = NumericUpDown2.Value
        If reached >= SimulationLimit Then SimulationLimit = reached + NumericUpDown2.Value
        If RadioButton1.Checked Then SimulationCount = reached Else HandCount = reached
        SimStop = "No"
        SimComplete = "No"
        BetStrategyUsing = BetStrategyToUse
        If RadioButton1.Checked Then
            CardSimulation = "No"
        Else
            CardSimulation = "Yes"
        End If

        ' The exact inverse of the stop routine.
        BetStrategyQuestion.Enabled = False
        DelayQuestion.Enabled = False
        ModeQuestion.Enabled = False
        For Each item As ToolStripItem In {GameRulesMenu, GameRulesToolStrip, DealtHandMenu, DealtHandToolStrip1, DealtHandAfterHitMenu, DealtHandAfterHitToolStrip1,
                SplitHandMenu, SplitHandToolStrip1, SplitHandAfterHitMenu, SplitHandAfterHitToolStrip1, ExitMenu, AdjustBettingToolStrip, BettingStrategyMenu,
                CalcWagersToolStrip, AdjustPlayToolStrip1, BasicStrategyToolStrip1, SetBasicStrategyMenu, PlayStrategyMenu}
            item.Enabled = False
        Next
        For Each control As Control In {Button1, Button6, NumericUpDown2, RadioButton1, RadioButton2, RadioButton3, RadioButton4}
            control.Enabled = False
        Next
        Button9.Enabled = True
        Button9.BackColor = Color.Yellow
        Panel7.Visible = CardSimulation = "No"
        Chart2.Visible = Panel7.Visible
        Label19.Visible = Panel7.Visible

        L = -1
        CARDShuffle()
        ShoeShuffled = True
        RUNsimulation()
        If IsDisposed Then
            ' The window was closed in the run: under Mono the quit that Form1's closing posted was
            ' taken by the run's DoEvents, so it is posted again, with Form1 gone from the context.
            My.Application.ApplicationContext.MainForm = Nothing
            Application.ExitThread()
        End If
    End Sub

    ''' <summary>The bankroll, the start bet and the reference point of the loss limit and profit goal.</summary>
    Sub NEWbankroll()
        BALANCE = STARTBAL
        BETHAND1 = BETINITL
        ReferenceBalance = BALANCE
        PresetPosition = 101
    End Sub

    ''' <summary>The count of the mode: simulations, or hands.</summary>
    Private Function MODEcount() As Integer
        If RadioButton1.Checked Then Return SimulationCount
        Return HandCount
    End Function

    ''' <summary>
    ''' Plays until the counter reaches SimulationLimit or the run is stopped, yielding to the
    ''' window after every hand so Stop, Esc and closing work.
    ''' </summary>
    Private Sub RUNsimulation()
        Do While SimStop = "No" And MODEcount() < SimulationLimit
            If RadioButton1.Checked Then
                ' One simulation: from the starting bankroll until a checked stop condition, or
                ' until the balance can't cover the next bet.
                NEWbankroll()
                Dim limits As Integer = LossLimitNumber, goals As Integer = ProfitGoalNumber
                Do
                    Dim bet As Double = BETHAND1
                    PLAYround()
                    SHOWstatistics()
                    Application.DoEvents()
                    If IsDisposed Then Exit Sub
                    If SimStop = "Yes" Then Exit Do
                    If (CheckBox2.Checked And LossLimitNumber > limits) Or (CheckBox3.Checked And BALANCE <= 0) Or
                        (CheckBox4.Checked And bet <= MINBET) Or (CheckBox5.Checked And ProfitGoalNumber > goals) Or
                        (CheckBox6.Checked And MAXBET > 0 And bet >= MAXBET) Or BETHAND1 > BALANCE Then Exit Do
                Loop
                If SimStop = "Yes" Then Exit Do
                If BALANCE > STARTBAL Then BalGreaterBankrollCount = BalGreaterBankrollCount + 1
                SimulationCount = SimulationCount + 1
                BalGreaterBankrollPercent = 100 * BalGreaterBankrollCount / SimulationCount
            Else
                CLEARcardsANDdata()
                PLAYround()
                SHOWhands()
                SHOWstatistics()
                HandCount = HandCount + 1
                ' The delay between hands: TrackBar1 10 to 70, in hundredths of a second.
                Dim until As Date = Date.Now.AddMilliseconds(10 * TrackBar1.Value)
                Do
                    Application.DoEvents()
                    If IsDisposed Then Exit Sub
                    Threading.Thread.Sleep(5)
                Loop While Date.Now < until And SimStop = "No"
                If CheckBox3.Checked And BALANCE <= 0 And SimStop = "No" Then
                    ' A depleted bankroll ends the run and Start stays off until CheckBox3 is cleared
                    ' or a reset restores the bankroll.
                    STOPsimulation()
                    Button1.Enabled = False
                End If
            End If
        Loop
        If SimStop = "No" Then
            SimComplete = "Yes"
            STOPsimulation()
            If RadioButton2.Checked And CheckBox3.Checked And BALANCE <= 0 Then Button1.Enabled = False
        End If
        Button1.Text = "Continue"
        Button6.Enabled = True
        Panel7.Visible = True
        Chart2.Visible = True
        Label19.Visible = True
    End Sub

    ''' <summary>The next card from the shoe into a hand; a used-up shoe is shuffled again.</summary>
    Private Sub DEALcard(ByVal h As Hand)
        If L + 1 >= DECKS * 52 Then
            CARDShuffle()
            L = -1
            ShoeShuffled = True
        End If
        CardDraw()
        h.ADDcard(VCARD, Ranks(CARDNUM - 1) & Suits(CARDSUIT - 1), CardName)
    End Sub

    ''' <summary>
    ''' The play the chart gives for a hand's first two cards: the dealt-hand subs (Module3), or the
    ''' split-hand subs (Module5) for a split hand; a pair that may be split asks its pair row.
    ''' </summary>
    Private Function FIRSTplay(ByVal h As Hand) As String
        Dim a As Integer = h.Cards(0), b As Integer = h.Cards(1), lo As Integer = h.Low(), hi As Integer = h.High()
        VH1CARD1 = a : VH1CARD2 = b
        H1LOCOUNT = lo : H1HICOUNT = hi : H1HARDCOUNT = lo
        HXLOCOUNT = lo : HXHICOUNT = hi : HXHARDCOUNT = lo
        Dim canSplit As Boolean = HandsCount <= MaxNumberSplits And (a <> 1 Or Not h.SplitHand Or ResplitAces = "Yes")
        If a = b And (canSplit Or Not h.SplitHand) Then
            Select Case a
                Case 1 : SPLITorHITAces()
                Case 2, 3, 4 : HITorSPLITorSURorDDpairs234()
                Case 5 : HITorDDorSPLITpair55()
                Case 6, 7, 8 : HITorSTANDorSPLITorSURpairs678()
                Case Else : STANDorSPLIT99TT()
            End Select
            If STRATEGY = "P" And canSplit Then Return "P"
            If Not h.SplitHand And STRATEGY <> "P" Then Return STRATEGY
        End If
        STRATEGY = "S"
        If h.SplitHand Then
            If hi <> lo And hi <= 21 Then
                If hi = 12 Then HITorSTANDsoft12splithand() Else If hi <= 16 Then HITorDDsoft13141516splithand() Else If hi <= 19 Then HITorSTANDorDDsoft171819splithand()
            ElseIf lo <= 7 Then
                HITorSURhard4567splithand()
            ElseIf lo <= 11 Then
                HITorDDorSURhard891011splithand()
            ElseIf lo <= 17 Then
                HITorSTANDorSURhard121314151617splithand()
            End If
        ElseIf hi <> lo And hi <= 21 Then
            If hi = 12 Then STRATEGY = "H" Else If hi <= 16 Then HITorDDsoft13141516() Else If hi <= 19 Then HITorSTANDorDDsoft171819()
        ElseIf lo = 4 Then
            STRATEGY = "H"
        ElseIf lo <= 7 Then
            HITorSURhard567()
        ElseIf lo <= 11 Then
            HITorDDorSURhard891011NoPairs()
        ElseIf lo <= 17 Then
            HITorSTANDorSURhard121314151617NoPairs()
        End If
        Return STRATEGY
    End Function

    ''' <summary>Plays hand i to its end: split, double, surrender, stand, or hit until the decider stops.</summary>
    Private Sub PLAYhand(ByVal i As Integer)
        Dim h As Hand = Hands(i)
        If h.SplitHand And h.Cards(0) = 1 And DrawToSplitAces = "No" Then
            ' A split ace takes one card, unless it is split again.
            Dim splitAgain As Boolean = False
            If h.Cards(1) = 1 Then splitAgain = FIRSTplay(h) = "P"
            If Not splitAgain Then
                h.Decision = "STAND"
                Return
            End If
        End If
        Select Case FIRSTplay(h)
            Case "P"
                SPLITNU = SPLITNU + 1
                Dim other As New Hand
                other.Bet = h.Bet
                other.SplitHand = True
                other.ADDcard(h.Cards(1), h.Names(1), h.Images(1))
                h.CardCount = 1
                h.SplitHand = True
                For k As Integer = HandsCount - 1 To i + 1 Step -1
                    Hands(k + 1) = Hands(k)
                Next
                Hands(i + 1) = other
                HandsCount = HandsCount + 1
                DEALcard(h)
                DEALcard(other)
                PLAYhand(i)
                Return
            Case "D"
                h.Bet = h.Bet * 2
                h.Doubled = True
                DEALcard(h)
                h.Decision = "DOUBLE"
                Return
            Case "R"
                h.Surrendered = True
                h.Decision = "SURRENDER"
                Return
            Case "S"
                h.Decision = "STAND"
                Return
        End Select
        Do
            DEALcard(h)
            HXLOCOUNT = h.Low() : HXHICOUNT = h.High()
            If HXLOCOUNT = HXHICOUNT Then HXHARDCOUNT = HXLOCOUNT
            If h.CardCount >= 5 Then VHXCARD5 = h.Cards(4) Else VHXCARD5 = 0
            If h.CardCount >= 6 Then VHXCARD6 = h.Cards(5) Else VHXCARD6 = 0
            If h.SplitHand Then SPLIThandPLAYERdrawDECIDEafterHIT() Else PLAYERdrawDECIDEafterHIT()
            h.Decision = DECISION
            If DECISION = "DOUBLE" Then
                h.Bet = h.Bet * 2
                h.Doubled = True
                DEALcard(h)
            End If
            h.Surrendered = DECISION = "SURRENDER"
        Loop While DECISION = "HIT"
    End Sub

    ''' <summary>
    ''' One round: the bet, the deal, insurance, the dealer's check for blackjack, the player's hands,
    ''' the dealer's hand, the settlement, and every statistic and chart point.
    ''' </summary>
    Sub PLAYround()
        ' A new shuffle when the shoe is used to DeckPenetration %.
        If Not ShoeShuffled And L + 1 >= DECKS * 52 * DeckPenetration / 100 Then
            CARDShuffle()
            L = -1
            ShoeShuffled = True
        End If
        Label36.Visible = ShoeShuffled And CardSimulation = "Yes"
        ShoeShuffled = False
        Dim bet As Double = BETHAND1
        Hands(0) = New Hand
        Hands(0).Bet = bet
        HandsCount = 1
        Dealer = New Hand
        DEALcard(Hands(0)) : DEALcard(Dealer) : DEALcard(Hands(0)) : DEALcard(Dealer)
        VDCARDA = Dealer.Cards(0)
        Dim first As Hand = Hands(0), dealerBJ As Boolean = Dealer.Blackjack()
        Dim opening As String = FIRSTplay(first)     'also sets the cards and counts INSURANCEbet reads
        Insurance = 0
        If VDCARDA = 1 And InsuranceAvail = "Yes" And Not first.Blackjack() Then
            INSURANCEbet()
            If InsurStrategy = "Yes" Then Insurance = bet / 2
        End If
        Dim peek As Boolean = (DealerPeek = "WithAor10" And (VDCARDA = 1 Or VDCARDA = 10)) Or (DealerPeek = "WithAonly" And VDCARDA = 1)
        Dim early As Boolean = Surrender = "Yes" And SurrenderEarly = "Yes" And Not first.Blackjack() And opening = "R"
        If early Then
            first.Surrendered = True
            first.Decision = "SURRENDER"
        End If
        If Not (peek And dealerBJ) And Not first.Blackjack() And Not early Then
            Dim i As Integer = 0
            Do While i < HandsCount
                If Hands(i).Decision = "" Then PLAYhand(i)
                i = i + 1
            Loop
        End If
        ' The dealer draws while a hand waits to be settled against the dealer's total.
        Dim waiting As Boolean = False
        For n As Integer = 0 To HandsCount - 1
            Hands(n).Busted = Hands(n).Low() > 21
            If Not Hands(n).Busted And Not Hands(n).Surrendered And Not Hands(n).Blackjack() Then waiting = True
        Next
        If Not dealerBJ And waiting Then
            Do
                DCOUNT1 = Dealer.Low() : DCOUNT2 = Dealer.High()
                DEALERdrawDECISION()
                If ResultDealer = "DRAW" Then DEALcard(Dealer)
            Loop While ResultDealer = "DRAW"
        Else
            If dealerBJ Then ResultDealer = "BLACKJACK" Else ResultDealer = "STAND"
            DCOUNT = Dealer.Total()
        End If

        ' Settlement of each hand.
        Dim net As Double
        If dealerBJ Then net = 2 * Insurance Else net = -Insurance
        For n As Integer = 0 To HandsCount - 1
            Dim h As Hand = Hands(n)
            If h.Surrendered Then
                h.Net = -h.Bet / 2
            ElseIf h.Blackjack() Then
                If Not dealerBJ Or BJTie = "PlayerWin" Then
                    h.Net = h.Bet * BlackjackPay
                ElseIf BJTie = "PlayerLoss" Then
                    h.Net = -h.Bet
                Else
                    h.Net = 0
                End If
            ElseIf dealerBJ Then
                ' Without a peek the original bet is lost, or every bet on the full no-peek rule.
                If DealerPeek = "NoneLoseAllBetsOnBL" Then
                    h.Net = -h.Bet
                ElseIf h Is first Then
                    h.Net = -bet
                Else
                    h.Net = 0
                End If
            ElseIf h.Busted Then
                h.Net = -h.Bet
            ElseIf ResultDealer = "BUST" Or h.Total() > DCOUNT Then
                h.Net = h.Bet
            ElseIf h.Total() < DCOUNT Then
                h.Net = -h.Bet
            ElseIf TiesLost = "Yes" Then
                h.Net = -h.Bet
            Else
                h.Net = 0
            End If
            net = net + h.Net
            BetTotal = BetTotal + h.Bet
            If h.Net > 0 Then WINNU = WINNU + 1 Else If h.Net < 0 Then LOSSNU = LOSSNU + 1 Else PUSHNU = PUSHNU + 1
            If h.Doubled Then
                DOUBLENU = DOUBLENU + 1
                If h.Net > 0 Then DOUBLEWINNU = DOUBLEWINNU + 1 Else If h.Net < 0 Then DOUBLELOSSNU = DOUBLELOSSNU + 1
            End If
            If h.Busted Then PlayerBustNumber = PlayerBustNumber + 1
            If h.Surrendered Then SurrenderNumber = SurrenderNumber + 1
        Next
        BetTotal = BetTotal + Insurance

        ' The statistics of the round.
        HANDNU = HANDNU + 1
        WLAmountNet = WLAmountNet + net
        BALANCE = BALANCE + net
        If first.Blackjack() Then PlayerBJNumber = PlayerBJNumber + 1
        If dealerBJ Then DealerBJNumber = DealerBJNumber + 1
        If ResultDealer = "BUST" Then DealerBustNumber = DealerBustNumber + 1
        If first.Blackjack() Then PlayerBJRun = PlayerBJRun + 1 Else PlayerBJRun = 0
        If dealerBJ Then DealerBJRun = DealerBJRun + 1 Else DealerBJRun = 0
        If ResultDealer = "BUST" Then DealerBustRun = DealerBustRun + 1 Else DealerBustRun = 0
        If first.Busted Then DealtHandBustRun = DealtHandBustRun + 1 Else DealtHandBustRun = 0
        If net > 0 Then
            Gains = Gains + 1 : GainRun = GainRun + 1 : LossRun = 0
        ElseIf net < 0 Then
            Losses = Losses + 1 : LossRun = LossRun + 1 : GainRun = 0
        End If
        GainRunMax = Math.Max(GainRunMax, GainRun) : LossRunMax = Math.Max(LossRunMax, LossRun)
        PlayerBJRunMax = Math.Max(PlayerBJRunMax, PlayerBJRun) : DealerBJRunMax = Math.Max(DealerBJRunMax, DealerBJRun)
        DealerBustRunMax = Math.Max(DealerBustRunMax, DealerBustRun) : DealtHandBustRunMax = Math.Max(DealtHandBustRunMax, DealtHandBustRun)
        Dim settled As Integer = WINNU + LOSSNU + PUSHNU
        WINPERCENT = 100 * WINNU / settled
        If DOUBLENU = 0 Then DOUBLEWINPERCENT = 0 Else DOUBLEWINPERCENT = 100 * DOUBLEWINNU / DOUBLENU
        PLAYERBUSTPERCENT = 100 * PlayerBustNumber / settled
        DEALERBUSTPERCENT = 100 * DealerBustNumber / (HANDNU - 1)
        SURRENDERPERCENT = 100 * SurrenderNumber / settled
        InfoLab86.Text = Format(net, "###0.00")
        If net < 0 Then InfoLab86.ForeColor = Color.Red Else InfoLab86.ForeColor = Color.Black
        Chart2.Series("Series2").Points.AddXY(HANDNU - 1, BALANCE)
        NEXTbet(net)
    End Sub

    ''' <summary>
    ''' The bet of the next hand, by the calculated formulas (Form13) or the pre-set steps (Form6).
    ''' A hand with a 0.00 net result keeps the bet.
    ''' </summary>
    Sub NEXTbet(net As Double)
        Dim bet As Double = BETHAND1
        Dim limitReached As Boolean = BALANCE <= ReferenceBalance - LOSSLIMITINCR, goalReached As Boolean = BALANCE >= ReferenceBalance + INCRGOAL
        If limitReached Or goalReached Then
            If limitReached Then LossLimitNumber = LossLimitNumber + 1 Else ProfitGoalNumber = ProfitGoalNumber + 1
            If limitReached Then InfoLab66.Text = "Loss limit reached" Else InfoLab66.Text = ""
            If goalReached Then InfoLab64.Text = "Profit goal reached" Else InfoLab64.Text = ""
            ReferenceBalance = BALANCE
            If limitReached Then bet = AfterLossLimitBet Else bet = AfterWinGoalBet
            PresetPosition = 101
        ElseIf BetStrategyUsing = "Pre-Set" Then
            If net <> 0 Then PresetPosition = NEXTstep(PresetPosition, (net < 0) = (PrimaryProgression = "Loss"))
            bet = Val(Form6.Controls.Find("NumericUpDown" & PresetPosition, False)(0).Text)
        ElseIf net <> 0 Then
            ' After a loss the loss formula, after a gain the gain formula, on the previous bet
            ' (RadioButton6, RadioButton8) or on the net result.
            Dim byBet As Boolean, mult, add As Double, formula As String
            If net < 0 Then
                byBet = Form13.RadioButton6.Checked
                mult = LossPreWagerMult : add = LossPreWagerAdd : formula = LossStrategy
            Else
                byBet = Form13.RadioButton8.Checked
                mult = WinPreWagerMult : add = WinPreWagerAdd : formula = WinStrategy
            End If
            Dim base As Double = Math.Abs(net)
            If byBet Then base = bet
            If formula.Contains("-") Then add = -add
            If mult = 0 Then bet = add Else bet = base * mult + add
            If RoundUp Then bet = Math.Ceiling(bet)
            If RoundDown Then bet = Math.Floor(bet)
            If net < 0 And LossLimitNotExceed Then bet = Math.Min(bet, BALANCE - (ReferenceBalance - LOSSLIMITINCR))
            If net > 0 And ProfitGoalNotExceed Then bet = Math.Min(bet, ReferenceBalance + INCRGOAL - BALANCE)
        End If
        If BetStrategyUsing <> "Pre-Set" Then
            If bet < MINBET Then bet = NextBetLessThanMin
            If bet > MAXBET Then bet = NextBetGreaterThanMax
        End If
        BETHAND1 = bet
    End Sub

    ''' <summary>
    ''' The pre-set step after a result: the primary result moves one step along the row, the other
    ''' goes back to the start bet (StartBet) or to the next row's first step (LossProgBet). A row
    ''' ends at its last step, a step not shown or a step showing "To Start", which go back to 101.
    ''' </summary>
    Function NEXTstep(position As Integer, primary As Boolean) As Integer
        Dim row, col, target As Integer
        Form6.STEPplace(position, row, col)
        If primary Then
            If col = 9 Then Return 101
            target = 100 + 10 * row + col + 1
        ElseIf AfterWinLoss = "StartBet" Or row = 9 Then
            Return 101
        Else
            target = 101 + row
        End If
        If PreSetStrategyVis(target) <> "True" Or Form6.Controls.Find("NumericUpDown" & target, False)(0).Text = "To Start" Then Return 101
        Return target
    End Function

    ''' <summary>The statistics on Panel9 and Panel1.</summary>
    Sub SHOWstatistics()
        InfoLab25.Text = Format(HANDNU - 1, "###0")
        InfoLab24.Text = Format(BETHAND1, "###0.00")
        InfoLab56.Text = Format(SPLITNU, "###0")
        InfoLab11.Text = Format(BetTotal, "###0.00")
        InfoLab55.Text = Format(PUSHNU, "###0")
        InfoLab12.Text = Format(WLAmountNet, "###0.00")
        If WLAmountNet < 0 Then InfoLab12.ForeColor = Color.Red Else InfoLab12.ForeColor = Color.Black
        InfoLab52.Text = Format(BALANCE, "###0.00")
        If BALANCE < STARTBAL Then InfoLab52.ForeColor = Color.Red Else InfoLab52.ForeColor = Color.Black
        InfoLab1.Text = Format(BankRoll, "###0.00")
        InfoLab83.Text = Format(BETINITL, "###0")
        InfoLab84.Text = Format(MINBET, "###0")
        InfoLab81.Text = Format(INCRGOAL, "###0")
        InfoLab85.Text = Format(MAXBET, "###0")
        InfoLab82.Text = Format(LOSSLIMITINCR, "###0")
        InfoLab57.Text = Format(DOUBLENU, "###0")
        InfoLab53.Text = WINNU & " / " & LOSSNU
        InfoLab34.Text = PlayerBJNumber & " / " & DealerBJNumber
        InfoLab41.Text = GainRunMax
        InfoLab42.Text = LossRunMax
        InfoLab43.Text = PlayerBJRunMax
        InfoLab44.Text = DealerBJRunMax
        InfoLab45.Text = DealtHandBustRunMax
        InfoLab46.Text = DealerBustRunMax
        InfoLab59.Text = ProfitGoalNumber & " / " & LossLimitNumber
        InfoLab61.Text = Format(WINPERCENT, "###0.000")
        InfoLab58.Text = Format(DOUBLEWINPERCENT, "###0.000")
        InfoLab31.Text = Format(PLAYERBUSTPERCENT, "###0.000")
        InfoLab32.Text = Format(DEALERBUSTPERCENT, "###0.000")
        InfoLab33.Text = Format(SURRENDERPERCENT, "###0.000")
        InfoLab54.Text = Gains & " / " & Losses
    End Sub

    ''' <summary>The round on the card table: cards, counts, bets, decisions and results.</summary>
    Private Sub SHOWhands()
        Dim cards()() As Label = {New Label() {PcardLab27, PcardLab28, PcardLab29, PcardLab30, PcardLab31, PcardLab32, PcardLab33, PcardLab34, PcardLab35},
            New Label() {PcardLab37, PcardLab38, PcardLab65, PcardLab66, PcardLab67, PcardLab68, PcardLab69, PcardLab70, PcardLab71},
            New Label() {PcardLab84, PcardLab83, PcardLab80, PcardLab79, PcardLab78, PcardLab77, PcardLab76, PcardLab75, PcardLab74},
            New Label() {PcardLab96, PcardLab95, PcardLab92, PcardLab91, PcardLab90, PcardLab89, PcardLab88, PcardLab87, PcardLab86},
            New Label() {DcardLab39, DcardLab40, DcardLab41, DcardLab42, DcardLab43, DcardLab44, DcardLab45, DcardLab46, DcardLab47}}
        Dim others()() As Label = {New Label() {Label21, Label74, InfoLab6, Label80, PcardCntLab49, PcardCntLab56, Label28, InfoLab2, Label27, InfoLab13},
            New Label() {Label73, Label73, InfoLab7, Label1, PcardCntLab50, PcardCntLab57, Label29, InfoLab3, Label32, InfoLab14},
            New Label() {Label71, Label71, InfoLab8, Label2, PcardCntLab82, PcardCntLab81, Label30, InfoLab4, Label33, InfoLab15},
            New Label() {Label69, Label69, InfoLab9, Label7, PcardCntLab94, PcardCntLab93, Label31, InfoLab5, Label34, InfoLab16},
            New Label() {Label81, Label81, InfoLab10, Label8, DcardCntLab51, DcardCntLab58, Label26, Label26, Label26, InfoLab17}}
        For n As Integer = 0 To HandsCount
            ' The player's hands, then the dealer's in the last row of labels.
            Dim h As Hand, k As Integer
            If n = HandsCount Then
                h = Dealer : k = 4
            Else
                h = Hands(n) : k = n
            End If
            For c As Integer = 0 To Math.Min(h.CardCount, 9) - 1
                cards(k)(c).Text = h.Names(c)
                cards(k)(c).Image = h.Images(c)
                cards(k)(c).Visible = True
            Next
            For Each lab As Label In others(k)
                lab.Visible = True
            Next
            others(k)(4).Text = h.Low()
            others(k)(5).Text = h.High()
            If h Is Dealer Then
                If Dealer.Blackjack() Then InfoLab10.Text = "Dealer Blackjack" Else InfoLab10.Text = ""
                If ResultDealer = "BUST" Then InfoLab17.Text = "BUST" Else InfoLab17.Text = Dealer.Total().ToString
                Label46.Visible = Insurance > 0
                InfoLab92.Visible = Label46.Visible
                Label45.Visible = Label46.Visible
                InfoLab93.Visible = Label46.Visible
                InfoLab92.Text = Format(Insurance, "###0.00")
                If Dealer.Blackjack() Then InfoLab93.Text = Format(2 * Insurance, "###0.00") Else InfoLab93.Text = Format(-Insurance, "###0.00")
            Else
                others(k)(2).Text = Format(h.Bet, "###0.00")
                If h.Blackjack() Then
                    others(k)(7).Text = "BLACKJACK"
                ElseIf h.Busted Then
                    others(k)(7).Text = "BUST"
                Else
                    others(k)(7).Text = h.Decision
                End If
                others(k)(9).Text = Format(h.Net, "###0.00")
            End If
        Next
    End Sub
End Class
