''' <summary>
''' Chooses a one-letter action for a hand by reading a grid of string settings and writing the
''' letter to STRATEGY. Six Subs each cover one band of totals: three are keyed by HXHARDCOUNT and
''' three by HXHICOUNT. Each picks the cell whose name joins a row to a column for VDCARDA, where
''' 2–9 use their digit, 10 uses T and 1 uses A. The Subs never call one another; the caller sets
''' the count, VDCARDA and the cells, calls the Sub for the band, then reads STRATEGY. A call that
''' matches no line falls into the first label and yields H.
''' </summary>
Module Module5_Strategy_Split_Hand


    ''' <summary>
    ''' Resolves hard totals 4 through 7 to H or R. It tests rows SP4… to SP7… for "H" first, then
    ''' tests the same forty cells for "R". A cell holds one value at a time, so at most one line
    ''' can match, and swapping the two groups would not change the result. Example: HXHARDCOUNT = 6
    ''' and VDCARDA = 9 leave only the SP6D9 lines able to match; SP6D9 = "R" fails the H group and
    ''' jumps to Jumpdown.
    ''' </summary>
    Public Sub HITorSURhard4567splithand()


        ' And, unlike AndAlso, evaluates all three comparisons, so every line reads its cell even
        ' when the count or VDCARDA already differs.
        If HXHARDCOUNT = 4 And VDCARDA = 2 And SP4D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 4 And VDCARDA = 3 And SP4D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 4 And VDCARDA = 4 And SP4D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 4 And VDCARDA = 5 And SP4D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 4 And VDCARDA = 6 And SP4D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 4 And VDCARDA = 7 And SP4D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 4 And VDCARDA = 8 And SP4D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 4 And VDCARDA = 9 And SP4D9 = "H" Then GoTo Jumphit
        ' VDCARDA = 10 maps to the cell ending in T rather than D10; any new column would need its
        ' own line in both groups.
        If HXHARDCOUNT = 4 And VDCARDA = 10 And SP4DT = "H" Then GoTo Jumphit
        ' VDCARDA = 1 is the A column and is tested last in each row; its position does not matter
        ' because only one VDCARDA value can match.
        If HXHARDCOUNT = 4 And VDCARDA = 1 And SP4DA = "H" Then GoTo Jumphit

        If HXHARDCOUNT = 5 And VDCARDA = 2 And SP5D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 3 And SP5D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 4 And SP5D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 5 And SP5D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 6 And SP5D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 7 And SP5D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 8 And SP5D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 9 And SP5D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 10 And SP5DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 5 And VDCARDA = 1 And SP5DA = "H" Then GoTo Jumphit

        ' Worked case for row 6: HXHARDCOUNT = 6 with VDCARDA = 3 can match only the SP6D3 line in
        ' each group, and every other line fails on count or column.
        If HXHARDCOUNT = 6 And VDCARDA = 2 And SP6D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 3 And SP6D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 4 And SP6D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 5 And SP6D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 6 And SP6D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 7 And SP6D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 8 And SP6D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 9 And SP6D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 10 And SP6DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 6 And VDCARDA = 1 And SP6DA = "H" Then GoTo Jumphit

        ' Row 7 is the top of this Sub's range; a hard 8 matches no line here and comes back as H,
        ' so the caller has to pick the 8–11 Sub for it.
        If HXHARDCOUNT = 7 And VDCARDA = 2 And SP7D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 3 And SP7D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 4 And SP7D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 5 And SP7D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 6 And SP7D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 7 And SP7D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 8 And SP7D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 9 And SP7D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 10 And SP7DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 7 And VDCARDA = 1 And SP7DA = "H" Then GoTo Jumphit

        ' Reached only when no H line matched. Each R line sends control to Jumpdown, which sets R
        ' in this Sub. The same label names repeat in every Sub with different letters, so
        ' Jumpdown means R here but D or S elsewhere.
        If HXHARDCOUNT = 4 And VDCARDA = 2 And SP4D2 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 3 And SP4D3 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 4 And SP4D4 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 5 And SP4D5 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 6 And SP4D6 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 7 And SP4D7 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 8 And SP4D8 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 9 And SP4D9 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 10 And SP4DT = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 4 And VDCARDA = 1 And SP4DA = "R" Then GoTo Jumpdown

        If HXHARDCOUNT = 5 And VDCARDA = 2 And SP5D2 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 3 And SP5D3 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 4 And SP5D4 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 5 And SP5D5 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 6 And SP5D6 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 7 And SP5D7 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 8 And SP5D8 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 9 And SP5D9 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 10 And SP5DT = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 5 And VDCARDA = 1 And SP5DA = "R" Then GoTo Jumpdown

        If HXHARDCOUNT = 6 And VDCARDA = 2 And SP6D2 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 3 And SP6D3 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 4 And SP6D4 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 5 And SP6D5 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 6 And SP6D6 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 7 And SP6D7 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 8 And SP6D8 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 9 And SP6D9 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 10 And SP6DT = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 6 And VDCARDA = 1 And SP6DA = "R" Then GoTo Jumpdown

        If HXHARDCOUNT = 7 And VDCARDA = 2 And SP7D2 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 3 And SP7D3 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 4 And SP7D4 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 5 And SP7D5 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 6 And SP7D6 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 7 And SP7D7 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 8 And SP7D8 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 9 And SP7D9 = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 10 And SP7DT = "R" Then GoTo Jumpdown
        If HXHARDCOUNT = 7 And VDCARDA = 1 And SP7DA = "R" Then GoTo Jumpdown


' Reached by a GoTo or by falling out of the last If. A count outside 4–7, a VDCARDA outside 1–10,
' or a cell holding anything besides "H" or "R" (such as S, D or a value never set) all end here,
' so STRATEGY becomes H.
Jumphit:
        STRATEGY = "H"
        ' Return exits the Sub; without it execution would run on into Jumpdown and overwrite H
        ' with R.
        Return
Jumpdown:
        ' Every path through the Sub assigns STRATEGY, so its earlier value is always replaced and
        ' cannot show that no cell matched.
        STRATEGY = "R"
        Return


    End Sub
    ''' <summary>
    ''' Resolves hard totals 8 through 11 to H, D or R in three passes over the SP8… to SP11… cells.
    ''' The H and D passes cover all four rows, but the R pass tests only row 8, so an "R" in an
    ''' SP9…, SP10… or SP11… cell matches nothing and ends as H by fall-through. Example:
    ''' HXHARDCOUNT = 10, VDCARDA = 10 and SP10DT = "D" fail the H pass and jump to Jumpdown, which
    ''' sets D.
    ''' </summary>
    Public Sub HITorDDorSURhard891011splithand()

        ' Each line pairs one grid position with one outcome; the forty H lines here mirror the
        ' forty D lines below, row for row and column for column.
        If HXHARDCOUNT = 8 And VDCARDA = 2 And SP8D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 3 And SP8D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 4 And SP8D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 5 And SP8D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 6 And SP8D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 7 And SP8D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 8 And SP8D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 9 And SP8D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 10 And SP8DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 8 And VDCARDA = 1 And SP8DA = "H" Then GoTo Jumphit

        If HXHARDCOUNT = 9 And VDCARDA = 2 And SP9D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 3 And SP9D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 4 And SP9D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 5 And SP9D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 6 And SP9D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 7 And SP9D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 8 And SP9D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 9 And SP9D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 10 And SP9DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 9 And VDCARDA = 1 And SP9DA = "H" Then GoTo Jumphit

        If HXHARDCOUNT = 10 And VDCARDA = 2 And SP10D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 3 And SP10D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 4 And SP10D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 5 And SP10D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 6 And SP10D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 7 And SP10D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 8 And SP10D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 9 And SP10D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 10 And SP10DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 10 And VDCARDA = 1 And SP10DA = "H" Then GoTo Jumphit

        ' Row 11 is the top of this band; totals of 12 and above belong to the hard 12–17 Sub and
        ' match nothing here.
        If HXHARDCOUNT = 11 And VDCARDA = 2 And SP11D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 3 And SP11D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 4 And SP11D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 5 And SP11D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 6 And SP11D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 7 And SP11D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 8 And SP11D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 9 And SP11D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 10 And SP11DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 11 And VDCARDA = 1 And SP11DA = "H" Then GoTo Jumphit

        ' Second pass: only cells that do not hold "H" can reach these lines, and a "D" sends
        ' control to Jumpdown, which in this Sub sets D rather than R.
        If HXHARDCOUNT = 8 And VDCARDA = 2 And SP8D2 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 3 And SP8D3 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 4 And SP8D4 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 5 And SP8D5 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 6 And SP8D6 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 7 And SP8D7 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 8 And SP8D8 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 9 And SP8D9 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 10 And SP8DT = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 8 And VDCARDA = 1 And SP8DA = "D" Then GoTo Jumpdown

        If HXHARDCOUNT = 9 And VDCARDA = 2 And SP9D2 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 3 And SP9D3 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 4 And SP9D4 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 5 And SP9D5 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 6 And SP9D6 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 7 And SP9D7 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 8 And SP9D8 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 9 And SP9D9 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 10 And SP9DT = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 9 And VDCARDA = 1 And SP9DA = "D" Then GoTo Jumpdown

        ' Row 10 names carry the two-digit row, as in SP10D5, matching the two-digit count they
        ' are paired with.
        If HXHARDCOUNT = 10 And VDCARDA = 2 And SP10D2 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 3 And SP10D3 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 4 And SP10D4 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 5 And SP10D5 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 6 And SP10D6 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 7 And SP10D7 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 8 And SP10D8 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 9 And SP10D9 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 10 And SP10DT = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 10 And VDCARDA = 1 And SP10DA = "D" Then GoTo Jumpdown

        If HXHARDCOUNT = 11 And VDCARDA = 2 And SP11D2 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 3 And SP11D3 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 4 And SP11D4 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 5 And SP11D5 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 6 And SP11D6 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 7 And SP11D7 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 8 And SP11D8 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 9 And SP11D9 = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 10 And SP11DT = "D" Then GoTo Jumpdown
        If HXHARDCOUNT = 11 And VDCARDA = 1 And SP11DA = "D" Then GoTo Jumpdown

        ' Third pass, row 8 only: an "R" goes to Jumpdown2 and sets R. Rows 9–11 have no R line,
        ' so their cells are never tested for R.
        If HXHARDCOUNT = 8 And VDCARDA = 2 And SP8D2 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 3 And SP8D3 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 4 And SP8D4 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 5 And SP8D5 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 6 And SP8D6 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 7 And SP8D7 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 8 And SP8D8 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 9 And SP8D9 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 10 And SP8DT = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 8 And VDCARDA = 1 And SP8DA = "R" Then GoTo Jumpdown2


' This label is both the H jump target and the fall-through target. A count outside 8–11, a
' VDCARDA outside 1–10 or an unmatched letter such as S ends here with H.
Jumphit:
        STRATEGY = "H"
        ' Each Return stops the Sub before the next label; removing one would let a later
        ' assignment overwrite the chosen letter, for example turning H into D.
        Return
Jumpdown:
        STRATEGY = "D"
        Return

' Jumpdown2 carries the third outcome because Jumpdown already sets D in this Sub.
Jumpdown2:
        STRATEGY = "R"
        Return




    End Sub
    ''' <summary>
    ''' Resolves hard totals 12 through 17 to H, S or R. The H pass covers rows 12–16, while the S
    ''' and R passes cover 12–17. For HXHARDCOUNT = 17 an "H" cell is never tested but still ends as
    ''' H by fall-through. Example: count 13, VDCARDA = 2 and SP13D2 = "S" fail every H line and
    ''' jump to Jumpdown, which sets S.
    ''' </summary>
    Public Sub HITorSTANDorSURhard121314151617splithand()


        ' The H pass runs first. Each cell holds one letter, so the order of the three passes only
        ' decides how many lines are evaluated, not the outcome.
        If HXHARDCOUNT = 12 And VDCARDA = 2 And SP12D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 3 And SP12D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 4 And SP12D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 5 And SP12D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 6 And SP12D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 7 And SP12D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 8 And SP12D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 9 And SP12D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 10 And SP12DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 12 And VDCARDA = 1 And SP12DA = "H" Then GoTo Jumphit

        If HXHARDCOUNT = 13 And VDCARDA = 2 And SP13D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 3 And SP13D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 4 And SP13D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 5 And SP13D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 6 And SP13D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 7 And SP13D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 8 And SP13D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 9 And SP13D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 10 And SP13DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 13 And VDCARDA = 1 And SP13DA = "H" Then GoTo Jumphit

        If HXHARDCOUNT = 14 And VDCARDA = 2 And SP14D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 3 And SP14D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 4 And SP14D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 5 And SP14D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 6 And SP14D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 7 And SP14D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 8 And SP14D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 9 And SP14D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 10 And SP14DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 14 And VDCARDA = 1 And SP14DA = "H" Then GoTo Jumphit

        If HXHARDCOUNT = 15 And VDCARDA = 2 And SP15D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 3 And SP15D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 4 And SP15D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 5 And SP15D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 6 And SP15D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 7 And SP15D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 8 And SP15D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 9 And SP15D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 10 And SP15DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 15 And VDCARDA = 1 And SP15DA = "H" Then GoTo Jumphit

        ' Row 16 closes the H pass; there is no SP17 line testing for "H".
        If HXHARDCOUNT = 16 And VDCARDA = 2 And SP16D2 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 3 And SP16D3 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 4 And SP16D4 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 5 And SP16D5 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 6 And SP16D6 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 7 And SP16D7 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 8 And SP16D8 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 9 And SP16D9 = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 10 And SP16DT = "H" Then GoTo Jumphit
        If HXHARDCOUNT = 16 And VDCARDA = 1 And SP16DA = "H" Then GoTo Jumphit

        ' S pass: Jumpdown sets S in this Sub, so its letter differs from the same label in the
        ' hard 8–11 Sub.
        If HXHARDCOUNT = 12 And VDCARDA = 2 And SP12D2 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 3 And SP12D3 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 4 And SP12D4 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 5 And SP12D5 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 6 And SP12D6 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 7 And SP12D7 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 8 And SP12D8 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 9 And SP12D9 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 10 And SP12DT = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 12 And VDCARDA = 1 And SP12DA = "S" Then GoTo Jumpdown

        If HXHARDCOUNT = 13 And VDCARDA = 2 And SP13D2 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 3 And SP13D3 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 4 And SP13D4 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 5 And SP13D5 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 6 And SP13D6 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 7 And SP13D7 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 8 And SP13D8 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 9 And SP13D9 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 10 And SP13DT = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 13 And VDCARDA = 1 And SP13DA = "S" Then GoTo Jumpdown

        ' Row 14 reads SP14 cells; as in every hard Sub, the row name is the count itself.
        If HXHARDCOUNT = 14 And VDCARDA = 2 And SP14D2 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 3 And SP14D3 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 4 And SP14D4 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 5 And SP14D5 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 6 And SP14D6 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 7 And SP14D7 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 8 And SP14D8 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 9 And SP14D9 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 10 And SP14DT = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 14 And VDCARDA = 1 And SP14DA = "S" Then GoTo Jumpdown

        If HXHARDCOUNT = 15 And VDCARDA = 2 And SP15D2 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 3 And SP15D3 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 4 And SP15D4 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 5 And SP15D5 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 6 And SP15D6 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 7 And SP15D7 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 8 And SP15D8 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 9 And SP15D9 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 10 And SP15DT = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 15 And VDCARDA = 1 And SP15DA = "S" Then GoTo Jumpdown

        If HXHARDCOUNT = 16 And VDCARDA = 2 And SP16D2 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 3 And SP16D3 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 4 And SP16D4 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 5 And SP16D5 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 6 And SP16D6 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 7 And SP16D7 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 8 And SP16D8 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 9 And SP16D9 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 10 And SP16DT = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 16 And VDCARDA = 1 And SP16DA = "S" Then GoTo Jumpdown

        ' Row 17 appears only in the S and R passes, so a 17 resolves to S or R when its cell says
        ' so and to H otherwise.
        If HXHARDCOUNT = 17 And VDCARDA = 2 And SP17D2 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 3 And SP17D3 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 4 And SP17D4 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 5 And SP17D5 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 6 And SP17D6 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 7 And SP17D7 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 8 And SP17D8 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 9 And SP17D9 = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 10 And SP17DT = "S" Then GoTo Jumpdown
        If HXHARDCOUNT = 17 And VDCARDA = 1 And SP17DA = "S" Then GoTo Jumpdown

        ' R pass: matches go to Jumpdown2, which sets R. A cell holding D matches nothing in this
        ' Sub and falls through to H.
        If HXHARDCOUNT = 12 And VDCARDA = 2 And SP12D2 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 3 And SP12D3 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 4 And SP12D4 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 5 And SP12D5 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 6 And SP12D6 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 7 And SP12D7 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 8 And SP12D8 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 9 And SP12D9 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 10 And SP12DT = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 12 And VDCARDA = 1 And SP12DA = "R" Then GoTo Jumpdown2

        If HXHARDCOUNT = 13 And VDCARDA = 2 And SP13D2 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 3 And SP13D3 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 4 And SP13D4 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 5 And SP13D5 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 6 And SP13D6 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 7 And SP13D7 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 8 And SP13D8 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 9 And SP13D9 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 10 And SP13DT = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 13 And VDCARDA = 1 And SP13DA = "R" Then GoTo Jumpdown2

        If HXHARDCOUNT = 14 And VDCARDA = 2 And SP14D2 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 3 And SP14D3 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 4 And SP14D4 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 5 And SP14D5 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 6 And SP14D6 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 7 And SP14D7 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 8 And SP14D8 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 9 And SP14D9 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 10 And SP14DT = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 14 And VDCARDA = 1 And SP14DA = "R" Then GoTo Jumpdown2

        If HXHARDCOUNT = 15 And VDCARDA = 2 And SP15D2 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 3 And SP15D3 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 4 And SP15D4 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 5 And SP15D5 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 6 And SP15D6 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 7 And SP15D7 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 8 And SP15D8 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 9 And SP15D9 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 10 And SP15DT = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 15 And VDCARDA = 1 And SP15DA = "R" Then GoTo Jumpdown2

        If HXHARDCOUNT = 16 And VDCARDA = 2 And SP16D2 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 3 And SP16D3 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 4 And SP16D4 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 5 And SP16D5 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 6 And SP16D6 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 7 And SP16D7 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 8 And SP16D8 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 9 And SP16D9 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 10 And SP16DT = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 16 And VDCARDA = 1 And SP16DA = "R" Then GoTo Jumpdown2

        If HXHARDCOUNT = 17 And VDCARDA = 2 And SP17D2 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 3 And SP17D3 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 4 And SP17D4 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 5 And SP17D5 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 6 And SP17D6 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 7 And SP17D7 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 8 And SP17D8 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 9 And SP17D9 = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 10 And SP17DT = "R" Then GoTo Jumpdown2
        If HXHARDCOUNT = 17 And VDCARDA = 1 And SP17DA = "R" Then GoTo Jumpdown2

' Fall-through lands here as well. Counts outside 12–17, VDCARDA outside 1–10 and letters other
' than H, S and R all yield H.
Jumphit:
        STRATEGY = "H"
        Return
Jumpdown:
        STRATEGY = "S"
        Return

Jumpdown2:
        STRATEGY = "R"
        Return


    End Sub


    ''' <summary>
    ''' Resolves soft totals 17 through 19 to H, S or D, reading HXHICOUNT rather than HXHARDCOUNT.
    ''' Each row name is the total minus 11: 17 reads SPA6…, 18 reads SPA7… and 19 reads SPA8….
    ''' Example: HXHICOUNT = 18, VDCARDA = 10 and SPA7DT = "S" fail the H pass and jump to Jumpdown,
    ''' which sets S.
    ''' </summary>
    Public Sub HITorSTANDorDDsoft171819splithand()


        ' Only HXHICOUNT is tested here and HXHARDCOUNT has no effect, so the caller has to set
        ' HXHICOUNT for the same hand before the call.
        If HXHICOUNT = 17 And VDCARDA = 2 And SPA6D2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 3 And SPA6D3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 4 And SPA6D4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 5 And SPA6D5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 6 And SPA6D6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 7 And SPA6D7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 8 And SPA6D8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 9 And SPA6D9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 10 And SPA6DT = "H" Then GoTo Jumphit
        If HXHICOUNT = 17 And VDCARDA = 1 And SPA6DA = "H" Then GoTo Jumphit

        ' Row 18 reads SPA7 cells, since 18 − 11 = 7.
        If HXHICOUNT = 18 And VDCARDA = 2 And SPA7D2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 3 And SPA7D3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 4 And SPA7D4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 5 And SPA7D5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 6 And SPA7D6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 7 And SPA7D7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 8 And SPA7D8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 9 And SPA7D9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 10 And SPA7DT = "H" Then GoTo Jumphit
        If HXHICOUNT = 18 And VDCARDA = 1 And SPA7DA = "H" Then GoTo Jumphit

        ' Row 19 reads SPA8 cells; a count of 20 or 21 matches nothing in this Sub and yields H.
        If HXHICOUNT = 19 And VDCARDA = 2 And SPA8D2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 3 And SPA8D3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 4 And SPA8D4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 5 And SPA8D5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 6 And SPA8D6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 7 And SPA8D7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 8 And SPA8D8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 9 And SPA8D9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 10 And SPA8DT = "H" Then GoTo Jumphit
        If HXHICOUNT = 19 And VDCARDA = 1 And SPA8DA = "H" Then GoTo Jumphit

        ' S pass: here Jumpdown sets S, unlike the soft 13–16 Sub where the same label sets D.
        If HXHICOUNT = 17 And VDCARDA = 2 And SPA6D2 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 3 And SPA6D3 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 4 And SPA6D4 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 5 And SPA6D5 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 6 And SPA6D6 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 7 And SPA6D7 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 8 And SPA6D8 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 9 And SPA6D9 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 10 And SPA6DT = "S" Then GoTo Jumpdown
        If HXHICOUNT = 17 And VDCARDA = 1 And SPA6DA = "S" Then GoTo Jumpdown

        If HXHICOUNT = 18 And VDCARDA = 2 And SPA7D2 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 3 And SPA7D3 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 4 And SPA7D4 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 5 And SPA7D5 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 6 And SPA7D6 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 7 And SPA7D7 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 8 And SPA7D8 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 9 And SPA7D9 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 10 And SPA7DT = "S" Then GoTo Jumpdown
        If HXHICOUNT = 18 And VDCARDA = 1 And SPA7DA = "S" Then GoTo Jumpdown

        If HXHICOUNT = 19 And VDCARDA = 2 And SPA8D2 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 3 And SPA8D3 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 4 And SPA8D4 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 5 And SPA8D5 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 6 And SPA8D6 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 7 And SPA8D7 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 8 And SPA8D8 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 9 And SPA8D9 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 10 And SPA8DT = "S" Then GoTo Jumpdown
        If HXHICOUNT = 19 And VDCARDA = 1 And SPA8DA = "S" Then GoTo Jumpdown

        ' D pass: matches go to Jumpdown2, which sets D here. There is no R pass, so an "R" cell
        ' in these rows ends as H.
        If HXHICOUNT = 17 And VDCARDA = 2 And SPA6D2 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 3 And SPA6D3 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 4 And SPA6D4 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 5 And SPA6D5 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 6 And SPA6D6 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 7 And SPA6D7 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 8 And SPA6D8 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 9 And SPA6D9 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 10 And SPA6DT = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 17 And VDCARDA = 1 And SPA6DA = "D" Then GoTo Jumpdown2

        ' Row 18 D lines are reached only when the matching SPA7 cell is neither "H" nor "S".
        If HXHICOUNT = 18 And VDCARDA = 2 And SPA7D2 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 3 And SPA7D3 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 4 And SPA7D4 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 5 And SPA7D5 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 6 And SPA7D6 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 7 And SPA7D7 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 8 And SPA7D8 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 9 And SPA7D9 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 10 And SPA7DT = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 18 And VDCARDA = 1 And SPA7DA = "D" Then GoTo Jumpdown2

        If HXHICOUNT = 19 And VDCARDA = 2 And SPA8D2 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 3 And SPA8D3 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 4 And SPA8D4 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 5 And SPA8D5 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 6 And SPA8D6 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 7 And SPA8D7 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 8 And SPA8D8 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 9 And SPA8D9 = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 10 And SPA8DT = "D" Then GoTo Jumpdown2
        If HXHICOUNT = 19 And VDCARDA = 1 And SPA8DA = "D" Then GoTo Jumpdown2

' Also the fall-through target: HXHICOUNT outside 17–19, VDCARDA outside 1–10, or a cell with any
' other letter yields H.
Jumphit:
        STRATEGY = "H"

        ' The Return still has to follow the assignment despite the blank line; without it control
        ' would run into Jumpdown and set S.
        Return
Jumpdown:
        STRATEGY = "S"

        Return
Jumpdown2:
        STRATEGY = "D"

        Return

    End Sub
    ''' <summary>
    ''' Resolves soft totals 13 through 16 to H or D using rows SPA2… to SPA5…, again the total
    ''' minus 11. There is no S or R pass, so an S cell in these rows yields H. Example: HXHICOUNT =
    ''' 15, VDCARDA = 4 and SPA4D4 = "D" skip past the H lines and jump to Jumpdown, which sets D.
    ''' </summary>
    Public Sub HITorDDsoft13141516splithand()


        ' Each row name is written into the line itself, so moving a total to a different row
        ' means editing both its H and D lines.
        If HXHICOUNT = 13 And VDCARDA = 2 And SPA2D2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 3 And SPA2D3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 4 And SPA2D4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 5 And SPA2D5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 6 And SPA2D6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 7 And SPA2D7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 8 And SPA2D8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 9 And SPA2D9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 10 And SPA2DT = "H" Then GoTo Jumphit
        If HXHICOUNT = 13 And VDCARDA = 1 And SPA2DA = "H" Then GoTo Jumphit

        ' Row 14 reads SPA3 cells, since 14 − 11 = 3.
        If HXHICOUNT = 14 And VDCARDA = 2 And SPA3D2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 3 And SPA3D3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 4 And SPA3D4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 5 And SPA3D5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 6 And SPA3D6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 7 And SPA3D7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 8 And SPA3D8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 9 And SPA3D9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 10 And SPA3DT = "H" Then GoTo Jumphit
        If HXHICOUNT = 14 And VDCARDA = 1 And SPA3DA = "H" Then GoTo Jumphit

        If HXHICOUNT = 15 And VDCARDA = 2 And SPA4D2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 3 And SPA4D3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 4 And SPA4D4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 5 And SPA4D5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 6 And SPA4D6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 7 And SPA4D7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 8 And SPA4D8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 9 And SPA4D9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 10 And SPA4DT = "H" Then GoTo Jumphit
        If HXHICOUNT = 15 And VDCARDA = 1 And SPA4DA = "H" Then GoTo Jumphit

        If HXHICOUNT = 16 And VDCARDA = 2 And SPA5D2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 3 And SPA5D3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 4 And SPA5D4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 5 And SPA5D5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 6 And SPA5D6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 7 And SPA5D7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 8 And SPA5D8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 9 And SPA5D9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 10 And SPA5DT = "H" Then GoTo Jumphit
        If HXHICOUNT = 16 And VDCARDA = 1 And SPA5DA = "H" Then GoTo Jumphit

        ' D pass: in this Sub Jumpdown sets D, unlike the hard 4–7 Sub where it sets R.
        If HXHICOUNT = 13 And VDCARDA = 2 And SPA2D2 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 3 And SPA2D3 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 4 And SPA2D4 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 5 And SPA2D5 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 6 And SPA2D6 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 7 And SPA2D7 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 8 And SPA2D8 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 9 And SPA2D9 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 10 And SPA2DT = "D" Then GoTo Jumpdown
        If HXHICOUNT = 13 And VDCARDA = 1 And SPA2DA = "D" Then GoTo Jumpdown

        If HXHICOUNT = 14 And VDCARDA = 2 And SPA3D2 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 3 And SPA3D3 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 4 And SPA3D4 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 5 And SPA3D5 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 6 And SPA3D6 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 7 And SPA3D7 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 8 And SPA3D8 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 9 And SPA3D9 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 10 And SPA3DT = "D" Then GoTo Jumpdown
        If HXHICOUNT = 14 And VDCARDA = 1 And SPA3DA = "D" Then GoTo Jumpdown

        If HXHICOUNT = 15 And VDCARDA = 2 And SPA4D2 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 3 And SPA4D3 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 4 And SPA4D4 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 5 And SPA4D5 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 6 And SPA4D6 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 7 And SPA4D7 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 8 And SPA4D8 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 9 And SPA4D9 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 10 And SPA4DT = "D" Then GoTo Jumpdown
        If HXHICOUNT = 15 And VDCARDA = 1 And SPA4DA = "D" Then GoTo Jumpdown

        If HXHICOUNT = 16 And VDCARDA = 2 And SPA5D2 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 3 And SPA5D3 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 4 And SPA5D4 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 5 And SPA5D5 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 6 And SPA5D6 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 7 And SPA5D7 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 8 And SPA5D8 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 9 And SPA5D9 = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 10 And SPA5DT = "D" Then GoTo Jumpdown
        If HXHICOUNT = 16 And VDCARDA = 1 And SPA5DA = "D" Then GoTo Jumpdown

' Reached by fall-through as well: HXHICOUNT outside 13–16, VDCARDA outside 1–10 or a letter other
' than H or D gives H.
Jumphit:
        STRATEGY = "H"

        Return
Jumpdown:
        ' This Sub has only two labels, so D is the last outcome and its Return ends the Sub.
        STRATEGY = "D"

        Return

    End Sub
    ''' <summary>
    ''' Resolves soft total 12 to H or S from the SPAA… row, the only row this Sub reads. Unlike the
    ''' other soft rows, 12 does not follow the total-minus-11 naming and has its own row name.
    ''' Example: HXHICOUNT = 12, VDCARDA = 6 and SPAAD6 = "S" fail the H lines and jump to Jumpdown,
    ''' which sets S.
    ''' </summary>
    Public Sub HITorSTANDsoft12splithand()
        ' Every line requires HXHICOUNT = 12, so any other count fails all twenty lines and falls
        ' through to H.
        If HXHICOUNT = 12 And VDCARDA = 2 And SPAAD2 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 3 And SPAAD3 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 4 And SPAAD4 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 5 And SPAAD5 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 6 And SPAAD6 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 7 And SPAAD7 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 8 And SPAAD8 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 9 And SPAAD9 = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 10 And SPAADT = "H" Then GoTo Jumphit
        If HXHICOUNT = 12 And VDCARDA = 1 And SPAADA = "H" Then GoTo Jumphit

        ' S pass. A "D" or "R" in an SPAA cell matches neither pass and becomes H.
        If HXHICOUNT = 12 And VDCARDA = 2 And SPAAD2 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 3 And SPAAD3 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 4 And SPAAD4 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 5 And SPAAD5 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 6 And SPAAD6 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 7 And SPAAD7 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 8 And SPAAD8 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 9 And SPAAD9 = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 10 And SPAADT = "S" Then GoTo Jumpdown
        If HXHICOUNT = 12 And VDCARDA = 1 And SPAADA = "S" Then GoTo Jumpdown

' Fall-through target: a count other than 12 or an unmatched letter returns H whatever the cells
' hold.
Jumphit:
        STRATEGY = "H"
        Return
Jumpdown:
        STRATEGY = "S"

        Return



    End Sub

End Module
