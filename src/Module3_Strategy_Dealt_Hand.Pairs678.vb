' Chooses a play code for the first hand when its two tracked cards are equal and its hard count
' is 12, 14 or 16, by reading one cell of a string table picked by that count and the dealer's
' value. Hard count 12 reads the P66 cells, 14 the P77 cells and 16 the P88 cells, and the dealer
' value picks the column. H1HARDCOUNT, VH1CARD1, VH1CARD2, VDCARDA and those table cells must all
' be set before the call, since the method reads them and takes no arguments. Its only output is
' the shared STRATEGY string, which every path overwrites, so a caller reads it right after the
' call. Any hand, dealer value or cell text the tables do not cover yields "H".
Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' The If chain runs in four blocks that test the cell text for "H", then "S", then "P", then
    ''' "R". Each block checks hard counts 12, 14 and 16, and for each count the dealer values 2
    ''' through 10 and then 1. Every block reads the same single cell for a given count and dealer
    ''' value, and a cell holds one string, so at most one branch can match. Reordering the blocks
    ''' therefore leaves the result unchanged, as long as each block still covers all thirty cells.
    ''' </summary>
    Public Sub HITorSTANDorSPLITorSURpairs678()

        ' Every condition repeats the equality test VH1CARD1 = VH1CARD2, so a hand with hard count
        ' 12 whose two cards differ, such as a 5 and a 7, fails all 120 branches and reaches Else
        ' with "H". The column name follows the dealer value: 2 to 9 map to the matching digit, 10
        ' to the T-suffixed cell and 1 to the A-suffixed cell. Example: count 12, equal cards,
        ' VDCARDA = 2 and P66D2 = "H" stops here and sets "H".
        If H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P66D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P66D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P66D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P66D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P66D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P66D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P66D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P66D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P66DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P66DA = "H" Then
            STRATEGY = "H"

        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P77D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P77D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P77D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P77D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P77D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P77D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P77D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P77D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P77DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P77DA = "H" Then
            STRATEGY = "H"

        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P88D2 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P88D3 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P88D4 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P88D5 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P88D6 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P88D7 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P88D8 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P88D9 = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P88DT = "H" Then
            STRATEGY = "H"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P88DA = "H" Then
            STRATEGY = "H"

        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P66D2 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P66D3 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P66D4 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P66D5 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P66D6 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P66D7 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P66D8 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P66D9 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P66DT = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P66DA = "S" Then
            STRATEGY = "S"

        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P77D2 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P77D3 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P77D4 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P77D5 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P77D6 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P77D7 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P77D8 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P77D9 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P77DT = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P77DA = "S" Then
            STRATEGY = "S"

        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P88D2 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P88D3 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P88D4 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P88D5 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P88D6 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P88D7 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P88D8 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P88D9 = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P88DT = "S" Then
            STRATEGY = "S"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P88DA = "S" Then
            STRATEGY = "S"

        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P66D2 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P66D3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P66D4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P66D5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P66D6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P66D7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P66D8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P66D9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P66DT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P66DA = "P" Then
            STRATEGY = "P"

        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P77D2 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P77D3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P77D4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P77D5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P77D6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P77D7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P77D8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P77D9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P77DT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P77DA = "P" Then
            STRATEGY = "P"

        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P88D2 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P88D3 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P88D4 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P88D5 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P88D6 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P88D7 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P88D8 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P88D9 = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P88DT = "P" Then
            STRATEGY = "P"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P88DA = "P" Then
            STRATEGY = "P"

        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P66D2 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P66D3 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P66D4 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P66D5 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P66D6 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P66D7 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P66D8 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P66D9 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P66DT = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 12 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P66DA = "R" Then
            STRATEGY = "R"

        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P77D2 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P77D3 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P77D4 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P77D5 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P77D6 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P77D7 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P77D8 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P77D9 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P77DT = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 14 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P77DA = "R" Then
            STRATEGY = "R"

        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P88D2 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P88D3 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P88D4 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P88D5 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P88D6 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P88D7 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P88D8 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P88D9 = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P88DT = "R" Then
            STRATEGY = "R"
        ElseIf H1HARDCOUNT = 16 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P88DA = "R" Then
            STRATEGY = "R"

        Else
            ' This default covers every case the tables leave out: unequal cards, hard counts
            ' other than 12, 14 or 16, dealer values outside 1 to 10, or a cell whose text is not
            ' one of the four codes. Because of this branch, STRATEGY is always assigned, so a
            ' value left from an earlier call never survives this one.
            STRATEGY = "H"
        End If

    End Sub

End Module
