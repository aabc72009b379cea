Partial Module Module1_General
    'Dealt hand: counts and card values (Ace = 1, ten-value cards = 10)
    Public H1HARDCOUNT, H1HICOUNT, H1LOCOUNT, VH1CARD1, VH1CARD2, VDCARDA As Integer, InsurStrategy As String

    'Game rules
    Public MaxNumberSplits, NumOfDecksSelect, DeckPenetrateSelect As Integer, DeckPenetration, BlackjackPay As Double
    ''' <summary>
    ''' Each name takes the type after the next As, so all seven here are String.
    ''' SETplaySTRATEGYperRULES acts on InsuranceAvail, DoubleAfterSplit, DoubleOnSoft and
    ''' DoubleAfterDraw only when one equals the exact text "No"; any other value, Nothing included,
    ''' leaves the chart as given. InsuranceAvail "No" sets all 34 IP cells to "-". Each double rule
    ''' turns a D into H in the rows it names, or into S in the soft 18 and 19 rows.
    ''' </summary>
    Public InsuranceAvail, InsuranceAll, ResplitAces, DrawToSplitAces, DoubleAfterSplit, DoubleOnSoft, DoubleAfterDraw As String
    ''' <summary>
    ''' DblOnly1011 and DblOnly91011 are compared with "Yes", and when both are "Yes" the 9-11 rule
    ''' decides. With 10-11 alone, D leaves P8, P9, P44, PH8, PH9, SP8, SP9, SpPH8 and SpPH9; with
    ''' 9-11 it leaves only the hard-8 rows. Surrender "No" removes R from the hard and pair rows
    ''' that SETplaySTRATEGYperRULES lists. SurrenderOnAny "No" does this only in the PH and SpPH
    ''' rows, and SurrenderAfterSplit "No" only in the SP and SpPH rows.
    ''' </summary>
    Public DblOnly1011, DblOnly91011, DblAnyHard, TiesLost, Surrender, SurrenderEarly, SurrenderLate, SurrenderAfterSplit, SurrenderOnAny As String
    Public DealerPeek, BJTie As String
    Public BasicRule1, BasicRule2, BasicRule3, BasicRule4, BasicRule5, BasicRule6, BasicRule7, BasicRule8, BasicRule9, BasicRule10, BasicRule11, BasicRule12 As String

    'Files, forms and navigation
    Public BasicPlayStrategyFile, FILE_NAME, PlayStrategyCurrent, MessageResponse, ToSimulationFrom, ToStrategyPageFirstTime As String
    Public ResetSimulation, UserGuideOpened, Form6VisibilityChanged As String
    Public InitialStart, ShowForm6Sequence As Integer, NextFormLocation As Point

    'Simulation run
    Public SimulationCount, SimulationLimit, SimStopCount, HandCount, PresetPosition As Integer
    Public SimStop, SimComplete, CardSimulation, HandStepThru, NewHand, StopPoint, LimitReached As String

    'Counts and runs
    Public HANDNU, WINNU, LOSSNU, PUSHNU, SPLITNU, DOUBLENU, DOUBLEWINNU, DOUBLELOSSNU, Gains, Losses As Integer
    Public PlayerBJNumber, DealerBJNumber, PlayerBustNumber, DealerBustNumber, SurrenderNumber, LossLimitNumber, ProfitGoalNumber, BalGreaterBankrollCount As Integer
    Public GainRun, LossRun, GainRunMax, LossRunMax, PlayerBJRun, PlayerBJRunMax, PlayerBJNumberCurrent As Integer
    Public DealtHandBustRun, DealtHandBustRunMax, DealerBJRun, DealerBJRunMax, DealerBJNumberCurrent, DealerBustRun, DealerBustRunMax As Integer
    Public WINPERCENT, DOUBLEWINPERCENT, PLAYERBUSTPERCENT, DEALERBUSTPERCENT, SURRENDERPERCENT, BalGreaterBankrollPercent As Double

    'Money and bets
    Public BALANCE, STARTBAL, BankRoll, BETINITL, BETHAND1, MINBET, MAXBET, INCRGOAL, LOSSLIMITINCR, BetTotal, WLAmountNet As Double
    Public AfterLossLimitBet, AfterWinGoalBet, NextBetLessThanMin, NextBetGreaterThanMax As Double
    Public LossPreWagerMult, LossPreWagerAdd, WinPreWagerMult, WinPreWagerAdd As Double
    Public BetStrategyToUse, BetStrategyUsing, PrimaryProgression, InPrimaryProgression, AfterWinLoss, InAfterWinLoss, LossStrategy, WinStrategy As String
    Public PreSetStrategyBank, PreSetStrategyLossLimit, PreSetStrategyGoal, InPreSetStrategyBank, InPreSetStrategyLossLimit, InPreSetStrategyGoal As String

    'Calculated bets (Form13) and what it opened with
    Public Martingale, Paroli, DAlembert, OscarsGrind, UserSetUp, LossLimitNotExceed, ProfitGoalNotExceed, RoundUp, RoundDown As Boolean
    Public LossLimitNotExceedIn, ProfitGoalNotExceedIn, RoundUpIn, RoundDownIn, MartingaleIn, ParoliIn, DAlembertIn, OscarsGrindIn, UserSetUpIn As Boolean
    Public CalcBetAfterLossBaseOnInitialBetIn, CalcBetAfterLossBaseOnResultIn, CalcBetAfterGainBaseOnInitialBetIn, CalcBetAfterGainBaseOnResultIn As Boolean
    Public AddFactorLossIn, AddFactorWinIn, MultiplyFactorLossIn, MultiplyFactorWinIn, AddFactorLossResultIn, AddFactorWinResultIn As String
    Public MultiplyFactorLossResultIn, MultiplyFactorWinResultIn, MaximumBetIn, MinimumBetIn, MinimumBetIn1, StartingBetIn, LossLimitIn, ProfitGoalIn, BankrollIn As String
    Public AddOrSubtractLossIn, AddOrSubtractWinIn, AddOrSubtractLossResultIn, AddOrSubtractWinResultIn As String

    'Display strings
    Public HANDNUdisp, BETHAND1disp, BetTotaldisp, WINNUdisp, LOSSNUdisp, PUSHNUdisp, WLAmountNetdisp, WINPERCENTdisp, BALANCEdisp, SPLITNUdisp As String
    Public DOUBLENUdisp, DOUBLEWINPERCENTdisp, BankRolldisp, WinGoaldisp, LossLimitdisp, StartWagerdisp, MinimumBetdisp, MaximumBetdisp As String
    Public BlackjacksNumberDisp, PlayerBustPercentDisp, DealerBustPercentDisp, SurrenderPercentDisp, ProfitLossDisp As String
    Public GainRunMaxDisp, LossRunMaxDisp, PlayerBJRunMaxDisp, DealtHandBustRunMaxDisp, DealerBJRunMaxDisp, DealerBustRunMaxDisp As String

    'Strategy cells, Dealt hand (Module3): row + dealer up-card D2 ... D9, DT, DA
    Public P5D2, P5D3, P5D4, P5D5, P5D6, P5D7, P5D8, P5D9, P5DT, P5DA As String
    ''' <summary>
    ''' Every cell is a Public Shared field that the strategy code reaches by name through
    ''' GetType(Module1_General).GetField(row &amp; up-card). A name must therefore stay exactly the
    ''' row prefix plus D2 to D9, DT or DA, and the field must stay Public, because GetField without
    ''' binding flags finds only public fields. Row P&lt;t&gt; is filled from PlayStrategy(10 * (t -
    ''' 5)) plus the up-card's index, with D2 = 0 and DA = 9, so P6DT is PlayStrategy(18). Until
    ''' PLAYstrategyTOarray runs, the cells are Nothing, which VB's = treats as equal to "".
    ''' </summary>
    Public P6D2, P6D3, P6D4, P6D5, P6D6, P6D7, P6D8, P6D9, P6DT, P6DA As String
    Public P7D2, P7D3, P7D4, P7D5, P7D6, P7D7, P7D8, P7D9, P7DT, P7DA As String
    Public P8D2, P8D3, P8D4, P8D5, P8D6, P8D7, P8D8, P8D9, P8DT, P8DA As String
    ''' <summary>
    ''' P9, P10 and P11 are filled by the same loop, at PlayStrategy 40, 50 and 60. They are left
    ''' out of the surrender list, so an R there is kept when Surrender is "No". With 10-11 doubling
    ''' only, a D in P9 becomes H.
    ''' </summary>
    Public P9D2, P9D3, P9D4, P9D5, P9D6, P9D7, P9D8, P9D9, P9DT, P9DA As String
    Public P10D2, P10D3, P10D4, P10D5, P10D6, P10D7, P10D8, P10D9, P10DT, P10DA As String
    Public P11D2, P11D3, P11D4, P11D5, P11D6, P11D7, P11D8, P11D9, P11DT, P11DA As String
    Public P12D2, P12D3, P12D4, P12D5, P12D6, P12D7, P12D8, P12D9, P12DT, P12DA As String
    Public P13D2, P13D3, P13D4, P13D5, P13D6, P13D7, P13D8, P13D9, P13DT, P13DA As String
    Public P14D2, P14D3, P14D4, P14D5, P14D6, P14D7, P14D8, P14D9, P14DT, P14DA As String
    Public P15D2, P15D3, P15D4, P15D5, P15D6, P15D7, P15D8, P15D9, P15DT, P15DA As String
    ''' <summary>
    ''' A forbidden R takes the play of the nearest lower up-card in its row. FORBIDplay rewrites
    ''' the row from D2 upward, so a lower cell has already been replaced before a higher one looks
    ''' at it. For example, with P16 set to H against D8 and R against D9, DT and DA: D9 finds H at
    ''' D8, then DT finds the new H at D9, and DA finds H at DT. An R against D2 has nothing lower
    ''' and becomes H.
    ''' </summary>
    Public P16D2, P16D3, P16D4, P16D5, P16D6, P16D7, P16D8, P16D9, P16DT, P16DA As String
    Public P17D2, P17D3, P17D4, P17D5, P17D6, P17D7, P17D8, P17D9, P17DT, P17DA As String
    ''' <summary>
    ''' The soft rows A2 to A8 start at PlayStrategy(150) and are ten apart, so PA5DA is 150 + 30 +
    ''' 9 = 189. DoubleOnSoft "No" replaces any D in them, and no rule touches an R here.
    ''' </summary>
    Public PA2D2, PA2D3, PA2D4, PA2D5, PA2D6, PA2D7, PA2D8, PA2D9, PA2DT, PA2DA As String
    Public PA3D2, PA3D3, PA3D4, PA3D5, PA3D6, PA3D7, PA3D8, PA3D9, PA3DT, PA3DA As String
    Public PA4D2, PA4D3, PA4D4, PA4D5, PA4D6, PA4D7, PA4D8, PA4D9, PA4DT, PA4DA As String
    Public PA5D2, PA5D3, PA5D4, PA5D5, PA5D6, PA5D7, PA5D8, PA5D9, PA5DT, PA5DA As String
    Public PA6D2, PA6D3, PA6D4, PA6D5, PA6D6, PA6D7, PA6D8, PA6D9, PA6DT, PA6DA As String
    ''' <summary>
    ''' PA7 and PA8 are in StandRows, so a D that the rules forbid becomes S here instead of H.
    ''' </summary>
    Public PA7D2, PA7D3, PA7D4, PA7D5, PA7D6, PA7D7, PA7D8, PA7D9, PA7DT, PA7DA As String
    Public PA8D2, PA8D3, PA8D4, PA8D5, PA8D6, PA8D7, PA8D8, PA8D9, PA8DT, PA8DA As String
    ''' <summary>
    ''' Pair row i of PairRows starts at PlayStrategy(240 + 10 * i), so P22 starts at 240 and PAA at
    ''' 330. When MaxNumberSplits is 0, a P in a pair row is replaced: P22 and PAA become H, PTT
    ''' becomes S, and the others take PlayStrategy(sameTotal(i) + up-card index). For example,
    ''' P33D5 takes PlayStrategy(10 + 3), which is the P6D5 entry.
    ''' </summary>
    Public P22D2, P22D3, P22D4, P22D5, P22D6, P22D7, P22D8, P22D9, P22DT, P22DA As String
    Public P33D2, P33D3, P33D4, P33D5, P33D6, P33D7, P33D8, P33D9, P33DT, P33DA As String
    Public P44D2, P44D3, P44D4, P44D5, P44D6, P44D7, P44D8, P44D9, P44DT, P44DA As String
    ''' <summary>
    ''' P55, P99, PTT and PAA appear in no FORBIDplay list, so a D or R in these rows stays under
    ''' every rule.
    ''' </summary>
    Public P55D2, P55D3, P55D4, P55D5, P55D6, P55D7, P55D8, P55D9, P55DT, P55DA As String
    Public P66D2, P66D3, P66D4, P66D5, P66D6, P66D7, P66D8, P66D9, P66DT, P66DA As String
    Public P77D2, P77D3, P77D4, P77D5, P77D6, P77D7, P77D8, P77D9, P77DT, P77DA As String
    Public P88D2, P88D3, P88D4, P88D5, P88D6, P88D7, P88D8, P88D9, P88DT, P88DA As String
    Public P99D2, P99D3, P99D4, P99D5, P99D6, P99D7, P99D8, P99D9, P99DT, P99DA As String
    Public PTTD2, PTTD3, PTTD4, PTTD5, PTTD6, PTTD7, PTTD8, PTTD9, PTTDT, PTTDA As String
    Public PAAD2, PAAD3, PAAD4, PAAD5, PAAD6, PAAD7, PAAD8, PAAD9, PAADT, PAADA As String
    'Strategy cells, After hit (Module4): row + dealer up-card D2 ... D9, DT, DA
    Public PH6D2, PH6D3, PH6D4, PH6D5, PH6D6, PH6D7, PH6D8, PH6D9, PH6DT, PH6DA As String
    ''' <summary>
    ''' The after-hit rows PH6 to PH17 come from PlayStrategy(340 + 10 * (t - 6)), so PH12DT is 340
    ''' + 60 + 8 = 408. The rows for 6 to 8 and 12 to 17 lose R when Surrender or SurrenderOnAny is
    ''' "No". PH8 to PH11 lose D when DoubleAfterDraw is "No", while PH6, PH7 and PH12 upward keep a
    ''' D under that rule.
    ''' </summary>
    Public PH7D2, PH7D3, PH7D4, PH7D5, PH7D6, PH7D7, PH7D8, PH7D9, PH7DT, PH7DA As String
    Public PH8D2, PH8D3, PH8D4, PH8D5, PH8D6, PH8D7, PH8D8, PH8D9, PH8DT, PH8DA As String
    Public PH9D2, PH9D3, PH9D4, PH9D5, PH9D6, PH9D7, PH9D8, PH9D9, PH9DT, PH9DA As String
    Public PH10D2, PH10D3, PH10D4, PH10D5, PH10D6, PH10D7, PH10D8, PH10D9, PH10DT, PH10DA As String
    Public PH11D2, PH11D3, PH11D4, PH11D5, PH11D6, PH11D7, PH11D8, PH11D9, PH11DT, PH11DA As String
    Public PH12D2, PH12D3, PH12D4, PH12D5, PH12D6, PH12D7, PH12D8, PH12D9, PH12DT, PH12DA As String
    Public PH13D2, PH13D3, PH13D4, PH13D5, PH13D6, PH13D7, PH13D8, PH13D9, PH13DT, PH13DA As String
    Public PH14D2, PH14D3, PH14D4, PH14D5, PH14D6, PH14D7, PH14D8, PH14D9, PH14DT, PH14DA As String
    Public PH15D2, PH15D3, PH15D4, PH15D5, PH15D6, PH15D7, PH15D8, PH15D9, PH15DT, PH15DA As String
    Public PH16D2, PH16D3, PH16D4, PH16D5, PH16D6, PH16D7, PH16D8, PH16D9, PH16DT, PH16DA As String
    Public PH17D2, PH17D3, PH17D4, PH17D5, PH17D6, PH17D7, PH17D8, PH17D9, PH17DT, PH17DA As String
    ''' <summary>
    ''' The soft after-hit rows PS13 to PS19 come from PlayStrategy(500 + 10 * (t - 13)). Any D in
    ''' them goes when DoubleOnSoft or DoubleAfterDraw is "No": it becomes S in PS18 and PS19 and H
    ''' in the others.
    ''' </summary>
    Public PS13D2, PS13D3, PS13D4, PS13D5, PS13D6, PS13D7, PS13D8, PS13D9, PS13DT, PS13DA As String
    Public PS14D2, PS14D3, PS14D4, PS14D5, PS14D6, PS14D7, PS14D8, PS14D9, PS14DT, PS14DA As String
    Public PS15D2, PS15D3, PS15D4, PS15D5, PS15D6, PS15D7, PS15D8, PS15D9, PS15DT, PS15DA As String
    Public PS16D2, PS16D3, PS16D4, PS16D5, PS16D6, PS16D7, PS16D8, PS16D9, PS16DT, PS16DA As String
    Public PS17D2, PS17D3, PS17D4, PS17D5, PS17D6, PS17D7, PS17D8, PS17D9, PS17DT, PS17DA As String
    Public PS18D2, PS18D3, PS18D4, PS18D5, PS18D6, PS18D7, PS18D8, PS18D9, PS18DT, PS18DA As String
    Public PS19D2, PS19D3, PS19D4, PS19D5, PS19D6, PS19D7, PS19D8, PS19D9, PS19DT, PS19DA As String
    'Strategy cells, Split hand (Module5): row + dealer up-card D2 ... D9, DT, DA
    Public SP4D2, SP4D3, SP4D4, SP4D5, SP4D6, SP4D7, SP4D8, SP4D9, SP4DT, SP4DA As String
    ''' <summary>
    ''' The split rows SP4 to SP17 start at PlayStrategy(590 + 10 * (t - 4)), so SP10DA is 590 + 60
    ''' + 9 = 659. SP8 to SP11 lose D when DoubleAfterSplit is "No". SP4 to SP8 and SP12 to SP17
    ''' lose R when Surrender or SurrenderAfterSplit is "No".
    ''' </summary>
    Public SP5D2, SP5D3, SP5D4, SP5D5, SP5D6, SP5D7, SP5D8, SP5D9, SP5DT, SP5DA As String
    Public SP6D2, SP6D3, SP6D4, SP6D5, SP6D6, SP6D7, SP6D8, SP6D9, SP6DT, SP6DA As String
    Public SP7D2, SP7D3, SP7D4, SP7D5, SP7D6, SP7D7, SP7D8, SP7D9, SP7DT, SP7DA As String
    Public SP8D2, SP8D3, SP8D4, SP8D5, SP8D6, SP8D7, SP8D8, SP8D9, SP8DT, SP8DA As String
    Public SP9D2, SP9D3, SP9D4, SP9D5, SP9D6, SP9D7, SP9D8, SP9D9, SP9DT, SP9DA As String
    Public SP10D2, SP10D3, SP10D4, SP10D5, SP10D6, SP10D7, SP10D8, SP10D9, SP10DT, SP10DA As String
    Public SP11D2, SP11D3, SP11D4, SP11D5, SP11D6, SP11D7, SP11D8, SP11D9, SP11DT, SP11DA As String
    Public SP12D2, SP12D3, SP12D4, SP12D5, SP12D6, SP12D7, SP12D8, SP12D9, SP12DT, SP12DA As String
    Public SP13D2, SP13D3, SP13D4, SP13D5, SP13D6, SP13D7, SP13D8, SP13D9, SP13DT, SP13DA As String
    Public SP14D2, SP14D3, SP14D4, SP14D5, SP14D6, SP14D7, SP14D8, SP14D9, SP14DT, SP14DA As String
    Public SP15D2, SP15D3, SP15D4, SP15D5, SP15D6, SP15D7, SP15D8, SP15D9, SP15DT, SP15DA As String
    Public SP16D2, SP16D3, SP16D4, SP16D5, SP16D6, SP16D7, SP16D8, SP16D9, SP16DT, SP16DA As String
    Public SP17D2, SP17D3, SP17D4, SP17D5, SP17D6, SP17D7, SP17D8, SP17D9, SP17DT, SP17DA As String
    ''' <summary>
    ''' SPA2 to SPA8 are filled from PlayStrategy(770 + 10 * (t - 2)), just after SPAA's row at 760,
    ''' even though SPAA is declared below them. A forbidden D becomes S in SPA7 and SPA8 and H in
    ''' the rest.
    ''' </summary>
    Public SPA2D2, SPA2D3, SPA2D4, SPA2D5, SPA2D6, SPA2D7, SPA2D8, SPA2D9, SPA2DT, SPA2DA As String
    Public SPA3D2, SPA3D3, SPA3D4, SPA3D5, SPA3D6, SPA3D7, SPA3D8, SPA3D9, SPA3DT, SPA3DA As String
    Public SPA4D2, SPA4D3, SPA4D4, SPA4D5, SPA4D6, SPA4D7, SPA4D8, SPA4D9, SPA4DT, SPA4DA As String
    Public SPA5D2, SPA5D3, SPA5D4, SPA5D5, SPA5D6, SPA5D7, SPA5D8, SPA5D9, SPA5DT, SPA5DA As String
    Public SPA6D2, SPA6D3, SPA6D4, SPA6D5, SPA6D6, SPA6D7, SPA6D8, SPA6D9, SPA6DT, SPA6DA As String
    Public SPA7D2, SPA7D3, SPA7D4, SPA7D5, SPA7D6, SPA7D7, SPA7D8, SPA7D9, SPA7DT, SPA7DA As String
    Public SPA8D2, SPA8D3, SPA8D4, SPA8D5, SPA8D6, SPA8D7, SPA8D8, SPA8D9, SPA8DT, SPA8DA As String
    ''' <summary>
    ''' SPAA is filled from the fixed block PlayStrategy(760) to (769), and no rule in
    ''' SETplaySTRATEGYperRULES rewrites it.
    ''' </summary>
    Public SPAAD2, SPAAD3, SPAAD4, SPAAD5, SPAAD6, SPAAD7, SPAAD8, SPAAD9, SPAADT, SPAADA As String
    'Strategy cells, Split hand after hit (Module9): row + dealer up-card D2 ... D9, DT, DA
    Public SpPH6D2, SpPH6D3, SpPH6D4, SpPH6D5, SpPH6D6, SpPH6D7, SpPH6D8, SpPH6D9, SpPH6DT, SpPH6DA As String
    ''' <summary>
    ''' The split-hand after-hit rows follow the PH layout at PlayStrategy(860 + 10 * (t - 6)), so
    ''' SpPH17DA is 860 + 110 + 9 = 979. They appear in every surrender list. For totals 8 to 11
    ''' they appear in both the DoubleAfterDraw and DoubleAfterSplit lists, so either rule set to
    ''' "No" removes their D.
    ''' </summary>
    Public SpPH7D2, SpPH7D3, SpPH7D4, SpPH7D5, SpPH7D6, SpPH7D7, SpPH7D8, SpPH7D9, SpPH7DT, SpPH7DA As String
    Public SpPH8D2, SpPH8D3, SpPH8D4, SpPH8D5, SpPH8D6, SpPH8D7, SpPH8D8, SpPH8D9, SpPH8DT, SpPH8DA As String
    Public SpPH9D2, SpPH9D3, SpPH9D4, SpPH9D5, SpPH9D6, SpPH9D7, SpPH9D8, SpPH9D9, SpPH9DT, SpPH9DA As String
    Public SpPH10D2, SpPH10D3, SpPH10D4, SpPH10D5, SpPH10D6, SpPH10D7, SpPH10D8, SpPH10D9, SpPH10DT, SpPH10DA As String
    Public SpPH11D2, SpPH11D3, SpPH11D4, SpPH11D5, SpPH11D6, SpPH11D7, SpPH11D8, SpPH11D9, SpPH11DT, SpPH11DA As String
    Public SpPH12D2, SpPH12D3, SpPH12D4, SpPH12D5, SpPH12D6, SpPH12D7, SpPH12D8, SpPH12D9, SpPH12DT, SpPH12DA As String
    Public SpPH13D2, SpPH13D3, SpPH13D4, SpPH13D5, SpPH13D6, SpPH13D7, SpPH13D8, SpPH13D9, SpPH13DT, SpPH13DA As String
    Public SpPH14D2, SpPH14D3, SpPH14D4, SpPH14D5, SpPH14D6, SpPH14D7, SpPH14D8, SpPH14D9, SpPH14DT, SpPH14DA As String
    Public SpPH15D2, SpPH15D3, SpPH15D4, SpPH15D5, SpPH15D6, SpPH15D7, SpPH15D8, SpPH15D9, SpPH15DT, SpPH15DA As String
    Public SpPH16D2, SpPH16D3, SpPH16D4, SpPH16D5, SpPH16D6, SpPH16D7, SpPH16D8, SpPH16D9, SpPH16DT, SpPH16DA As String
    Public SpPH17D2, SpPH17D3, SpPH17D4, SpPH17D5, SpPH17D6, SpPH17D7, SpPH17D8, SpPH17D9, SpPH17DT, SpPH17DA As String
    ''' <summary>
    ''' SpPS13 to SpPS19 start at PlayStrategy(1020 + 10 * (t - 13)), so SpPS19D2 is 1080. A D here
    ''' goes if any one of DoubleOnSoft, DoubleAfterDraw or DoubleAfterSplit is "No", and it becomes
    ''' S in SpPS18 and SpPS19.
    ''' </summary>
    Public SpPS13D2, SpPS13D3, SpPS13D4, SpPS13D5, SpPS13D6, SpPS13D7, SpPS13D8, SpPS13D9, SpPS13DT, SpPS13DA As String
    Public SpPS14D2, SpPS14D3, SpPS14D4, SpPS14D5, SpPS14D6, SpPS14D7, SpPS14D8, SpPS14D9, SpPS14DT, SpPS14DA As String
    Public SpPS15D2, SpPS15D3, SpPS15D4, SpPS15D5, SpPS15D6, SpPS15D7, SpPS15D8, SpPS15D9, SpPS15DT, SpPS15DA As String
    Public SpPS16D2, SpPS16D3, SpPS16D4, SpPS16D5, SpPS16D6, SpPS16D7, SpPS16D8, SpPS16D9, SpPS16DT, SpPS16DA As String
    Public SpPS17D2, SpPS17D3, SpPS17D4, SpPS17D5, SpPS17D6, SpPS17D7, SpPS17D8, SpPS17D9, SpPS17DT, SpPS17DA As String
    Public SpPS18D2, SpPS18D3, SpPS18D4, SpPS18D5, SpPS18D6, SpPS18D7, SpPS18D8, SpPS18D9, SpPS18DT, SpPS18DA As String
    Public SpPS19D2, SpPS19D3, SpPS19D4, SpPS19D5, SpPS19D6, SpPS19D7, SpPS19D8, SpPS19D9, SpPS19DT, SpPS19DA As String
    'Insurance cells against a dealer ace, in the dealt chart's row order (PlayStrategy(1110 ... 1143))
    Public IP5DA, IP6DA, IP7DA, IP8DA, IP9DA, IP10DA, IP11DA, IP12DA, IP13DA, IP14DA, IP15DA, IP16DA As String
    ''' <summary>
    ''' INSURANCEcells builds these names in their declaration order, and the k-th name takes
    ''' PlayStrategy(1110 + k): IP5DA is 1110, IPA2DA is 1125, IPATDA is 1133 and IPAADA is 1143.
    ''' Renaming one breaks that lookup by name. When InsuranceAvail is "No", all 34 are set to "-".
    ''' </summary>
    Public IP17DA, IP18DA, IP19DA, IPA2DA, IPA3DA, IPA4DA, IPA5DA, IPA6DA, IPA7DA, IPA8DA, IPA9DA, IPATDA As String
    Public IP22DA, IP33DA, IP44DA, IP55DA, IP66DA, IP77DA, IP88DA, IP99DA, IPTTDA, IPAADA As String
End Module
