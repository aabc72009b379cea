Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' Records the chart's advice for a hard total against the dealer's up card in STRATEGY, which
    ''' always ends as "H", "S" or "R". It reads H1HARDCOUNT, VDCARDA and the one chart cell for
    ''' that total and card, named P{total}D{card}. For example, H1HARDCOUNT = 16, VDCARDA = 10 and
    ''' P16DT = "R" fail every hit and stand test, match the surrender block, and give STRATEGY =
    ''' "R".
    ''' </summary>
    Sub HITorSTANDorSURhard121314151617NoPairs()

        ' Each branch tests a total, a card and one cell. A cell holds one string, so for a given
        ' total and card at most one of its H, S and R tests can pass. That means the block order
        ' hit, stand, surrender does not change the result. VDCARDA runs 2 to 9 by face, 10
        ' selects the ...DT cell and 1 selects the ...DA cell. Any other card value matches no
        ' branch.
        If (H1HARDCOUNT = 12 And VDCARDA = 2 And P12D2 = "H") _
            Then
            ' The whole method is one If...ElseIf chain, so the first condition that passes ends
            ' the search and its GoTo leaves the chain at once. With H1HARDCOUNT = 12, VDCARDA = 2
            ' and P12D2 = "H", this first branch matches and no later branch is evaluated.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 3 And P12D3 = "H") _
            Then
            ' Each condition joins its three tests with And, which in Visual Basic evaluates all
            ' three operands. A branch reached in the chain therefore reads its cell even when the
            ' total already differs. The branch chosen is the same as if evaluation stopped at the
            ' first false test.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 4 And P12D4 = "H") _
                       Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 5 And P12D5 = "H") _
                       Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 6 And P12D6 = "H") _
                        Then
            ' For a total of 12 the card picks the cell. With VDCARDA = 6, this is the only
            ' total-12 hit branch whose card test can pass, and it passes only when P12D6 compares
            ' equal to "H".
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 7 And P12D7 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 8 And P12D8 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 9 And P12D9 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 10 And P12DT = "H") _
                        Then
            ' VDCARDA = 10 is the only value that selects a ...DT cell, so a card held as any
            ' other value never reads one. With H1HARDCOUNT = 12, VDCARDA = 10 and P12DT = "H",
            ' this branch matches.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 1 And P12DA = "H") _
                        Then
            ' An ace is tested as VDCARDA = 1, last within each total. The order of cards inside a
            ' total has no effect, because VDCARDA can equal only one of the ten values tested.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 2 And P13D2 = "H") _
                        Then
            ' Rows for 13 follow the same ten-card pattern as 12. Any two branches differ in
            ' total, card or the letter they look for, so moving a branch or a whole group leaves
            ' every result unchanged.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 3 And P13D3 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 4 And P13D4 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 5 And P13D5 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 6 And P13D6 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 7 And P13D7 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 8 And P13D8 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 9 And P13D9 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 10 And P13DT = "H") _
                        Then
            ' Example: H1HARDCOUNT = 13, VDCARDA = 10 and P13DT = "H" match here after eighteen
            ' earlier branches fail, and STRATEGY becomes "H".
            GoTo Hit
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 1 And P13DA = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 2 And P14D2 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 3 And P14D3 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 4 And P14D4 = "H") _
                        Then
            ' Example: H1HARDCOUNT = 14, VDCARDA = 4 and P14D4 = "H" pass this branch after
            ' twenty-two earlier branches fail.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 5 And P14D5 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 6 And P14D6 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 7 And P14D7 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 8 And P14D8 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 9 And P14D9 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 10 And P14DT = "H") _
                        Then
            ' With H1HARDCOUNT = 14 and VDCARDA = 10, this branch reads P14DT. If that cell holds
            ' "S" instead, the chain moves on and reads the same cell again in the stand block,
            ' where it matches.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 1 And P14DA = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 2 And P15D2 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 3 And P15D3 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 4 And P15D4 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 5 And P15D5 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 6 And P15D6 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 7 And P15D7 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 8 And P15D8 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 9 And P15D9 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 10 And P15DT = "H") _
                        Then
            ' H1HARDCOUNT = 15 with VDCARDA = 10 reads P15DT here first. "H" ends the search now,
            ' "S" matches a branch in the stand block, and "R" matches one in the surrender block.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 1 And P15DA = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 2 And P16D2 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 3 And P16D3 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 4 And P16D4 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 5 And P16D5 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 6 And P16D6 = "H") _
                        Then
            ' H1HARDCOUNT = 16 with VDCARDA = 6 selects P16D6. The chain reads that cell up to
            ' three times, once per block, and stops at whichever of "H", "S" or "R" it holds.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 7 And P16D7 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 8 And P16D8 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 9 And P16D9 = "H") _
                        Then
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 10 And P16DT = "H") _
                        Then
            ' This is the last hit branch, and every later test looks for "S" or "R". A hand whose
            ' cell holds "H" has therefore either left the chain already or is a 17 that will fall
            ' out of it.
            GoTo Hit
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 1 And P16DA = "H") _
                        Then
            ' The hit block has no hard 17 rows. A 17 whose cell holds "H" matches no branch and
            ' reaches Hit by falling out of the If, so it still gives "H".
            GoTo Hit
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 2 And P12D2 = "S") _
                        Then
            ' The stand tests use the same cells as the hit tests, in the same total and card
            ' order. A chart row added for a new total needs a branch in each of the three blocks.
            ' Otherwise only the blocks it appears in can match, and everything else falls through
            ' to "H".
            GoTo Stand
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 3 And P12D3 = "S") _
                        Then
            ' Example: H1HARDCOUNT = 12, VDCARDA = 3 and P12D3 = "S" fail the hit branch for 12
            ' against 3 and every other hit branch. They match here, so STRATEGY becomes "S".
            GoTo Stand
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 4 And P12D4 = "S") _
                       Then
            GoTo Stand

        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 5 And P12D5 = "S") _
                       Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 6 And P12D6 = "S") _
                       Then
            GoTo Stand

        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 7 And P12D7 = "S") _
                      Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 8 And P12D8 = "S") _
                       Then
            GoTo Stand


        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 9 And P12D9 = "S") _
                       Then
            GoTo Stand

        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 10 And P12DT = "S") _
                        Then
            ' Blank lines between branches in this block have no effect. ElseIf clauses separated
            ' by blank lines still form one If statement.
            GoTo Stand

        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 1 And P12DA = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 2 And P13D2 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 3 And P13D3 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 4 And P13D4 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 5 And P13D5 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 6 And P13D6 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 7 And P13D7 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 8 And P13D8 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 9 And P13D9 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 10 And P13DT = "S") _
                        Then
            ' Example: H1HARDCOUNT = 13, VDCARDA = 10 and P13DT = "S" reach this branch after all
            ' fifty hit branches and the eighteen stand branches before it have failed.
            GoTo Stand
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 1 And P13DA = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 2 And P14D2 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 3 And P14D3 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 4 And P14D4 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 5 And P14D5 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 6 And P14D6 = "S") _
                        Then
            ' Example: H1HARDCOUNT = 14, VDCARDA = 6 and P14D6 = "S" fail the hit branch for 14
            ' against 6 and match here, giving "S".
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 7 And P14D7 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 8 And P14D8 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 9 And P14D9 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 10 And P14DT = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 1 And P14DA = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 2 And P15D2 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 3 And P15D3 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 4 And P15D4 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 5 And P15D5 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 6 And P15D6 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 7 And P15D7 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 8 And P15D8 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 9 And P15D9 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 10 And P15DT = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 1 And P15DA = "S") _
                        Then
            ' For a total of 15 against an ace, this branch tests P15DA. The hit block already
            ' tested the same cell for "H", and the surrender block tests it for "R" if this
            ' fails.
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 2 And P16D2 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 3 And P16D3 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 4 And P16D4 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 5 And P16D5 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 6 And P16D6 = "S") _
                        Then
            ' Each total from 12 to 16 has exactly ten branches in each of the three blocks, one
            ' per card value. A cell for those totals can therefore lead to any of the three
            ' labels.
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 7 And P16D7 = "S") _
                        Then
            GoTo Stand

        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 8 And P16D8 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 9 And P16D9 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 10 And P16DT = "S") _
                        Then
            ' P16DT = "S" with H1HARDCOUNT = 16 and VDCARDA = 10 stops here. The surrender test on
            ' P16DT is never reached, and STRATEGY becomes "S".
            GoTo Stand
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 1 And P16DA = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 2 And P17D2 = "S") _
                        Then
            ' Hard 17 rows appear only in the stand and surrender blocks, so only "S" and "R" are
            ' acted on for a 17. Any other value falls through to "H".
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 3 And P17D3 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 4 And P17D4 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 5 And P17D5 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 6 And P17D6 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 7 And P17D7 = "S") _
                        Then
            ' A hard 17 against 7 stands only when P17D7 = "S". With P17D7 = "R", the chain passes
            ' this branch and matches the surrender branch for 17 against 7 instead.
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 8 And P17D8 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 9 And P17D9 = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 10 And P17DT = "S") _
                        Then
            GoTo Stand
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 1 And P17DA = "S") _
                        Then
            ' A 17 against an ace with P17DA = "S" is the last case that can lead to Stand. A 17
            ' against an ace holding "R" continues to the final surrender branch.
            GoTo Stand

            ' SURRENDER
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 2 And P12D2 = "R") _
            Then
            ' Surrender is checked last. A cell holding "R" can only reach here, because its hit
            ' and stand tests for the same total and card both fail.
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 3 And P12D3 = "R") _
            Then
            ' Example: H1HARDCOUNT = 12, VDCARDA = 3 and P12D3 = "R" fail the hit and stand tests
            ' for that cell and match here, so STRATEGY becomes "R".
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 4 And P12D4 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 5 And P12D5 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 6 And P12D6 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 7 And P12D7 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 8 And P12D8 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 9 And P12D9 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 10 And P12DT = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 12 And VDCARDA = 1 And P12DA = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 2 And P13D2 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 3 And P13D3 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 4 And P13D4 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 5 And P13D5 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 6 And P13D6 = "R") _
           Then
            ' Example: H1HARDCOUNT = 13, VDCARDA = 6 and P13D6 = "R" reach this branch and set
            ' STRATEGY to "R".
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 7 And P13D7 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 8 And P13D8 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 9 And P13D9 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 10 And P13DT = "R") _
           Then
            ' The surrender branches test the same totals and cards in the same order as the stand
            ' block: 12 through 17, each against 2 to 9, 10 and 1. Every cell the stand block
            ' reads is read here once more.
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 13 And VDCARDA = 1 And P13DA = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 2 And P14D2 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 3 And P14D3 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 4 And P14D4 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 5 And P14D5 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 6 And P14D6 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 7 And P14D7 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 8 And P14D8 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 9 And P14D9 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 10 And P14DT = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 14 And VDCARDA = 1 And P14DA = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 2 And P15D2 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 3 And P15D3 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 4 And P15D4 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 5 And P15D5 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 6 And P15D6 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 7 And P15D7 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 8 And P15D8 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 9 And P15D9 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 10 And P15DT = "R") _
           Then
            ' Example: H1HARDCOUNT = 15, VDCARDA = 10 and P15DT = "R" match here and give STRATEGY
            ' = "R". The same total and card with P15DT = "X" match nothing in any block and give
            ' "H".
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 15 And VDCARDA = 1 And P15DA = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 2 And P16D2 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 3 And P16D3 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 4 And P16D4 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 5 And P16D5 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 6 And P16D6 = "R") _
           Then
            ' For a total of 16 the surrender branches mirror the stand branches card for card.
            ' P16D6 = "R" is caught here after its "H" and "S" tests fail.
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 7 And P16D7 = "R") _
           Then
            GoTo Surrender

        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 8 And P16D8 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 9 And P16D9 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 10 And P16DT = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 16 And VDCARDA = 1 And P16DA = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 2 And P17D2 = "R") _
           Then
            ' Example: H1HARDCOUNT = 17, VDCARDA = 2 and P17D2 = "R" fail the stand test for that
            ' cell, match here, and give STRATEGY = "R".
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 3 And P17D3 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 4 And P17D4 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 5 And P17D5 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 6 And P17D6 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 7 And P17D7 = "R") _
           Then
            ' Example: H1HARDCOUNT = 17, VDCARDA = 7 and P17D7 = "R" match here. The hit block
            ' never read P17D7, and its stand test failed.
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 8 And P17D8 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 9 And P17D9 = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 10 And P17DT = "R") _
           Then
            GoTo Surrender
        ElseIf (H1HARDCOUNT = 17 And VDCARDA = 1 And P17DA = "R") _
           Then
            ' This is the last branch of the chain. A 17 against an ace holding "R" ends here, and
            ' a failure here continues past End If.
            GoTo Surrender
        End If

' Hit is reached by GoTo and also by falling out of the If when nothing matches. That happens for
' totals outside 12 to 17, for cards outside 1 to 10, and for a cell holding anything other than
' "H", "S" or "R", including a blank cell. A mistyped chart entry is therefore recorded as a hit
' without any error.
Hit:
        ' Every path through the method reaches exactly one of the three assignments. After the
        ' call, STRATEGY holds this call's result and has replaced whatever an earlier call left
        ' there.
        STRATEGY = "H"
        ' Without this Return, execution would run on into Stand and overwrite STRATEGY with "S",
        ' so every hit would be recorded as a stand.
        Return

Stand:
        ' Stand is reached only by GoTo from the stand block, because the Return after the hit
        ' assignment ends the hit path before this label.
        STRATEGY = "S"
        ' Without this Return, execution would run on into Surrender, so every stand would be
        ' recorded as "R".
        Return

' Surrender is reached only by GoTo from the surrender block, because the Return after the stand
' assignment ends the stand path before this label.
Surrender:
        ' Surrender is the last label and End Sub follows, so it needs no Return. A new label
        ' added after it would need one here.
        STRATEGY = "R"
    End Sub

End Module
