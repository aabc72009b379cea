' Chooses the action for a two-card hand whose hard total is 8 through 11. It looks up one cell of
' a per-dealer-card table held in module-level string fields and writes that letter to the shared
' STRATEGY field. The key is H1HARDCOUNT plus the dealer value in VDCARDA, where 1 selects the DA
' column and 10 the DT column. Branches run in a fixed order: every "H" test first, then the "D"
' tests, then "R" tests for hard 8 only, and the first match wins. Callers must set H1HARDCOUNT,
' VDCARDA, VH1CARD1 and VH1CARD2 before the call and read STRATEGY afterwards.
Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' The method only writes STRATEGY and never reads its earlier value, so each call overwrites
    ''' any previous result. Every branch for a given hand reads the same single cell, chosen by the
    ''' pair (H1HARDCOUNT, VDCARDA). A string can equal at most one of "H", "D" or "R", so the
    ''' grouping only decides which letter gets copied. It also decides where the card-inequality
    ''' tests apply.
    ''' </summary>
    Public Sub HITorDDorSURhard891011NoPairs()
        'HARD8 INITIAL
        If H1HARDCOUNT = 8 And VDCARDA = 2 And P8D2 = "H" Then
            ' Worked example: hard 8 against dealer value 2 reads P8D2. If that cell holds "H",
            ' this branch sets "H". If it holds "D", every hit test fails and the search continues
            ' down to the matching branch in the double group.
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 3 And P8D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 4 And P8D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 5 And P8D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 6 And P8D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 7 And P8D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 8 And P8D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 9 And P8D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 10 And P8DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 1 And P8DA = "H" Then
            STRATEGY = "H"

            'HARD9 INITIAL
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 2 And P9D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 3 And P9D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 4 And P9D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 5 And P9D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 6 And P9D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 7 And P9D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 8 And P9D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 9 And P9D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 10 And P9DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 1 And P9DA = "H" Then
            STRATEGY = "H"

            'HARD10 INITIAL
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 2 And P10D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 3 And P10D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 4 And P10D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 5 And P10D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 6 And P10D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 7 And P10D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 8 And P10D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 9 And P10D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 10 And P10DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 1 And P10DA = "H" Then
            STRATEGY = "H"

            'HARD11 INITIAL
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 2 And P11D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 3 And P11D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 4 And P11D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 5 And P11D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 6 And P11D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 7 And P11D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 8 And P11D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 9 And P11D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 10 And P11DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 1 And P11DA = "H" Then
            STRATEGY = "H"

            'HARD8 DOUBLE GROUP 1
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 2 And P8D2 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 3 And P8D3 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 4 And P8D4 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 5 And P8D5 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 6 And P8D6 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 7 And P8D7 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 8 And P8D8 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 9 And P8D9 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 10 And P8DT = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 8 And VDCARDA = 1 And P8DA = "D" Then
            STRATEGY = "D"

            'HARD9 DOUBLE GROUP 2
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 2 And P9D2 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 3 And P9D3 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 4 And P9D4 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 5 And P9D5 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 6 And P9D6 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 7 And P9D7 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 8 And P9D8 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 9 And P9D9 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 10 And P9DT = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 9 And VDCARDA = 1 And P9DA = "D" Then
            STRATEGY = "D"

            'HARD10 DOUBLE GROUP 3
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 2 And P10D2 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 3 And P10D3 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 4 And P10D4 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 5 And P10D5 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 6 And P10D6 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 7 And P10D7 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 8 And P10D8 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 9 And P10D9 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 10 And P10DT = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 <> VH1CARD2 And VDCARDA = 1 And P10DA = "D" Then
            STRATEGY = "D"

            'HARD11 DOUBLE GROUP 4
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 2 And P11D2 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 3 And P11D3 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 4 And P11D4 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 5 And P11D5 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 6 And P11D6 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 7 And P11D7 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 8 And P11D8 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 9 And P11D9 = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 10 And P11DT = "D" Then
            STRATEGY = "D"
        ElseIf H1HARDCOUNT = 11 And VDCARDA = 1 And P11DA = "D" Then
            STRATEGY = "D"

            'HARD8 SURR GROUP 1
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 2 And P8D2 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 3 And P8D3 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 4 And P8D4 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 5 And P8D5 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 6 And P8D6 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 7 And P8D7 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 8 And P8D8 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 9 And P8D9 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 10 And P8DT = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 8 And VH1CARD1 <> VH1CARD2 And VDCARDA = 1 And P8DA = "R" Then
            STRATEGY = "R"

        Else
            ' This is the catch-all for totals outside 8 to 11 and dealer values outside 1 to 10.
            ' It also catches any table cell holding text other than the tested letters, such as
            ' "S". All of these become "H", as does any case the pair tests above excluded.
            STRATEGY = "H"
        End If

    End Sub


End Module
