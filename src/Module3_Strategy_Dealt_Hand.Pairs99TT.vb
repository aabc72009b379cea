Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' Sets STRATEGY from the user's chart for a pair of nines (hard 18) or tens (hard 20) against
    ''' the dealer's up card VDCARDA. STRATEGY is assigned on every path, so an earlier value never
    ''' survives this call.
    ''' </summary>
    Sub STANDorSPLIT99TT()
        ' The equal-card test keeps a non-pair 18 or 20, such as 10 and 8, out of the pair chart.
        ' With equal cards, 18 can only be 9+9 and 20 only 10+10.
        If H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P99D2 = "S" Then
            ' The first twenty branches can only yield S: ten test the nines cells and ten test
            ' the tens cells, each tied to one up-card value from 2 through 10 and then 1. A cell
            ' holding P fails all of them and is caught by the matching test in the second block
            ' further down.
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P99D3 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P99D4 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P99D5 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P99D6 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P99D7 = "S" Then
            ' Worked case: nines against up card 7 with P99D7 set to S stop here. Had P99D7 been
            ' P, every S test would fail, and control would reach the P test for up card 7 in the
            ' lower block.
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P99D8 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P99D9 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P99DT = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P99DA = "S" Then
            ' Up-card value 1 is read from the P99DA cell, not from a P99D1 cell.
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And PTTD2 = "S" Then
            ' The same ten up-card tests now repeat for a hard 20, reading the PTTD cells in place
            ' of the P99D cells.
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And PTTD3 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And PTTD4 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And PTTD5 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And PTTD6 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And PTTD7 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And PTTD8 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And PTTD9 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And PTTDT = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And PTTDA = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P99D2 = "P" Then
            ' The P block mirrors the S block cell for cell. Each hand and up card consult exactly
            ' one cell, so testing all S cells before all P cells never changes the result; it
            ' only decides which block finds the match.
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P99D3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P99D4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P99D5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P99D6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P99D7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P99D8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P99D9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P99DT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 18 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P99DA = "P" Then
            ' Up card 1 again maps to the DA cell, here P99DA holding P.
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And PTTD2 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And PTTD3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And PTTD4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And PTTD5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And PTTD6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And PTTD7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And PTTD8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And PTTD9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And PTTDT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 20 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And PTTDA = "P" Then
            ' Tens against up card 1 with PTTDA set to P is the last case that can yield P.
            STRATEGY = "P"
        Else
            ' This branch is reached in three cases: the hand is not an equal-card 18 or 20, the
            ' up-card value lies outside 1 to 10, or the one consulted cell holds neither S nor P.
            ' All three fall back to S.
            STRATEGY = "S"
        End If
    End Sub

End Module
