Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' Sets STRATEGY to "H" or "R" for a hard 5, 6 or 7 from the matching chart cell. The up card
    ''' value 1 reads the ...A cell and 10 reads the ...T cell. Any other total, up card or cell
    ''' text leaves every branch false and ends in "H".
    ''' </summary>
    Public Sub HITorSURhard567()
        '=====HIT OR SURRENDER HARD 5,6,7


        If (H1HARDCOUNT = 5 And VDCARDA = 2 And P5D2 = "H") Then
            ' Each branch needs all three tests to be true: the hand's hard total, the dealer up
            ' card value, and the chart cell for that pair reading "H". For a hard 5 against a 2,
            ' only P5D2 is consulted, and if it holds "H" control jumps straight to the hit label
            ' and no later test runs.
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 3 And P5D3 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 4 And P5D4 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 5 And P5D5 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 6 And P5D6 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 7 And P5D7 = "H") Then
            ' VB's And does not short-circuit, so every condition in a row is evaluated even after
            ' one has failed. These conditions are plain variable reads, so the extra evaluation
            ' has no other effect.
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 8 And P5D8 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 9 And P5D9 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 10 And P5DT = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 1 And P5DA = "H") Then
            GoTo STRATEGYHIT


        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 2 And P6D2 = "H") Then
            ' The hard 6 rows add VH1CARD1 <> VH1CARD2, which compares only the first two card
            ' values. Cards 2 and 4 read the P6 cells, but 3 and 3 fail every hard 6 row, hit or
            ' surrender, and fall through to hit whatever the P6 cell says.
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 3 And P6D3 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 4 And P6D4 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 5 And P6D5 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 6 And P6D6 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 7 And P6D7 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 8 And P6D8 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 9 And P6D9 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 10 And P6DT = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 1 And P6DA = "H") Then
            GoTo STRATEGYHIT


        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 2 And P7D2 = "H") Then
            ' The hard 5 and hard 7 rows have no such test, because an odd total cannot come from
            ' two cards of the same whole value.
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 3 And P7D3 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 4 And P7D4 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 5 And P7D5 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 6 And P7D6 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 7 And P7D7 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 8 And P7D8 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 9 And P7D9 = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 10 And P7DT = "H") Then
            GoTo STRATEGYHIT
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 1 And P7DA = "H") Then
            GoTo STRATEGYHIT


        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 2 And P5D2 = "R") Then
            ' All thirty hit rows come before any surrender row, but each cell holds one value, so
            ' the order never changes the answer. A cell reading "H" has already matched above,
            ' and a cell reading "R" has failed every hit row and is first matched from here on.
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 3 And P5D3 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 4 And P5D4 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 5 And P5D5 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 6 And P5D6 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 7 And P5D7 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 8 And P5D8 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 9 And P5D9 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 10 And P5DT = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 5 And VDCARDA = 1 And P5DA = "R") Then
            GoTo STRATEGYSURRENDER

        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 2 And P6D2 = "R") Then
            ' These rows use the same pair test as the hard 6 hit rows, so a pair of threes never
            ' reaches a P6 "R" cell and cannot surrender here.
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 3 And P6D3 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 4 And P6D4 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 5 And P6D5 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 6 And P6D6 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 7 And P6D7 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 8 And P6D8 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 9 And P6D9 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 10 And P6DT = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 6 And VH1CARD1 <> VH1CARD2 And VDCARDA = 1 And P6DA = "R") Then
            GoTo STRATEGYSURRENDER

        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 2 And P7D2 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 3 And P7D3 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 4 And P7D4 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 5 And P7D5 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 6 And P7D6 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 7 And P7D7 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 8 And P7D8 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 9 And P7D9 = "R") Then
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 10 And P7DT = "R") Then
            ' Worked case: with H1HARDCOUNT = 7, VDCARDA = 10 and P7DT = "R", every hit row fails,
            ' including the P7DT one, and the earlier surrender rows fail on total or up card.
            ' This row then matches, and control jumps to the surrender label, which sets STRATEGY
            ' to "R".
            GoTo STRATEGYSURRENDER
        ElseIf (H1HARDCOUNT = 7 And VDCARDA = 1 And P7DA = "R") Then
            GoTo STRATEGYSURRENDER

        End If
' This label sits right after End If, so falling out of the chain with no match lands here. That
' makes hit the default for a missing or unknown entry.
STRATEGYHIT:
        ' Every path through the Sub assigns STRATEGY, so any value left from an earlier call is
        ' always replaced.
        STRATEGY = "H"
        ' Without this exit, a hit would run on into the surrender label and overwrite STRATEGY
        ' with "R".
        Exit Sub
' This label is reached only through a GoTo from a matching "R" cell.
STRATEGYSURRENDER:
        ' A cell holding any other text, or a total outside 5 to 7, never gets here; only an exact
        ' "R" match in the hand's own row and column does.
        STRATEGY = "R"
        ' The decision leaves only through STRATEGY, which is declared outside this Sub, since a
        ' Sub returns no value.
        Exit Sub
    End Sub

End Module
