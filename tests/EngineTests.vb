<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The play engine: the dealer and player deciders, the shoe and the strategy modules, called as
' the simulation calls them (shared module state set first, the answer read afterwards).
Public Class EngineTests

    <Fact>
    Public Sub DealerDrawsOrStandsBySoft17RuleAndBusts()
        ' The assembly runs these tests one at a time, since every case writes the same shared
        ' module fields. The two dealer counts differ by 10 when an ace counts as 11: 7 and 17 is
        ' a soft 17, which stands when the dealer stands on soft 17, and DCOUNT reports 17.
        Module1_General.DealerStand17 = "Yes"
        Module1_General.DCOUNT1 = 7 : Module1_General.DCOUNT2 = 17
        Module1_General.DEALERdrawDECISION()
        Assert.Equal("STAND", Module1_General.ResultDealer)
        Assert.Equal(17, Module1_General.DCOUNT)

        Module1_General.DealerStand17 = "No"
        ' The same soft 17 draws under DealerStand17 = "No".
        Module1_General.DEALERdrawDECISION()
        Assert.Equal("DRAW", Module1_General.ResultDealer)

        ' A hard 17 that holds an ace stands even when the dealer hits soft 17.
        Module1_General.DCOUNT1 = 17 : Module1_General.DCOUNT2 = 27
        Module1_General.DEALERdrawDECISION()
        Assert.Equal("STAND", Module1_General.ResultDealer)
        Assert.Equal(17, Module1_General.DCOUNT)

        Module1_General.DCOUNT1 = 23 : Module1_General.DCOUNT2 = 23
        Module1_General.DEALERdrawDECISION()
        ' Both counts are 23, which leaves no total of 21 or under, so the dealer busts.
        Assert.Equal("BUST", Module1_General.ResultDealer)
    End Sub

    ''' <summary>
    ''' SetHand fills the hand fields the deciders read. The hard count is set only when both counts
    ''' are equal, and 0 stands for a fifth or sixth card not dealt. DECISION is cleared and DDHANDX
    ''' starts at 1, so a double shows as 2.
    ''' </summary>
    Private Shared Sub SetHand(lo As Integer, hi As Integer, card5 As Integer, card6 As Integer)
        Module1_General.HXLOCOUNT = lo : Module1_General.HXHICOUNT = hi
        If lo = hi Then Module1_General.HXHARDCOUNT = lo
        Module1_General.VHXCARD5 = card5 : Module1_General.VHXCARD6 = card6
        Module1_General.DECISION = "" : Module1_General.DDHANDX = 1
    End Sub

    <Fact>
    Public Sub PlayerAfterHitFollowsFiveAndSixCardRules()
        ' VDCARDA selects the dealer column in the cell names; 10 reads the cells ending in DT,
        ' such as PH15DT here.
        Module1_General.VDCARDA = 10
        Module1_General.PH15DT = "H"
        Module1_General.FiveCard21 = "Yes" : Module1_General.SixCard20 = "No"
        SetHand(15, 15, 2, 3)
        ' The hand has a fifth and a sixth card. With only the five-card rule on, the cell's H
        ' gives HIT.
        Module1_General.PLAYERdrawDECIDEafterHIT()
        Assert.Equal("HIT", Module1_General.DECISION)

        Module1_General.SixCard20 = "Yes"
        SetHand(15, 15, 2, 3)
        Module1_General.PLAYERdrawDECIDEafterHIT()
        ' Turning SixCard20 on makes the same six-card hand stand at its 15 instead of following
        ' the cell.
        Assert.Equal("STAND", Module1_General.DECISION)
        Assert.Equal(15, Module1_General.HXSTANDCOUNT)

        ' Five cards making a soft 21 stand at 21.
        SetHand(11, 21, 2, 0)
        Module1_General.PLAYERdrawDECIDEafterHIT()
        Assert.Equal("STAND", Module1_General.DECISION)
        Assert.Equal(21, Module1_General.HXSTANDCOUNT)
        ' Both flags are set back to "No" so later cases start with neither card rule.
        Module1_General.FiveCard21 = "No" : Module1_General.SixCard20 = "No"
    End Sub

    <Fact>
    Public Sub PlayerAfterHitTurnsSoftToHardAndBusts()
        Module1_General.FiveCard21 = "No" : Module1_General.SixCard20 = "No"
        Module1_General.VDCARDA = 7
        Module1_General.PH13D7 = "S"
        SetHand(13, 23, 0, 0)
        Module1_General.PLAYERdrawDECIDEafterHIT()
        ' The high count of 23 is over 21, so the hand is scored hard at its low count of 13, and
        ' the PH13D7 cell's S gives STAND at 13.
        Assert.Equal(13, Module1_General.HXHARDCOUNT)
        Assert.Equal("STAND", Module1_General.DECISION)
        Assert.Equal(13, Module1_General.HXSTANDCOUNT)

        SetHand(24, 24, 0, 0)
        Module1_General.PLAYERdrawDECIDEafterHIT()
        Assert.Equal("BUST", Module1_General.DECISION)
    End Sub

    <Fact>
    Public Sub PlayerAfterHitTurnsCellLettersIntoDecisions()
        Module1_General.FiveCard21 = "No" : Module1_General.SixCard20 = "No"
        Module1_General.VDCARDA = 6
        Module1_General.PH10D6 = "D"
        SetHand(10, 10, 0, 0)
        Module1_General.PLAYERdrawDECIDEafterHIT()
        Assert.Equal("DOUBLE", Module1_General.DECISION)
        ' The D cell becomes DOUBLE and raises DDHANDX from the 1 that SetHand left to 2.
        Assert.Equal(2, Module1_General.DDHANDX)

        Module1_General.VDCARDA = 10
        Module1_General.PH16DT = "R"
        SetHand(16, 16, 0, 0)
        Module1_General.PLAYERdrawDECIDEafterHIT()
        Assert.Equal("SURRENDER", Module1_General.DECISION)

        Module1_General.VDCARDA = 3
        ' A low count of 8 and a high count of 18 form a soft 18, so the PS18D3 cell decides.
        Module1_General.PS18D3 = "D"
        SetHand(8, 18, 0, 0)
        Module1_General.PLAYERdrawDECIDEafterHIT()
        Assert.Equal("DOUBLE", Module1_General.DECISION)

        ' The split-hand decider reads the split-after-hit cells.
        Module1_General.VDCARDA = 10
        Module1_General.SpPH16DT = "S"
        SetHand(16, 16, 0, 0)
        ' The split-hand decider reads SpPH16DT and turns its S into STAND and its R into
        ' SURRENDER.
        Module1_General.SPLIThandPLAYERdrawDECIDEafterHIT()
        Assert.Equal("STAND", Module1_General.DECISION)
        Module1_General.SpPH16DT = "R"
        SetHand(16, 16, 0, 0)
        Module1_General.SPLIThandPLAYERdrawDECIDEafterHIT()
        Assert.Equal("SURRENDER", Module1_General.DECISION)
    End Sub

    <Fact>
    Public Sub ShuffleUsesEveryShoePositionOnce()
        Module1_General.DECKS = 6
        Module1_General.CARDShuffle()
        ' Six decks give 312 cards. The array is sized 0 to 312 so that the highest position, 312,
        ' can be marked directly.
        Dim seen(312) As Boolean
        For i = 0 To 311
            Dim p = Module1_General.CardRankShuffled(i)
            ' Each of the 312 slots must hold a position from 1 to 312 not seen before. With 312
            ' slots, that means every position appears exactly once.
            Assert.InRange(p, 1, 312)
            Assert.False(seen(p))
            seen(p) = True
        Next
    End Sub

    <Fact>
    Public Sub CardDrawGivesRankSuitAndValue()
        Module1_General.DECKS = 6
        Module1_General.CardRankShuffled(0) = 30   'a two of clubs
        Module1_General.CardRankShuffled(1) = 312  'a king of hearts
        Module1_General.CardRankShuffled(2) = 19   'an ace of hearts
        ' CardDraw advances L before reading, so starting at -1 the first draw takes slot 0.
        Module1_General.L = -1
        Module1_General.CardDraw()
        Assert.Equal(0, Module1_General.L)
        Assert.Equal(2, Module1_General.CARDNUM)
        Assert.Equal(1, Module1_General.CARDSUIT)
        Assert.Equal(2, Module1_General.VCARD)
        ' Each later draw moves to the next slot: 312 gives rank 13, suit 4 and value 10, and 19
        ' gives value 1 with suit 4.
        Module1_General.CardDraw()
        Assert.Equal(13, Module1_General.CARDNUM)
        Assert.Equal(4, Module1_General.CARDSUIT)
        Assert.Equal(10, Module1_General.VCARD)
        Module1_General.CardDraw()
        Assert.Equal(1, Module1_General.VCARD)
        Assert.Equal(4, Module1_General.CARDSUIT)
        Assert.NotNull(Module1_General.CardName)
    End Sub

    <Fact>
    Public Sub SplitHandSubReadsItsCell()
        Module1_General.HXHARDCOUNT = 11 : Module1_General.VDCARDA = 1
        Module1_General.SP11DA = "D"
        ' Hard 11 against an ace reads SP11DA and copies its letter into STRATEGY.
        Module5_Strategy_Split_Hand.HITorDDorSURhard891011splithand()
        Assert.Equal("D", Module1_General.STRATEGY)
    End Sub

    <Fact>
    Public Sub SplitHandAfterHitSubReadsItsCell()
        Module1_General.HXHICOUNT = 14 : Module1_General.VDCARDA = 5
        Module1_General.SpPS14D5 = "D"
        Module9_Strategy_Split_Hand_After_Hit.SPLIThandHITorDDsoft13141516afterHIT()
        Assert.Equal("D", Module1_General.STRATEGY)
        Module1_General.SpPS14D5 = "H"
        ' Changing the cell changes the answer, so the sub reads the cell again on each call.
        Module9_Strategy_Split_Hand_After_Hit.SPLIThandHITorDDsoft13141516afterHIT()
        Assert.Equal("H", Module1_General.STRATEGY)
    End Sub

    <Fact>
    Public Sub InsuranceFollowsPairSoftAndHardCells()
        Module1_General.IPA7DA = "I"
        Module1_General.VH1CARD1 = 7 : Module1_General.VH1CARD2 = 1
        Module1_General.H1LOCOUNT = 8 : Module1_General.H1HICOUNT = 18
        Module3_Strategy_Dealt_Hand.INSURANCEbet()
        Assert.Equal("Yes", Module1_General.InsurStrategy)

        ' 5-5 not marked itself still takes the hard 10 cell.
        Module1_General.IP55DA = "-" : Module1_General.IP10DA = "I"
        Module1_General.VH1CARD1 = 5 : Module1_General.VH1CARD2 = 5
        Module1_General.H1LOCOUNT = 10 : Module1_General.H1HICOUNT = 10
        Module3_Strategy_Dealt_Hand.INSURANCEbet()
        Assert.Equal("Yes", Module1_General.InsurStrategy)
        Module1_General.IP10DA = "-"
        Module3_Strategy_Dealt_Hand.INSURANCEbet()
        ' With both the pair cell and the hard 10 cell at "-", insurance is No. IPA7DA is set back
        ' afterwards for the cases that follow.
        Assert.Equal("No", Module1_General.InsurStrategy)
        Module1_General.IPA7DA = "-"
    End Sub
End Class
