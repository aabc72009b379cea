' Holds the shared shoe state for a card game, the two routines that shuffle and deal from it, and
' module-wide string and color arrays for strategy tables and line and arrow display. CARDShuffle
' fills CardRankShuffled with a random ordering of the ranks 1 to DECKS*52, so DECKS must be set
' before it runs. CardDraw then advances the shared position L and decodes the rank stored there
' into a card number, suit, picture and counting value. The routines take no parameters and return
' nothing; they work only through these Public fields, so callers read CARDNUM, CARDSUIT,
' CardName, VCARD and the string forms after each CardDraw call. CARDShuffle never touches L, so
' the caller sets the deal position before drawing.
Partial Module Module1_General
    ''' <summary>
    ''' Scratch slot per position, holding the candidate rank for position X before it is checked
    ''' against earlier positions; upper bound 420 gives 421 slots, which covers 8 decks (416
    ''' cards).
    ''' </summary>
    Public CardRankShuffling(420) As Integer
    ''' <summary>
    ''' Final shuffled order: after CARDShuffle, entries 0 to DECKS*52-1 hold each rank from 1 to
    ''' DECKS*52 exactly once, and CardDraw reads the entry at index L.
    ''' </summary>
    Public CardRankShuffled(420) As Integer
    Public CARDRANK As Integer
    ''' <summary>
    ''' Deal position in CardRankShuffled; CardDraw increments it before reading, so between calls
    ''' it is the index of the card most recently dealt.
    ''' </summary>
    Public L As Integer
    ''' <summary>
    ''' Picture of the most recently drawn card, taken from the project resources.
    ''' </summary>
    Public CardName As Image
    ''' <summary>
    ''' CARDVAL, CARD and SUIT are string forms of the last card's number, rank and suit; Str puts a
    ''' leading space before positive numbers, so Str(5) gives " 5".
    ''' </summary>
    Public CARDVAL As String
    Public CARD As String
    Public SUIT As String
    ''' <summary>
    ''' Number of decks in the shoe; the shuffle size DECKS*52 and every band in CardDraw scale with
    ''' it, and because it is Double the loop limit and Case bounds are computed as floating values.
    ''' </summary>
    Public DECKS As Double
    ''' <summary>
    ''' Suit (1 to 4) and card number (1 to 13) decoded for each dealt position, written by CardDraw
    ''' at index L.
    ''' </summary>
    Public CardSuitShuffled(420) As Integer
    Public CardNumShuffled(420) As Integer
    Public CARDSUIT As Integer
    Public CARDNUM As Integer
    ''' <summary>
    ''' Counting value of the last card: 1 to 9 as drawn, 10 for tens and for 11, 12 and 13.
    ''' </summary>
    Public VCARD As Integer

    ''' <summary>
    ''' String tables for lines, arrows and preset strategy entries; CARDShuffle and CardDraw
    ''' neither read nor write them.
    ''' </summary>
    Public LineLossHorizVis(10) As String
    Public LineLossHorizEnd(10) As String
    Public ArrowRedLeftVis(10) As String
    Public LineLossDownVis(900) As String
    Public LineHorizontalRed(10) As String
    Public ArrowRedAtSides(20) As String
    Public LineVerticalToStart(20) As String
    Public LineDownVis(200) As String
    Public ArrowRedUpVis(200) As String
    Public ArrowBlackRightVis(200) As String
    Public PreSetStrategy(200) As String
    Public PreSetStrategyVis(200) As String
    Public LineHorizontalRedStartX(10) As String
    Public LineHorizontalRedStartY(10) As String
    Public LineHorizontalRedEndX(10) As String

    Public PreSetStrategyColor(200) As Color

    ''' <summary>
    ''' The In-prefixed arrays repeat the names and upper bounds of the arrays above.
    ''' </summary>
    Public InLineHorizontalRedStartX(10) As String
    Public InLineHorizontalRedStartY(10) As String
    Public InLineHorizontalRedEndX(10) As String

    Public InLineHorizontalRed(10) As String
    Public InArrowRedAtSides(20) As String
    Public InLineVerticalToStart(20) As String
    Public InLineDownVis(200) As String
    Public InArrowRedUpVis(200) As String
    Public InArrowBlackRightVis(200) As String
    Public InPreSetStrategy(200) As String
    Public InPreSetStrategyVis(200) As String
    Public InPreSetStrategyColor(200) As Color

    ''' <summary>
    ''' String counterparts of the rank arrays; the two routines here use only the Integer ones.
    ''' </summary>
    Public CardShuffling(420) As String
    Public CardShuffled(420) As String

    ''' <summary>
    ''' StrategyColor, InStrategyColor and PlayStrategy share the upper bound 1143.
    ''' </summary>
    Public StrategyColor(1143) As Color
    Public InStrategyColor(1143) As Color

    Public InInsurColor(35) As Color

    Public PreSetStrategySavedColor(200) As String
    Public SavedFileDescription(19) As String

    Public PlayStrategy(1143) As String
    Public BetStrategy(130) As String

    ''' <summary>
    ''' Builds the permutation by rejection: each new position keeps drawing until it gets a rank no
    ''' earlier position holds. Later positions need more retries because fewer ranks remain free;
    ''' the last slot of a 6-deck shoe succeeds with only a 1 in 312 chance per try.
    ''' </summary>
    Public Sub CARDShuffle()
        Dim X As Integer
        Dim Y As Integer
        Dim Z As Integer

        ' Reseeds Rnd from the system timer so each run produces a different shoe.
        Randomize()
        ' Rnd returns at least 0 and below 1, so Int(N*Rnd()+1) is an integer from 1 to N; with
        ' DECKS=6, N is 312. Position 0 needs no duplicate check.
        CARDRANK = Int(DECKS * 52 * Rnd() + 1)
        CardRankShuffled(0) = CARDRANK

        For X = 1 To DECKS * 52 - 1
' Retry point for position X when its candidate collides with an earlier position.
TryAgain:
            CARDRANK = Int(DECKS * 52 * Rnd() + 1)
            CardRankShuffling(X) = CARDRANK
            ' Z is the last filled position; positions 0 to Z are compared against the candidate.
            Z = X - 1
            For Y = 0 To Z
                ' A match discards the candidate and jumps back for a fresh draw; GoTo leaves the
                ' inner loop, which then restarts its comparison from Y = 0.
                If CardRankShuffling(X) = CardRankShuffled(Y) Then GoTo TryAgain
                ' Reached only after every earlier position has differed, so the candidate is
                ' committed exactly once per X.
                If Y = Z Then CardRankShuffled(X) = CardRankShuffling(X)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Deals the next card: advances L, decodes CardRankShuffled(L) into number, suit, image and
    ''' value, and keeps number and suit in the per-position arrays.
    ''' </summary>
    Public Sub CardDraw()
        ' The increment comes first, so with L = 0 the card read is at index 1; the caller must
        ' keep the new L within the shuffled range.
        L = L + 1
        ' Ranks are grouped in bands of 4*DECKS, one band per card number. With DECKS=6 each band
        ' is 24 wide: ranks 1 to 24 give 1, 25 to 48 give 2, and rank 100 falls in 97 to 120,
        ' giving 5. A rank outside 1 to 52*DECKS matches no case and leaves CARDNUM at its
        ' previous value.
        Select Case CardRankShuffled(L)
            Case 0 * DECKS + 1 To 4 * DECKS
                CARDNUM = 1
            Case 4 * DECKS + 1 To 8 * DECKS
                CARDNUM = 2
            Case 8 * DECKS + 1 To 12 * DECKS
                CARDNUM = 3
            Case 12 * DECKS + 1 To 16 * DECKS
                CARDNUM = 4
            Case 16 * DECKS + 1 To 20 * DECKS
                CARDNUM = 5
            Case 20 * DECKS + 1 To 24 * DECKS
                CARDNUM = 6
            Case 24 * DECKS + 1 To 28 * DECKS
                CARDNUM = 7
            Case 28 * DECKS + 1 To 32 * DECKS
                CARDNUM = 8
            Case 32 * DECKS + 1 To 36 * DECKS
                CARDNUM = 9
            Case 36 * DECKS + 1 To 40 * DECKS
                CARDNUM = 10
            Case 40 * DECKS + 1 To 44 * DECKS
                CARDNUM = 11
            Case 44 * DECKS + 1 To 48 * DECKS
                CARDNUM = 12
            Case 48 * DECKS + 1 To 52 * DECKS
                CARDNUM = 13
        End Select
        CARDVAL = Str(CARDNUM)

        ' Each number band splits into four sub-bands of DECKS ranks, one per suit in the order 1,
        ' 2, 3, 4. With DECKS=6, rank 100 lies in 97 to 102, the first sub-band of the 5 band, so
        ' CARDSUIT is 1, while rank 103 gives 2. The cases are grouped by suit rather than by
        ' band, but together they cover every sub-band once.
        Select Case CardRankShuffled(L)
            Case 0 * DECKS + 1 To 1 * DECKS, 4 * DECKS + 1 To 5 * DECKS, 8 * DECKS + 1 To 9 * DECKS, 12 * DECKS + 1 To 13 * DECKS
                CARDSUIT = 1
            Case 16 * DECKS + 1 To 17 * DECKS, 20 * DECKS + 1 To 21 * DECKS, 24 * DECKS + 1 To 25 * DECKS, 28 * DECKS + 1 To 29 * DECKS
                CARDSUIT = 1
            Case 32 * DECKS + 1 To 33 * DECKS, 36 * DECKS + 1 To 37 * DECKS, 40 * DECKS + 1 To 41 * DECKS, 44 * DECKS + 1 To 45 * DECKS
                CARDSUIT = 1
            Case 48 * DECKS + 1 To 49 * DECKS
                CARDSUIT = 1
            Case 1 * DECKS + 1 To 2 * DECKS, 5 * DECKS + 1 To 6 * DECKS, 9 * DECKS + 1 To 10 * DECKS, 13 * DECKS + 1 To 14 * DECKS
                CARDSUIT = 2
            Case 17 * DECKS + 1 To 18 * DECKS, 21 * DECKS + 1 To 22 * DECKS, 25 * DECKS + 1 To 26 * DECKS, 29 * DECKS + 1 To 30 * DECKS
                CARDSUIT = 2
            Case 33 * DECKS + 1 To 34 * DECKS, 37 * DECKS + 1 To 38 * DECKS, 41 * DECKS + 1 To 42 * DECKS, 45 * DECKS + 1 To 46 * DECKS
                CARDSUIT = 2
            Case 49 * DECKS + 1 To 50 * DECKS
                CARDSUIT = 2
            Case 2 * DECKS + 1 To 3 * DECKS, 6 * DECKS + 1 To 7 * DECKS, 10 * DECKS + 1 To 11 * DECKS, 14 * DECKS + 1 To 15 * DECKS
                CARDSUIT = 3
            Case 18 * DECKS + 1 To 19 * DECKS, 22 * DECKS + 1 To 23 * DECKS, 26 * DECKS + 1 To 27 * DECKS, 30 * DECKS + 1 To 31 * DECKS
                CARDSUIT = 3
            Case 34 * DECKS + 1 To 35 * DECKS, 38 * DECKS + 1 To 39 * DECKS, 42 * DECKS + 1 To 43 * DECKS, 46 * DECKS + 1 To 47 * DECKS
                CARDSUIT = 3
            Case 50 * DECKS + 1 To 51 * DECKS
                CARDSUIT = 3
            Case 3 * DECKS + 1 To 4 * DECKS, 7 * DECKS + 1 To 8 * DECKS, 11 * DECKS + 1 To 12 * DECKS, 15 * DECKS + 1 To 16 * DECKS
                CARDSUIT = 4
            Case 19 * DECKS + 1 To 20 * DECKS, 23 * DECKS + 1 To 24 * DECKS, 27 * DECKS + 1 To 28 * DECKS, 31 * DECKS + 1 To 32 * DECKS
                CARDSUIT = 4
            Case 35 * DECKS + 1 To 36 * DECKS, 39 * DECKS + 1 To 40 * DECKS, 43 * DECKS + 1 To 44 * DECKS, 47 * DECKS + 1 To 48 * DECKS
                CARDSUIT = 4
            Case 51 * DECKS + 1 To 52 * DECKS
                CARDSUIT = 4
        End Select
        SUIT = Str(CARDSUIT)
        ' CARD holds the raw shuffled rank, not the decoded number.
        CARD = Str(CardRankShuffled(L))

        ' Stored at the same index L, so cards dealt earlier stay available by position.
        CardSuitShuffled(L) = CARDSUIT
        CardNumShuffled(L) = CARDNUM
        ' Picks the image by number and suit; going by the resource names, suit 1 is Clubs, 2
        ' Spades, 3 Diamonds and 4 Hearts. At most one pair matches, and when none does CardName
        ' keeps the previous picture.
        If CardNumShuffled(L) = 1 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources.AClubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources.ASpades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources.ADiamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources.AHearts
            End If
        End If
        If CardNumShuffled(L) = 2 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._2Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._2Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._2Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._2Hearts
            End If
        End If
        If CardNumShuffled(L) = 3 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._3Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._3Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._3Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._3Hearts
            End If
        End If
        If CardNumShuffled(L) = 4 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._4Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._4Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._4Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._4Hearts
            End If
        End If
        If CardNumShuffled(L) = 5 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._5Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._5Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._5Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._5Hearts
            End If
        End If
        If CardNumShuffled(L) = 6 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._6Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._6Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._6Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._6Hearts
            End If
        End If
        If CardNumShuffled(L) = 7 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._7Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._7Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._7Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._7Hearts
            End If
        End If
        If CardNumShuffled(L) = 8 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._8Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._8Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._8Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._8Hearts
            End If
        End If
        If CardNumShuffled(L) = 9 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._9Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._9Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._9Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._9Hearts
            End If
        End If
        If CardNumShuffled(L) = 10 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources._10Clubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources._10Spades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources._10Diamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources._10Hearts
            End If
        End If
        ' Numbers 11, 12 and 13 use the J, Q and K images.
        If CardNumShuffled(L) = 11 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources.JClubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources.JSpades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources.JDiamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources.JHearts
            End If
        End If
        If CardNumShuffled(L) = 12 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources.QClubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources.QSpades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources.QDiamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources.QHearts
            End If
        End If
        If CardNumShuffled(L) = 13 Then
            If CardSuitShuffled(L) = 1 Then
                CardName = My.Resources.KClubs
            End If
            If CardSuitShuffled(L) = 2 Then
                CardName = My.Resources.KSpades
            End If
            If CardSuitShuffled(L) = 3 Then
                CardName = My.Resources.KDiamonds
            End If
            If CardSuitShuffled(L) = 4 Then
                CardName = My.Resources.KHearts
            End If
        End If

        ' Aces count 1 and 2 to 9 count their own number; 10 and the three higher numbers all
        ' count 10, so a 12 gives VCARD = 10.
        If CardNumShuffled(L) = 1 Or CardNumShuffled(L) = 2 Or CardNumShuffled(L) = 3 Or CardNumShuffled(L) = 4 Or CardNumShuffled(L) = 5 Or CardNumShuffled(L) = 6 Or CardNumShuffled(L) = 7 Or CardNumShuffled(L) = 8 Or CardNumShuffled(L) = 9 Then
            VCARD = CardNumShuffled(L)
        Else
            VCARD = 10
        End If
    End Sub

End Module
