' Maps a hand whose two card values VH1CARD1 and VH1CARD2 are equal, and whose H1HARDCOUNT is 4, 6
' or 8, to a one-letter code in STRATEGY. It reads one cell of a string table: P22*, P33* or P44*
' chosen by the count, with the suffix 2 to 9, T or A chosen by VDCARDA. The routine takes no
' arguments and returns nothing, so these shared values must be set before the call and the caller
' reads STRATEGY afterwards. Control runs down one ElseIf chain grouped by result letter H, P, R
' and D, and anything unmatched falls through to H.
Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' Every path through the If chain assigns STRATEGY exactly once, so a value left from an
    ''' earlier call is always overwritten, and no other shared value is changed. The conditions use
    ''' And rather than AndAlso, so all four comparisons in a row are evaluated even after one of
    ''' them is False.
    ''' </summary>
    Public Sub HITorSPLITorSURorDDpairs234()

        ' Each row has the same shape. The count picks the table (4 to P22, 6 to P33, 8 to P44),
        ' VDCARDA picks the cell (2 to 9 by their own digit, 10 to T, 1 to A), and the equality
        ' test limits the lookup to equal card values. For a given hand only one cell is
        ' consulted, and it holds one value, so at most one row in the whole chain can be true and
        ' the order of the letter groups does not change the result.
        If H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P22D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P33D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P44D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P22D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P33D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P44D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P22D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P33D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P44D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P22D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P33D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P44D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P22D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P33D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P44D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P22D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P33D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P44D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P22D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P33D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P44D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P22D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P33D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P44D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P22DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P33DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P44DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P22DA = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P33DA = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P44DA = "H" Then
            STRATEGY = "H"
            '----P
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P22D2 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P33D2 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P44D2 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P22D3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P33D3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P44D3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P22D4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P33D4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P44D4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P22D5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P33D5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P44D5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P22D6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P33D6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P44D6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P22D7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P33D7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P44D7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P22D8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P33D8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P44D8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P22D9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P33D9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P44D9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P22DT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P33DT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P44DT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P22DA = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P33DA = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P44DA = "P" Then
            STRATEGY = "P"

            '----R
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P22D2 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P33D2 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P44D2 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P22D3 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P33D3 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P44D3 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P22D4 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P33D4 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P44D4 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P22D5 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P33D5 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P44D5 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P22D6 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P33D6 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P44D6 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P22D7 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P33D7 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P44D7 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P22D8 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P33D8 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P44D8 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P22D9 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P33D9 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P44D9 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P22DT = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P33DT = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P44DT = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 4 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P22DA = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 6 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P33DA = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P44DA = "R" Then
            STRATEGY = "R"

        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P44D2 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P44D3 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P44D4 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P44D5 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P44D6 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P44D7 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P44D8 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P44D9 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P44DT = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P44DA = "D" Then
            ' This is the last explicit case; once it fails, no further cell is examined.
            STRATEGY = "D"
        Else
            STRATEGY = "H"
        End If

    End Sub


End Module
