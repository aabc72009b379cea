' Picks a play for a soft hand totalling 17, 18 or 19 by looking up a preloaded grid of one-letter
' codes, keyed by the hand total and a card value. HITorSTANDorDDsoft171819 reads the total from
' H1HICOUNT and the card value from VDCARDA. It finds the matching cell among the PA6, PA7 and PA8
' variables and writes the chosen letter into the shared STRATEGY variable. The grid cells and
' both inputs must be set before the call, and callers read STRATEGY once it returns.
Partial Module Module3_Strategy_Dealt_Hand

    ''' <summary>
    ''' The result is a side effect on STRATEGY. It ends as the cell's own letter when that letter
    ''' is exactly "H", "S" or "D", and as "H" in every other case. Each If compares one grid cell
    ''' with one letter, so for a given total and card at most one line across the three blocks can
    ''' match. Reordering the blocks therefore does not change the outcome, only how many lines run
    ''' before the match.
    ''' </summary>
    Public Sub HITorSTANDorDDsoft171819()
        Dim UA As Integer

        'the current hand has count (UA) ; the current hand is a SOFT HAND

        If H1HICOUNT = 17 And VDCARDA = 2 And PA6D2 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 3 And PA6D3 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 4 And PA6D4 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 5 And PA6D5 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 6 And PA6D6 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 7 And PA6D7 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 8 And PA6D8 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 9 And PA6D9 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 10 And PA6DT = "H" Then STRATEGY = "H" : Exit Sub
        ' VDCARDA 1 is looked up in the A column, not a column numbered 1. A value such as 0 or 11
        ' matches no line in any block and falls through to the default at the end.
        If H1HICOUNT = 17 And VDCARDA = 1 And PA6DA = "H" Then STRATEGY = "H" : Exit Sub

        ' The same ten checks for a total of 18, reading the PA7 row.
        If H1HICOUNT = 18 And VDCARDA = 2 And PA7D2 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 3 And PA7D3 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 4 And PA7D4 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 5 And PA7D5 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 6 And PA7D6 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 7 And PA7D7 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 8 And PA7D8 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 9 And PA7D9 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 10 And PA7DT = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 1 And PA7DA = "H" Then STRATEGY = "H" : Exit Sub

        ' The same ten checks for a total of 19, reading the PA8 row.
        If H1HICOUNT = 19 And VDCARDA = 2 And PA8D2 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 3 And PA8D3 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 4 And PA8D4 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 5 And PA8D5 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 6 And PA8D6 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 7 And PA8D7 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 8 And PA8D8 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 9 And PA8D9 = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 10 And PA8DT = "H" Then STRATEGY = "H" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 1 And PA8DA = "H" Then STRATEGY = "H" : Exit Sub


        ' Stand block. It is reached only when the cell for the current total and card does not
        ' hold "H". It repeats the row and column mapping of the Hit block exactly.
        If H1HICOUNT = 17 And VDCARDA = 2 And PA6D2 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 3 And PA6D3 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 4 And PA6D4 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 5 And PA6D5 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 6 And PA6D6 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 7 And PA6D7 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 8 And PA6D8 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 9 And PA6D9 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 10 And PA6DT = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 1 And PA6DA = "S" Then STRATEGY = "S" : Exit Sub

        If H1HICOUNT = 18 And VDCARDA = 2 And PA7D2 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 3 And PA7D3 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 4 And PA7D4 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 5 And PA7D5 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 6 And PA7D6 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 7 And PA7D7 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 8 And PA7D8 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 9 And PA7D9 = "S" Then STRATEGY = "S" : Exit Sub
        ' Worked case: with H1HICOUNT 18, VDCARDA 10 and PA7DT = "S", the 18/10 line in the Hit
        ' block fails. This line then matches, STRATEGY becomes "S", and the Double block is never
        ' reached.
        If H1HICOUNT = 18 And VDCARDA = 10 And PA7DT = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 1 And PA7DA = "S" Then STRATEGY = "S" : Exit Sub

        If H1HICOUNT = 19 And VDCARDA = 2 And PA8D2 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 3 And PA8D3 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 4 And PA8D4 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 5 And PA8D5 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 6 And PA8D6 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 7 And PA8D7 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 8 And PA8D8 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 9 And PA8D9 = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 10 And PA8DT = "S" Then STRATEGY = "S" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 1 And PA8DA = "S" Then STRATEGY = "S" : Exit Sub


        ' Double block. It is reached only when the cell held neither "H" nor "S". For example, a
        ' total of 17 with VDCARDA 5 and PA6D5 = "D" passes both earlier blocks without a match
        ' and sets "D" here.
        If H1HICOUNT = 17 And VDCARDA = 2 And PA6D2 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 3 And PA6D3 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 4 And PA6D4 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 5 And PA6D5 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 6 And PA6D6 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 7 And PA6D7 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 8 And PA6D8 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 9 And PA6D9 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 10 And PA6DT = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 17 And VDCARDA = 1 And PA6DA = "D" Then STRATEGY = "D" : Exit Sub

        If H1HICOUNT = 18 And VDCARDA = 2 And PA7D2 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 3 And PA7D3 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 4 And PA7D4 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 5 And PA7D5 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 6 And PA7D6 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 7 And PA7D7 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 8 And PA7D8 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 9 And PA7D9 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 10 And PA7DT = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 18 And VDCARDA = 1 And PA7DA = "D" Then STRATEGY = "D" : Exit Sub

        If H1HICOUNT = 19 And VDCARDA = 2 And PA8D2 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 3 And PA8D3 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 4 And PA8D4 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 5 And PA8D5 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 6 And PA8D6 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 7 And PA8D7 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 8 And PA8D8 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 9 And PA8D9 = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 10 And PA8DT = "D" Then STRATEGY = "D" : Exit Sub
        If H1HICOUNT = 19 And VDCARDA = 1 And PA8DA = "D" Then STRATEGY = "D" : Exit Sub

        ' Fallback to hit. It applies to totals other than 17, 18 and 19, to card values outside 1
        ' to 10, and to cells holding any text besides the three letters. This guarantees STRATEGY
        ' is always assigned on exit.
        STRATEGY = "H"

    End Sub

End Module
