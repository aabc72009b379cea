''' <summary>
''' The simulation run on the main window: Start/Continue, Stop, Reset, the mode and the bet
''' strategy, and the hands played from the shoe by the strategy modules.
''' </summary>
Partial Public Class Form14

    ''' <summary>One hand of the player (the dealt hand or a split hand), or the dealer's.</summary>
    Private Class Hand
        Public Cards As New List(Of Integer), Names As New List(Of String), Images As New List(Of Image)
        Public Bet, Net As Double
        Public Doubled, Surrendered, Busted, SplitHand As Boolean
        Public Decision As String = ""

        Function Low() As Integer
            Return Cards.Sum()
        End Function

        ''' <summary>The total with the first ace counted 11, as the decision subs take it.</summary>
        Function High() As Integer
            Return If(Cards.Contains(1), Low() + 10, Low())
        End Function

        Function Total() As Integer
            Return If(High() <= 21, High(), Low())
        End Function

        Function Blackjack() As Boolean
            Return Not SplitHand AndAlso Cards.Count = 2 AndAlso High() = 21
        End Function
    End Class

    Private ReadOnly Ranks() As String = {"A", "2", "3", "4", "5", "6", "7", "8", "9", "10", "J", "Q", "K"}
    Private ReadOnly Suits() As String = {"♣", "♠", "♦", "♥"}
    Private Hands As New List(Of Hand), Dealer As New Hand
    Private ShoeShuffled As Boolean
    Private ReferenceBalance, Insurance As Double

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        ' Simulations run without cards, and the stop conditions under Panel10 show.
        HandStepThru = If(RadioButton1.Checked, "No", "Yes")
        CardSimulation = HandStepThru
        Panel10.Visible = Not RadioButton1.Checked
        ResetSimulation = "Yes"
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        BetStrategyToUse = If(RadioButton3.Checked, "Calculated", "Pre-Set")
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
        If Button1.Text <> "Continue" OrElse ResetSimulation = "Yes" Then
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
        CardSimulation = If(RadioButton1.Checked, "No", "Yes")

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

    Private Function Counter() As Integer
        Return If(RadioButton1.Checked, SimulationCount, HandCount)
    End Function

    ''' <summary>
    ''' Plays until the counter reaches SimulationLimit or the run is stopped, yielding to the
    ''' window after every hand so Stop, Esc and closing work.
    ''' </summary>
    Private Sub RUNsimulation()
        Do While SimStop = "No" AndAlso Counter() < SimulationLimit
            If RadioButton1.Checked Then
                ' One simulation: from the starting bankroll until a checked stop condition, or
                ' until the balance can't cover the next bet.
                NEWbankroll()
                Dim limits = LossLimitNumber, goals = ProfitGoalNumber
                Do
                    Dim bet = BETHAND1
                    PLAYround()
                    SHOWstatistics()
                    Application.DoEvents()
                    If IsDisposed Then Exit Sub
                    If SimStop = "Yes" Then Exit Do
                    If (CheckBox2.Checked AndAlso LossLimitNumber > limits) OrElse (CheckBox3.Checked AndAlso BALANCE <= 0) OrElse
                        (CheckBox4.Checked AndAlso bet <= MINBET) OrElse (CheckBox5.Checked AndAlso ProfitGoalNumber > goals) OrElse
                        (CheckBox6.Checked AndAlso MAXBET > 0 AndAlso bet >= MAXBET) OrElse BETHAND1 > BALANCE Then Exit Do
                Loop
                If SimStop = "Yes" Then Exit Do
                If BALANCE > STARTBAL Then BalGreaterBankrollCount += 1
                SimulationCount += 1
                BalGreaterBankrollPercent = 100 * BalGreaterBankrollCount / SimulationCount
            Else
                CLEARcardsANDdata()
                PLAYround()
                SHOWhands()
                SHOWstatistics()
                HandCount += 1
                ' The delay between hands: TrackBar1 10 to 70, in hundredths of a second.
                Dim until = Date.Now.AddMilliseconds(10 * TrackBar1.Value)
                Do
                    Application.DoEvents()
                    If IsDisposed Then Exit Sub
                    Threading.Thread.Sleep(5)
                Loop While Date.Now < until AndAlso SimStop = "No"
                If CheckBox3.Checked AndAlso BALANCE <= 0 AndAlso SimStop = "No" Then
                    ' A depleted bankroll ends the run and Start stays off until CheckBox3 is cleared.
                    STOPsimulation()
                    Button1.Enabled = False
                End If
            End If
        Loop
        If SimStop = "No" Then
            SimComplete = "Yes"
            STOPsimulation()
            If RadioButton2.Checked AndAlso CheckBox3.Checked AndAlso BALANCE <= 0 Then Button1.Enabled = False
        End If
        Button1.Text = "Continue"
        Button6.Enabled = True
        Panel7.Visible = True
        Chart2.Visible = True
        Label19.Visible = True
    End Sub

    ''' <summary>The next card from the shoe into a hand; a used-up shoe is shuffled again.</summary>
    Private Sub Deal(h As Hand)
        If L + 1 >= DECKS * 52 Then
            CARDShuffle()
            L = -1
            ShoeShuffled = True
        End If
        CardDraw()
        h.Cards.Add(VCARD)
        h.Names.Add(Ranks(CARDNUM - 1) & Suits(CARDSUIT - 1))
        h.Images.Add(CardName)
    End Sub

    ''' <summary>
    ''' The play the chart gives for a hand's first two cards: the dealt-hand subs (Module3), or the
    ''' split-hand subs (Module5) for a split hand; a pair that may be split asks its pair row.
    ''' </summary>
    Private Function FirstPlay(h As Hand) As String
        Dim a = h.Cards(0), b = h.Cards(1), lo = h.Low(), hi = h.High()
        VH1CARD1 = a : VH1CARD2 = b
        H1LOCOUNT = lo : H1HICOUNT = hi : H1HARDCOUNT = lo
        HXLOCOUNT = lo : HXHICOUNT = hi : HXHARDCOUNT = lo
        Dim canSplit = Hands.Count <= MaxNumberSplits AndAlso (a <> 1 OrElse Not h.SplitHand OrElse ResplitAces = "Yes")
        If a = b AndAlso (canSplit OrElse Not h.SplitHand) Then
            Select Case a
                Case 1 : SPLITorHITAces()
                Case 2, 3, 4 : HITorSPLITorSURorDDpairs234()
                Case 5 : HITorDDorSPLITpair55()
                Case 6, 7, 8 : HITorSTANDorSPLITorSURpairs678()
                Case Else : STANDorSPLIT99TT()
            End Select
            If STRATEGY = "P" AndAlso canSplit Then Return "P"
            If Not h.SplitHand AndAlso STRATEGY <> "P" Then Return STRATEGY
        End If
        STRATEGY = "S"
        If h.SplitHand Then
            If hi <> lo AndAlso hi <= 21 Then
                If hi = 12 Then HITorSTANDsoft12splithand() Else If hi <= 16 Then HITorDDsoft13141516splithand() Else If hi <= 19 Then HITorSTANDorDDsoft171819splithand()
            ElseIf lo <= 7 Then
                HITorSURhard4567splithand()
            ElseIf lo <= 11 Then
                HITorDDorSURhard891011splithand()
            ElseIf lo <= 17 Then
                HITorSTANDorSURhard121314151617splithand()
            End If
        ElseIf hi <> lo AndAlso hi <= 21 Then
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

    ''' <summary>Plays one hand to its end: split, double, surrender, stand, or hit until the decider stops.</summary>
    Private Sub PlayHand(h As Hand)
        If h.SplitHand AndAlso h.Cards(0) = 1 AndAlso DrawToSplitAces = "No" AndAlso Not (h.Cards(1) = 1 AndAlso FirstPlay(h) = "P") Then
            h.Decision = "STAND"     ' a split ace takes one card, unless it is split again
            Return
        End If
        Select Case FirstPlay(h)
            Case "P"
                SPLITNU += 1
                Dim other As New Hand With {.Bet = h.Bet, .SplitHand = True}
                other.Cards.Add(h.Cards(1)) : other.Names.Add(h.Names(1)) : other.Images.Add(h.Images(1))
                h.Cards.RemoveAt(1) : h.Names.RemoveAt(1) : h.Images.RemoveAt(1)
                h.SplitHand = True
                Hands.Insert(Hands.IndexOf(h) + 1, other)
                Deal(h)
                Deal(other)
                PlayHand(h)
                Return
            Case "D"
                h.Bet *= 2
                h.Doubled = True
                Deal(h)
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
            Deal(h)
            HXLOCOUNT = h.Low() : HXHICOUNT = h.High()
            If HXLOCOUNT = HXHICOUNT Then HXHARDCOUNT = HXLOCOUNT
            VHXCARD5 = If(h.Cards.Count >= 5, h.Cards(4), 0)
            VHXCARD6 = If(h.Cards.Count >= 6, h.Cards(5), 0)
            If h.SplitHand Then SPLIThandPLAYERdrawDECIDEafterHIT() Else PLAYERdrawDECIDEafterHIT()
            h.Decision = DECISION
            If DECISION = "DOUBLE" Then
                h.Bet *= 2
                h.Doubled = True
                Deal(h)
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
        If Not ShoeShuffled AndAlso L + 1 >= DECKS * 52 * DeckPenetration / 100 Then
            CARDShuffle()
            L = -1
            ShoeShuffled = True
        End If
        Label36.Visible = ShoeShuffled AndAlso CardSimulation = "Yes"
        ShoeShuffled = False
        Dim bet = BETHAND1
        Hands = New List(Of Hand) From {New Hand With {.Bet = bet}}
        Dealer = New Hand
        Deal(Hands(0)) : Deal(Dealer) : Deal(Hands(0)) : Deal(Dealer)
        VDCARDA = Dealer.Cards(0)
        Dim first = Hands(0), dealerBJ = Dealer.Cards.Count = 2 AndAlso Dealer.High() = 21
        Dim opening = FirstPlay(first)     'also sets the cards and counts INSURANCEbet reads
        Insurance = 0
        If VDCARDA = 1 AndAlso InsuranceAvail = "Yes" AndAlso Not first.Blackjack() Then
            INSURANCEbet()
            If InsurStrategy = "Yes" Then Insurance = bet / 2
        End If
        Dim peek = (DealerPeek = "WithAor10" AndAlso (VDCARDA = 1 OrElse VDCARDA = 10)) OrElse (DealerPeek = "WithAonly" AndAlso VDCARDA = 1)
        Dim early = Surrender = "Yes" AndAlso SurrenderEarly = "Yes" AndAlso Not first.Blackjack() AndAlso opening = "R"
        If early Then
            first.Surrendered = True
            first.Decision = "SURRENDER"
        End If
        If Not (peek AndAlso dealerBJ) AndAlso Not first.Blackjack() AndAlso Not early Then
            Dim i = 0
            Do While i < Hands.Count
                If Hands(i).Decision = "" Then PlayHand(Hands(i))
                i += 1
            Loop
        End If
        For Each h In Hands
            h.Busted = h.Low() > 21
        Next
        ' The dealer draws while a hand waits to be settled against the dealer's total.
        If Not dealerBJ AndAlso Hands.Exists(Function(h) Not h.Busted AndAlso Not h.Surrendered AndAlso Not h.Blackjack()) Then
            Do
                DCOUNT1 = Dealer.Low() : DCOUNT2 = Dealer.High()
                DEALERdrawDECISION()
                If ResultDealer = "DRAW" Then Deal(Dealer)
            Loop While ResultDealer = "DRAW"
        Else
            ResultDealer = If(dealerBJ, "BLACKJACK", "STAND")
            DCOUNT = Dealer.Total()
        End If

        ' Settlement of each hand.
        Dim net As Double = If(dealerBJ, 2 * Insurance, -Insurance)
        For Each h In Hands
            If h.Surrendered Then
                h.Net = -h.Bet / 2
            ElseIf h.Blackjack() Then
                h.Net = If(Not dealerBJ, h.Bet * BlackjackPay, If(BJTie = "PlayerWin", h.Bet * BlackjackPay, If(BJTie = "PlayerLoss", -h.Bet, 0)))
            ElseIf dealerBJ Then
                ' Without a peek the original bet is lost, or every bet on the full no-peek rule.
                h.Net = If(DealerPeek = "NoneLoseAllBetsOnBL", -h.Bet, If(h Is first, -bet, 0))
            ElseIf h.Busted Then
                h.Net = -h.Bet
            ElseIf ResultDealer = "BUST" OrElse h.Total() > DCOUNT Then
                h.Net = h.Bet
            ElseIf h.Total() < DCOUNT Then
                h.Net = -h.Bet
            Else
                h.Net = If(TiesLost = "Yes", -h.Bet, 0)
            End If
            net += h.Net
            BetTotal += h.Bet
            If h.Net > 0 Then WINNU += 1 Else If h.Net < 0 Then LOSSNU += 1 Else PUSHNU += 1
            If h.Doubled Then
                DOUBLENU += 1
                If h.Net > 0 Then DOUBLEWINNU += 1 Else If h.Net < 0 Then DOUBLELOSSNU += 1
            End If
            If h.Busted Then PlayerBustNumber += 1
            If h.Surrendered Then SurrenderNumber += 1
        Next
        BetTotal += Insurance

        ' The statistics of the round.
        HANDNU += 1
        WLAmountNet += net
        BALANCE += net
        If first.Blackjack() Then PlayerBJNumber += 1
        If dealerBJ Then DealerBJNumber += 1
        If ResultDealer = "BUST" Then DealerBustNumber += 1
        PlayerBJRun = If(first.Blackjack(), PlayerBJRun + 1, 0)
        DealerBJRun = If(dealerBJ, DealerBJRun + 1, 0)
        DealerBustRun = If(ResultDealer = "BUST", DealerBustRun + 1, 0)
        DealtHandBustRun = If(first.Busted, DealtHandBustRun + 1, 0)
        If net > 0 Then
            Gains += 1 : GainRun += 1 : LossRun = 0
        ElseIf net < 0 Then
            Losses += 1 : LossRun += 1 : GainRun = 0
        End If
        GainRunMax = Math.Max(GainRunMax, GainRun) : LossRunMax = Math.Max(LossRunMax, LossRun)
        PlayerBJRunMax = Math.Max(PlayerBJRunMax, PlayerBJRun) : DealerBJRunMax = Math.Max(DealerBJRunMax, DealerBJRun)
        DealerBustRunMax = Math.Max(DealerBustRunMax, DealerBustRun) : DealtHandBustRunMax = Math.Max(DealtHandBustRunMax, DealtHandBustRun)
        Dim settled = WINNU + LOSSNU + PUSHNU
        WINPERCENT = 100 * WINNU / settled
        DOUBLEWINPERCENT = If(DOUBLENU = 0, 0, 100 * DOUBLEWINNU / DOUBLENU)
        PLAYERBUSTPERCENT = 100 * PlayerBustNumber / settled
        DEALERBUSTPERCENT = 100 * DealerBustNumber / (HANDNU - 1)
        SURRENDERPERCENT = 100 * SurrenderNumber / settled
        InfoLab86.Text = Format(net, "###0.00")
        InfoLab86.ForeColor = If(net < 0, Color.Red, Color.Black)
        Chart2.Series("Series2").Points.AddXY(HANDNU - 1, BALANCE)
        NEXTbet(net)
    End Sub

    ''' <summary>
    ''' The bet of the next hand, by the calculated formulas (Form13) or the pre-set steps (Form6).
    ''' A hand with a 0.00 net result keeps the bet.
    ''' </summary>
    Sub NEXTbet(net As Double)
        Dim bet = BETHAND1
        Dim limitReached = BALANCE <= ReferenceBalance - LOSSLIMITINCR, goalReached = BALANCE >= ReferenceBalance + INCRGOAL
        If limitReached OrElse goalReached Then
            If limitReached Then LossLimitNumber += 1 Else ProfitGoalNumber += 1
            InfoLab66.Text = If(limitReached, "Loss limit reached", "")
            InfoLab64.Text = If(goalReached, "Profit goal reached", "")
            ReferenceBalance = BALANCE
            bet = If(limitReached, AfterLossLimitBet, AfterWinGoalBet)
            PresetPosition = 101
        ElseIf BetStrategyUsing = "Pre-Set" Then
            If net <> 0 Then PresetPosition = NEXTstep(PresetPosition, (net < 0) = (PrimaryProgression = "Loss"))
            bet = Val(Form6.Controls.Find("NumericUpDown" & PresetPosition, False)(0).Text)
        ElseIf net <> 0 Then
            Dim lossSide = net < 0
            Dim byBet = If(lossSide, Form13.RadioButton6.Checked, Form13.RadioButton8.Checked)
            Dim base = If(byBet, bet, Math.Abs(net))
            Dim mult = If(lossSide, LossPreWagerMult, WinPreWagerMult), add = If(lossSide, LossPreWagerAdd, WinPreWagerAdd)
            If If(lossSide, LossStrategy, WinStrategy).Contains("-") Then add = -add
            bet = If(mult = 0, add, base * mult + add)
            If RoundUp Then bet = Math.Ceiling(bet)
            If RoundDown Then bet = Math.Floor(bet)
            If lossSide AndAlso LossLimitNotExceed Then bet = Math.Min(bet, BALANCE - (ReferenceBalance - LOSSLIMITINCR))
            If Not lossSide AndAlso ProfitGoalNotExceed Then bet = Math.Min(bet, ReferenceBalance + INCRGOAL - BALANCE)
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
        Dim row = If(position < 110, position - 100, (position - 100) \ 10), col = If(position < 110, 0, position Mod 10)
        Dim target As Integer
        If primary Then
            If col = 9 Then Return 101
            target = 100 + 10 * row + col + 1
        ElseIf AfterWinLoss = "StartBet" OrElse row = 9 Then
            Return 101
        Else
            target = 101 + row
        End If
        If PreSetStrategyVis(target) <> "True" OrElse Form6.Controls.Find("NumericUpDown" & target, False)(0).Text = "To Start" Then Return 101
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
        InfoLab12.ForeColor = If(WLAmountNet < 0, Color.Red, Color.Black)
        InfoLab52.Text = Format(BALANCE, "###0.00")
        InfoLab52.ForeColor = If(BALANCE < STARTBAL, Color.Red, Color.Black)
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
        For n = 0 To Math.Min(Hands.Count, 4)
            Dim h = If(n = Math.Min(Hands.Count, 4), Dealer, Hands(n)), k = If(h Is Dealer, 4, n)
            For c = 0 To Math.Min(h.Cards.Count, 9) - 1
                cards(k)(c).Text = h.Names(c)
                cards(k)(c).Image = h.Images(c)
                cards(k)(c).Visible = True
            Next
            For Each lab In others(k)
                lab.Visible = True
            Next
            others(k)(4).Text = h.Low()
            others(k)(5).Text = h.High()
            If h Is Dealer Then
                InfoLab10.Text = If(Dealer.Cards.Count = 2 AndAlso Dealer.High() = 21, "Dealer Blackjack", "")
                InfoLab17.Text = If(ResultDealer = "BUST", "BUST", Dealer.Total().ToString)
                Label46.Visible = Insurance > 0
                InfoLab92.Visible = Label46.Visible
                Label45.Visible = Label46.Visible
                InfoLab93.Visible = Label46.Visible
                InfoLab92.Text = Format(Insurance, "###0.00")
                InfoLab93.Text = Format(If(Dealer.Blackjack(), 2 * Insurance, -Insurance), "###0.00")
            Else
                others(k)(2).Text = Format(h.Bet, "###0.00")
                others(k)(7).Text = If(h.Blackjack(), "BLACKJACK", If(h.Busted, "BUST", h.Decision))
                others(k)(9).Text = Format(h.Net, "###0.00")
            End If
        Next
    End Sub
End Class
