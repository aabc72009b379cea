''' <summary>
''' Strategy lookups for a split hand that has already taken a hit. Each sub reads one cell of an
''' editable table, picked by a hand total and VDCARDA, and writes a single letter to STRATEGY. None
''' of these subs compute the total or VDCARDA, so the caller must set HXHARDCOUNT or HXHICOUNT and
''' VDCARDA before calling.
''' </summary>
Module Module9_Strategy_Split_Hand_After_Hit

    ''' <summary>
    ''' Handles hard totals 6 to 11 against VDCARDA 1 to 10. The cell for total n and column c is
    ''' SpPH{n}D{c}, where column 10 is named T and column 1 is named A. For example, HXHARDCOUNT =
    ''' 9 with VDCARDA = 10 reads SpPH9DT. "H" is accepted for totals 6 to 11, "D" only for 8 to 11,
    ''' and "R" only for 6 to 8. Every other combination ends in the Else and gives "H".
    ''' </summary>
    Public Sub SPLIThandHITorDDorSURhard67891011afterHIT()

        ' Each call consults only one cell, and that cell can equal at most one letter. So the
        ' order of the H, D and R blocks does not change the result, as long as every total,
        ' column and letter combination keeps its own branch.
        If HXHARDCOUNT = 6 And VDCARDA = 2 And SpPH6D2 = "H" Then
            ' The first condition in the whole chain. With HXHARDCOUNT = 6, VDCARDA = 2 and
            ' SpPH6D2 = "H", the lookup ends here. Any other value sends control through every
            ' later ElseIf, where this cell is tested again only in the R block, and failing that
            ' to the Else. VB's And does not short-circuit, so each condition evaluated along the
            ' way also compares its own cell. Only a condition whose three parts are all true
            ' picks the branch.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 3 And SpPH6D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 4 And SpPH6D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 5 And SpPH6D5 = "H" Then
            ' Within a row, columns are tested as 2, 3 and so on to 9, then T, then A. Each
            ' condition names a single VDCARDA value, so this order changes how many conditions
            ' run before a match, never which one matches. For example, VDCARDA = 5 with
            ' HXHARDCOUNT = 6 fails the D2, D3 and D4 conditions, then matches here when SpPH6D5 =
            ' "H".
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 6 And SpPH6D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 7 And SpPH6D7 = "H" Then
            ' Comparisons test the whole string for equality. Under the default binary compare, a
            ' cell holding "h" or "H " does not equal "H". Such a cell matches no branch in any
            ' block and reaches the Else, which also produces "H". So for this row the output
            ' stays "H" unless the cell holds exactly "R".
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 8 And SpPH6D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 9 And SpPH6D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 10 And SpPH6DT = "H" Then
            ' The T column is matched only by VDCARDA = 10. A larger VDCARDA reaches no cell in
            ' any row and ends in the Else.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 1 And SpPH6DA = "H" Then
            ' The A column is matched by VDCARDA = 1, not 11. A caller passing 11 gets no cell and
            ' is told to hit.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 2 And SpPH7D2 = "H" Then
            ' Row 7 begins here. Like row 6, it appears only in the H and R blocks, so its output
            ' is "R" when the cell is exactly "R" and "H" in every other case. Trace: HXHARDCOUNT
            ' = 7, VDCARDA = 2 and SpPH7D2 = "H" fail all ten row-6 conditions on the total, then
            ' match here.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 3 And SpPH7D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 4 And SpPH7D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 5 And SpPH7D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 6 And SpPH7D6 = "H" Then
            ' With HXHARDCOUNT = 7 and VDCARDA = 6, the ten row-6 conditions and row 7's D2 to D5
            ' conditions are tested first. That makes this the fifteenth condition in the chain,
            ' and it reads SpPH7D6.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 7 And SpPH7D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 8 And SpPH7D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 9 And SpPH7D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 10 And SpPH7DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 1 And SpPH7DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 2 And SpPH8D2 = "H" Then
            ' Row 8 is the only row in this sub that appears in all three blocks. Its cells are
            ' therefore the only ones here that can produce each of "H", "D" and "R". Which letter
            ' comes out depends only on which of the three the cell equals exactly.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 3 And SpPH8D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 4 And SpPH8D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 5 And SpPH8D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 6 And SpPH8D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 7 And SpPH8D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 8 And SpPH8D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 9 And SpPH8D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 10 And SpPH8DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 1 And SpPH8DA = "H" Then
            ' This is the A column of row 8. VDCARDA = 1 reads SpPH8DA, and as in every row, the A
            ' cell is tested last, after T. If the cell holds "D" or "R", control passes on to the
            ' matching condition for row 8, column A in the D block or the R block.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 2 And SpPH9D2 = "H" Then
            ' Rows 9, 10 and 11 appear only in the H and D blocks. For these rows the output is
            ' "D" exactly when the cell equals "D", and "H" otherwise. An unmatched cell reaches
            ' the Else, and the Else also assigns "H".
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 3 And SpPH9D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 4 And SpPH9D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 5 And SpPH9D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 6 And SpPH9D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 7 And SpPH9D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 8 And SpPH9D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 9 And SpPH9D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 10 And SpPH9DT = "H" Then
            ' HXHARDCOUNT = 9 with VDCARDA = 10 reads SpPH9DT here. If the cell holds "H", the
            ' result comes from this branch. If it holds "D", the chain goes on to the D block's
            ' row-9 T condition and returns "D" there.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 1 And SpPH9DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 2 And SpPH10D2 = "H" Then
            ' For HXHARDCOUNT = 10, every condition for rows 6 to 9 fails on the total. That is
            ' forty conditions, ten per row, before this row's first cell, SpPH10D2, is compared.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 3 And SpPH10D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 4 And SpPH10D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 5 And SpPH10D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 6 And SpPH10D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 7 And SpPH10D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 8 And SpPH10D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 9 And SpPH10D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 10 And SpPH10DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 1 And SpPH10DA = "H" Then
            ' This is the A column of row 10. With VDCARDA = 1, HXHARDCOUNT = 10 and SpPH10DA =
            ' "D", this branch is skipped and all of row 11 fails on the total. The D block's
            ' row-10 A condition then matches.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 2 And SpPH11D2 = "H" Then
            ' Row 11 closes the H block. The block holds sixty conditions, ten per row for totals
            ' 6 to 11. A total outside that range fails all sixty on its first part.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 3 And SpPH11D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 4 And SpPH11D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 5 And SpPH11D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 6 And SpPH11D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 7 And SpPH11D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 8 And SpPH11D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 9 And SpPH11D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 10 And SpPH11DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 1 And SpPH11DA = "H" Then
            ' This is the last H condition. If HXHARDCOUNT = 11, VDCARDA = 1 and SpPH11DA holds
            ' anything other than "H", control moves into the D block. That block starts again at
            ' row 8, not row 6.
            STRATEGY = "H"

        ElseIf HXHARDCOUNT = 8 And VDCARDA = 2 And SpPH8D2 = "D" Then
            ' This D block repeats the coordinates of the H block, but only for totals 8 to 11. A
            ' "D" entered in the 6 or 7 row has no branch and falls through to "H". For example,
            ' HXHARDCOUNT = 11, VDCARDA = 6 and SpPH11D6 = "D": every H condition fails, this
            ' block matches, and STRATEGY becomes "D".
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 3 And SpPH8D3 = "D" Then
            ' D conditions follow the same column order as the H block: 2 to 9, then T, then A.
            ' Suppose control reaches a D condition with a given total and column. The H condition
            ' for that same cell has already failed, so the cell is known not to equal "H".
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 4 And SpPH8D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 5 And SpPH8D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 6 And SpPH8D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 7 And SpPH8D7 = "D" Then
            ' HXHARDCOUNT = 8, VDCARDA = 7 and SpPH8D7 = "D" give "D" here. If the cell held "R"
            ' instead, this condition would fail and the R block's row-8 D7 condition would match
            ' later. The same cell can route to either block depending on its letter.
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 8 And SpPH8D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 9 And SpPH8D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 10 And SpPH8DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 1 And SpPH8DA = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 2 And SpPH9D2 = "D" Then
            ' This is row 9 of the D block, and whole-string equality applies here too. A cell
            ' holding "D " with a trailing space does not equal "D". It fails this condition and
            ' ends in the Else with "H".
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 3 And SpPH9D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 4 And SpPH9D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 5 And SpPH9D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 6 And SpPH9D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 7 And SpPH9D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 8 And SpPH9D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 9 And SpPH9D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 10 And SpPH9DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 1 And SpPH9DA = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 2 And SpPH10D2 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 3 And SpPH10D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 4 And SpPH10D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 5 And SpPH10D5 = "D" Then
            ' With HXHARDCOUNT = 10 and VDCARDA = 5, SpPH10D5 is compared twice during the chain.
            ' The first comparison, in the H block, fails for a "D". The second, here, matches and
            ' sets "D".
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 6 And SpPH10D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 7 And SpPH10D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 8 And SpPH10D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 9 And SpPH10D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 10 And SpPH10DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 1 And SpPH10DA = "D" Then
            ' This is the A column of row 10, read when VDCARDA = 1. A VDCARDA of 11 matches no
            ' column in this block either, so it cannot reach a "D" result in any row.
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 2 And SpPH11D2 = "D" Then
            ' Row 11 is the last row that can return "D" in this sub. Take HXHARDCOUNT = 11,
            ' VDCARDA = 2 and SpPH11D2 = "D". The sixty H conditions fail, then the thirty D
            ' conditions for rows 8 to 10 fail. This condition matches as the ninety-first one
            ' tested.
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 3 And SpPH11D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 4 And SpPH11D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 5 And SpPH11D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 6 And SpPH11D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 7 And SpPH11D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 8 And SpPH11D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 9 And SpPH11D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 10 And SpPH11DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 1 And SpPH11DA = "D" Then
            ' This ends the D block, which has forty conditions for rows 8 to 11. A row-11 cell
            ' that is neither "H" nor "D" fails all thirty R conditions on the total and lands in
            ' the Else.
            STRATEGY = "D"


        ElseIf HXHARDCOUNT = 6 And VDCARDA = 2 And SpPH6D2 = "R" Then
            ' The R block covers only totals 6 to 8. An "R" entered in the 9, 10 or 11 row has no
            ' branch and falls through to "H". For example, HXHARDCOUNT = 7, VDCARDA = 1 and
            ' SpPH7DA = "R" gives "R".
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 3 And SpPH6D3 = "R" Then
            ' The R block repeats the column order 2 to 9, T, A. Take HXHARDCOUNT = 6, VDCARDA = 3
            ' and SpPH6D3 = "R". The H condition for that cell fails, the whole D block fails on
            ' the total because its rows start at 8, and this branch matches.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 4 And SpPH6D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 5 And SpPH6D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 6 And SpPH6D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 7 And SpPH6D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 8 And SpPH6D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 9 And SpPH6D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 10 And SpPH6DT = "R" Then
            ' This is the T column of row 6, read when VDCARDA = 10. A cell of "R" reaches this
            ' branch only after all sixty H and forty D conditions have been evaluated. It matches
            ' as the hundred-and-ninth condition.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 1 And SpPH6DA = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 2 And SpPH7D2 = "R" Then
            ' This is row 7 of the R block. Total 7 has no D row, so no other condition for total
            ' 7 lies between its H conditions and these R conditions.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 3 And SpPH7D3 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 4 And SpPH7D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 5 And SpPH7D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 6 And SpPH7D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 7 And SpPH7D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 8 And SpPH7D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 9 And SpPH7D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 10 And SpPH7DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 1 And SpPH7DA = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 2 And SpPH8D2 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 3 And SpPH8D3 = "R" Then
            ' Take HXHARDCOUNT = 8, VDCARDA = 3 and SpPH8D3 = "R". The cell is compared with "H"
            ' in the H block and with "D" in the D block. Only then does it match here and give
            ' "R".
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 4 And SpPH8D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 5 And SpPH8D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 6 And SpPH8D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 7 And SpPH8D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 8 And SpPH8D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 9 And SpPH8D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 10 And SpPH8DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 1 And SpPH8DA = "R" Then
            ' The chain holds 130 conditions: 60 H, 40 D and 30 R. A call that matches none of
            ' them evaluates all 130 before reaching the Else.
            STRATEGY = "R"
        Else
            ' Reached in three cases: a total outside 6 to 11, a VDCARDA outside 1 to 10, or a
            ' cell whose value is not a letter checked for its row. The last case includes "S" and
            ' a blank cell. Every path assigns STRATEGY, so whatever an earlier call left there is
            ' always replaced.
            STRATEGY = "H"
        End If

    End Sub


    ''' <summary>
    ''' Handles hard totals 12 to 17 against VDCARDA 1 to 10, using cells SpPH12D2 through SpPH17DA,
    ''' with the same T and A column naming as above. "H" is matched for 12 to 16, and "S" and "R"
    ''' for 12 to 17. No branch reads "D", so a "D" in any of these rows gives "H".
    ''' </summary>
    Public Sub SPLIThandHITorSTANDorSURhard121314151617afterHIT()

        ' There is no H block for total 17, yet a 17 cell holding "H" still yields "H", through
        ' the Else rather than a match. For example, HXHARDCOUNT = 17, VDCARDA = 10 and SpPH17DT =
        ' "H": no H, S or R condition matches, and the Else sets "H".
        If HXHARDCOUNT = 12 And VDCARDA = 2 And SpPH12D2 = "H" Then
            ' This is the first condition of the hard 12 to 17 lookup. With HXHARDCOUNT = 12,
            ' VDCARDA = 2 and SpPH12D2 = "H", the result is "H" here. If the cell held "S", the
            ' chain would go on to the S block's row-12 D2 condition. If it held "R", it would go
            ' on to the R block's. This sub reads only HXHARDCOUNT, VDCARDA and the SpPH12 to
            ' SpPH17 cells.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 3 And SpPH12D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 4 And SpPH12D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 5 And SpPH12D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 6 And SpPH12D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 7 And SpPH12D7 = "H" Then
            ' With HXHARDCOUNT = 12 and VDCARDA = 7, the row's D2 to D6 conditions fail on
            ' VDCARDA. This sixth condition of the row then reads SpPH12D7.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 8 And SpPH12D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 9 And SpPH12D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 10 And SpPH12DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 1 And SpPH12DA = "H" Then
            ' This is the A column of row 12, selected by VDCARDA = 1. A VDCARDA of 0 or 11
            ' selects no cell in any row of this sub and ends in the Else.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 2 And SpPH13D2 = "H" Then
            ' Row 13 begins here. Rows 12 to 16 each appear in all three blocks. Any of their
            ' cells can produce "H", "S" or "R", depending only on whether it equals one of those
            ' letters exactly.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 3 And SpPH13D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 4 And SpPH13D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 5 And SpPH13D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 6 And SpPH13D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 7 And SpPH13D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 8 And SpPH13D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 9 And SpPH13D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 10 And SpPH13DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 1 And SpPH13DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 2 And SpPH14D2 = "H" Then
            ' For HXHARDCOUNT = 14, the twenty conditions of rows 12 and 13 fail on the total
            ' before this row is reached.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 3 And SpPH14D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 4 And SpPH14D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 5 And SpPH14D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 6 And SpPH14D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 7 And SpPH14D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 8 And SpPH14D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 9 And SpPH14D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 10 And SpPH14DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 1 And SpPH14DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 2 And SpPH15D2 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 3 And SpPH15D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 4 And SpPH15D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 5 And SpPH15D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 6 And SpPH15D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 7 And SpPH15D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 8 And SpPH15D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 9 And SpPH15D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 10 And SpPH15DT = "H" Then
            ' Take HXHARDCOUNT = 15, VDCARDA = 10 and SpPH15DT = "R". The H condition for SpPH15DT
            ' fails here, and its S condition fails later. The R block's row-15 T condition then
            ' matches and gives "R".
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 1 And SpPH15DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 2 And SpPH16D2 = "H" Then
            ' Row 16 is the last H row, so the H block holds fifty conditions for totals 12 to 16.
            ' A call with HXHARDCOUNT = 17 fails all fifty on the total. The first condition it
            ' can match is the S block's row-17 condition for its column.
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 3 And SpPH16D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 4 And SpPH16D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 5 And SpPH16D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 6 And SpPH16D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 7 And SpPH16D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 8 And SpPH16D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 9 And SpPH16D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 10 And SpPH16DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 1 And SpPH16DA = "H" Then
            ' This ends the H block. Suppose the last cell tested, SpPH16DA with VDCARDA = 1,
            ' holds "S". The chain moves on and matches the S block's row-16 A condition.
            STRATEGY = "H"

        ElseIf HXHARDCOUNT = 12 And VDCARDA = 2 And SpPH12D2 = "S" Then
            ' The S rows cover totals 12 to 17. For example, HXHARDCOUNT = 13, VDCARDA = 2 and
            ' SpPH13D2 = "S": the H condition for that cell fails, the S condition for that cell
            ' matches, and STRATEGY becomes "S".
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 3 And SpPH12D3 = "S" Then
            ' Take HXHARDCOUNT = 12, VDCARDA = 3 and SpPH12D3 = "S". All fifty H conditions fail,
            ' and this branch matches as the fifty-second condition of the chain.
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 4 And SpPH12D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 5 And SpPH12D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 6 And SpPH12D6 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 7 And SpPH12D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 8 And SpPH12D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 9 And SpPH12D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 10 And SpPH12DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 1 And SpPH12DA = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 2 And SpPH13D2 = "S" Then
            ' This is row 13 of the S block. Under the default binary compare, a cell holding "s"
            ' fails this condition and the matching R condition. It ends in the Else with "H"
            ' rather than "S".
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 3 And SpPH13D3 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 4 And SpPH13D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 5 And SpPH13D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 6 And SpPH13D6 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 7 And SpPH13D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 8 And SpPH13D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 9 And SpPH13D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 10 And SpPH13DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 1 And SpPH13DA = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 2 And SpPH14D2 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 3 And SpPH14D3 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 4 And SpPH14D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 5 And SpPH14D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 6 And SpPH14D6 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 7 And SpPH14D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 8 And SpPH14D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 9 And SpPH14D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 10 And SpPH14DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 1 And SpPH14DA = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 2 And SpPH15D2 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 3 And SpPH15D3 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 4 And SpPH15D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 5 And SpPH15D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 6 And SpPH15D6 = "S" Then
            ' With HXHARDCOUNT = 15 and VDCARDA = 6, SpPH15D6 = "S" gives "S" here. If the same
            ' cell held "H", the H block would have returned before this point.
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 7 And SpPH15D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 8 And SpPH15D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 9 And SpPH15D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 10 And SpPH15DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 1 And SpPH15DA = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 2 And SpPH16D2 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 3 And SpPH16D3 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 4 And SpPH16D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 5 And SpPH16D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 6 And SpPH16D6 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 7 And SpPH16D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 8 And SpPH16D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 9 And SpPH16D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 10 And SpPH16DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 1 And SpPH16DA = "S" Then
            ' This is the A column of row 16. The next condition starts row 17, which appears here
            ' for the first time because the H block stops at 16.
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 2 And SpPH17D2 = "S" Then
            ' Row 17 of the S block begins here. Take HXHARDCOUNT = 17, VDCARDA = 2 and SpPH17D2 =
            ' "S". The fifty H conditions fail, then the fifty S conditions for rows 12 to 16
            ' fail. This branch matches as the hundred-and-first condition.
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 3 And SpPH17D3 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 4 And SpPH17D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 5 And SpPH17D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 6 And SpPH17D6 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 7 And SpPH17D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 8 And SpPH17D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 9 And SpPH17D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 10 And SpPH17DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 1 And SpPH17DA = "S" Then
            ' This ends the S block, which has sixty conditions for rows 12 to 17. A row-17 cell
            ' that is not "S" continues into the R block. There its own R condition is the last
            ' chance for a match before the Else.
            STRATEGY = "S"

        ElseIf HXHARDCOUNT = 12 And VDCARDA = 2 And SpPH12D2 = "R" Then
            ' The R rows reuse the same cells as the H and S rows. For example, SpPH16DT = "R"
            ' with HXHARDCOUNT = 16 and VDCARDA = 10 fails both earlier blocks and gives "R" here.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 3 And SpPH12D3 = "R" Then
            ' Take HXHARDCOUNT = 12, VDCARDA = 3 and SpPH12D3 = "R". The cell fails its H
            ' condition and its S condition, then matches here as the hundred-and-twelfth
            ' condition tested.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 4 And SpPH12D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 5 And SpPH12D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 6 And SpPH12D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 7 And SpPH12D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 8 And SpPH12D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 9 And SpPH12D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 10 And SpPH12DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 1 And SpPH12DA = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 2 And SpPH13D2 = "R" Then
            ' This is row 13 of the R block. Each row here names its ten cells exactly as the H
            ' and S blocks do. A change to a row's or column's cell name in one block must be made
            ' the same way in the other two, or the three letters stop reading the same cell.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 3 And SpPH13D3 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 4 And SpPH13D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 5 And SpPH13D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 6 And SpPH13D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 7 And SpPH13D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 8 And SpPH13D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 9 And SpPH13D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 10 And SpPH13DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 1 And SpPH13DA = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 2 And SpPH14D2 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 3 And SpPH14D3 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 4 And SpPH14D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 5 And SpPH14D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 6 And SpPH14D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 7 And SpPH14D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 8 And SpPH14D8 = "R" Then
            ' Take HXHARDCOUNT = 14, VDCARDA = 8 and SpPH14D8 = "R". The cell fails its H and S
            ' conditions earlier. This branch matches as the hundred-and-thirty-seventh condition,
            ' after the fifty H, sixty S and twenty-six earlier R conditions.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 9 And SpPH14D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 10 And SpPH14DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 1 And SpPH14DA = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 2 And SpPH15D2 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 3 And SpPH15D3 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 4 And SpPH15D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 5 And SpPH15D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 6 And SpPH15D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 7 And SpPH15D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 8 And SpPH15D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 9 And SpPH15D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 10 And SpPH15DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 1 And SpPH15DA = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 2 And SpPH16D2 = "R" Then
            ' This is row 16 of the R block, the last total whose row appears in all three blocks.
            ' HXHARDCOUNT = 16, VDCARDA = 2 and SpPH16D2 = "R" give "R" here.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 3 And SpPH16D3 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 4 And SpPH16D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 5 And SpPH16D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 6 And SpPH16D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 7 And SpPH16D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 8 And SpPH16D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 9 And SpPH16D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 10 And SpPH16DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 1 And SpPH16DA = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 2 And SpPH17D2 = "R" Then
            ' Row 17 has only its S row and this R row. HXHARDCOUNT = 17, VDCARDA = 2 and SpPH17D2
            ' = "R" fail the S condition for that cell and match here.
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 3 And SpPH17D3 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 4 And SpPH17D4 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 5 And SpPH17D5 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 6 And SpPH17D6 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 7 And SpPH17D7 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 8 And SpPH17D8 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 9 And SpPH17D9 = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 10 And SpPH17DT = "R" Then
            STRATEGY = "R"
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 1 And SpPH17DA = "R" Then
            ' This is the last condition. Fifty H, sixty S and sixty R conditions make 170 in all.
            ' A call that matches none evaluates each of them before the Else.
            STRATEGY = "R"
        Else
            ' Reached for a total outside 12 to 17, a VDCARDA outside 1 to 10, or a cell holding
            ' anything other than "H", "S" or "R", including "D" and a blank cell. STRATEGY is
            ' always overwritten.
            STRATEGY = "H"
        End If

    End Sub

    ''' <summary>
    ''' Handles soft totals 13 to 16. This sub compares HXHICOUNT, not HXHARDCOUNT, so HXHARDCOUNT
    ''' has no effect here. Cells run from SpPS13D2 to SpPS16DA, with the same T and A column
    ''' naming. Only "H" and "D" are matched, so an "S" or "R" entered in these rows gives "H".
    ''' </summary>
    Public Sub SPLIThandHITorDDsoft13141516afterHIT()


        ' For example, HXHICOUNT = 15, VDCARDA = 4 and SpPS15D4 = "D": the H condition fails, the
        ' D block matches, and STRATEGY becomes "D". With HXHICOUNT = 12 or 17, no cell is read at
        ' all.
        If HXHICOUNT = 13 And VDCARDA = 2 And SpPS13D2 = "H" Then
            ' This is the first condition of the soft 13 to 16 lookup. It reads HXHICOUNT and the
            ' SpPS cells, never an SpPH cell. So the hard and soft tables are edited separately
            ' even where their totals overlap. HXHICOUNT = 13, VDCARDA = 2 and SpPS13D2 = "H"
            ' return "H" here.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 3 And SpPS13D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 4 And SpPS13D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 5 And SpPS13D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 6 And SpPS13D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 7 And SpPS13D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 8 And SpPS13D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 9 And SpPS13D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 10 And SpPS13DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 13 And VDCARDA = 1 And SpPS13DA = "H" Then
            ' This is the A column of row 13, read when VDCARDA = 1. If SpPS13DA holds "D", the
            ' remaining H conditions fail. The D block's row-13 A condition then matches as the
            ' fiftieth condition tested.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 2 And SpPS14D2 = "H" Then
            ' Row 14 begins here. For HXHICOUNT = 14, the ten row-13 conditions fail on the total
            ' first.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 3 And SpPS14D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 4 And SpPS14D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 5 And SpPS14D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 6 And SpPS14D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 7 And SpPS14D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 8 And SpPS14D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 9 And SpPS14D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 10 And SpPS14DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 14 And VDCARDA = 1 And SpPS14DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 2 And SpPS15D2 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 3 And SpPS15D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 4 And SpPS15D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 5 And SpPS15D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 6 And SpPS15D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 7 And SpPS15D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 8 And SpPS15D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 9 And SpPS15D9 = "H" Then
            ' HXHICOUNT = 15, VDCARDA = 9 and SpPS15D9 = "H" match here. A "D" in the same cell is
            ' matched instead by the D block's row-15 D9 condition.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 10 And SpPS15DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 15 And VDCARDA = 1 And SpPS15DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 2 And SpPS16D2 = "H" Then
            ' Row 16 is the last soft row in this sub. HXHICOUNT = 17 reads no cell here and gets
            ' "H" from the Else, whatever the SpPS17 cells hold.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 3 And SpPS16D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 4 And SpPS16D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 5 And SpPS16D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 6 And SpPS16D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 7 And SpPS16D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 8 And SpPS16D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 9 And SpPS16D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 10 And SpPS16DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 16 And VDCARDA = 1 And SpPS16DA = "H" Then
            ' This ends the H block: forty conditions for totals 13 to 16.
            STRATEGY = "H"


        ElseIf HXHICOUNT = 13 And VDCARDA = 2 And SpPS13D2 = "D" Then
            ' The D rows cover the same four totals and ten columns as the H rows above. The two
            ' blocks differ only in the letter they test.
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 3 And SpPS13D3 = "D" Then
            ' Take HXHICOUNT = 13, VDCARDA = 3 and SpPS13D3 = "D". The cell fails its H condition,
            ' then matches here as the forty-second condition tested.
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 4 And SpPS13D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 5 And SpPS13D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 6 And SpPS13D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 7 And SpPS13D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 8 And SpPS13D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 9 And SpPS13D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 10 And SpPS13DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 13 And VDCARDA = 1 And SpPS13DA = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 2 And SpPS14D2 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 3 And SpPS14D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 4 And SpPS14D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 5 And SpPS14D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 6 And SpPS14D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 7 And SpPS14D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 8 And SpPS14D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 9 And SpPS14D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 10 And SpPS14DT = "D" Then
            ' Take HXHICOUNT = 14, VDCARDA = 10 and SpPS14DT = "D". The forty H conditions and row
            ' 13's ten D conditions fail. This branch matches as the fifty-ninth condition.
            STRATEGY = "D"
        ElseIf HXHICOUNT = 14 And VDCARDA = 1 And SpPS14DA = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 2 And SpPS15D2 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 3 And SpPS15D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 4 And SpPS15D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 5 And SpPS15D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 6 And SpPS15D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 7 And SpPS15D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 8 And SpPS15D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 9 And SpPS15D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 10 And SpPS15DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 15 And VDCARDA = 1 And SpPS15DA = "D" Then
            ' With HXHICOUNT = 15 and VDCARDA = 1, SpPS15DA = "D" matches at the last column of
            ' this row. Its D2 to D9 and T conditions have already failed.
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 2 And SpPS16D2 = "D" Then
            ' This is row 16 of the D block. Soft rows 13 to 16 produce only "H" or "D". For these
            ' totals the output is "D" exactly when the cell equals "D".
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 3 And SpPS16D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 4 And SpPS16D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 5 And SpPS16D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 6 And SpPS16D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 7 And SpPS16D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 8 And SpPS16D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 9 And SpPS16D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 10 And SpPS16DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 16 And VDCARDA = 1 And SpPS16DA = "D" Then
            ' This is the last condition. Forty H and forty D conditions, eighty in all, are
            ' evaluated before the Else when none matches.
            STRATEGY = "D"

        Else
            ' Reached for HXHICOUNT outside 13 to 16, a VDCARDA outside 1 to 10, or any cell value
            ' other than "H" or "D", including a blank cell.
            STRATEGY = "H"
        End If

    End Sub

    ''' <summary>
    ''' Handles soft totals 17 to 19 through HXHICOUNT, using cells SpPS17D2 through SpPS19DA. "H",
    ''' "S" and "D" are matched for all three totals. No branch reads "R", so an "R" entered here
    ''' gives "H". HXHICOUNT of 20 or more reaches no cell and also gives "H".
    ''' </summary>
    Public Sub SPLIThandHITorSTANDorDDsoft171819afterHIT()


        ' Only one cell is read per call, so the order of the H, S and D blocks does not change
        ' which letter comes out.
        If HXHICOUNT = 17 And VDCARDA = 2 And SpPS17D2 = "H" Then
            ' This is the first condition of the soft 17 to 19 lookup, which reads HXHICOUNT and
            ' the SpPS17 to SpPS19 cells. HXHICOUNT = 17, VDCARDA = 2 and SpPS17D2 = "H" return
            ' "H" here. Soft 17 reads SpPS17 cells, while the hard lookup's total 17 reads SpPH17
            ' cells, so the two rows are set independently.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 3 And SpPS17D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 4 And SpPS17D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 5 And SpPS17D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 6 And SpPS17D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 7 And SpPS17D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 8 And SpPS17D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 9 And SpPS17D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 10 And SpPS17DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 17 And VDCARDA = 1 And SpPS17DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 2 And SpPS18D2 = "H" Then
            ' Row 18 begins here. For HXHICOUNT = 18, the ten row-17 conditions fail on the total
            ' first, so SpPS18D2 is compared in the eleventh condition.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 3 And SpPS18D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 4 And SpPS18D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 5 And SpPS18D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 6 And SpPS18D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 7 And SpPS18D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 8 And SpPS18D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 9 And SpPS18D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 10 And SpPS18DT = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 18 And VDCARDA = 1 And SpPS18DA = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 2 And SpPS19D2 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 3 And SpPS19D3 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 4 And SpPS19D4 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 5 And SpPS19D5 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 6 And SpPS19D6 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 7 And SpPS19D7 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 8 And SpPS19D8 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 9 And SpPS19D9 = "H" Then
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 10 And SpPS19DT = "H" Then
            ' Take HXHICOUNT = 19, VDCARDA = 10 and SpPS19DT = "H". The rows for 17 and 18 fail on
            ' the total, and this branch matches as the twenty-ninth condition.
            STRATEGY = "H"
        ElseIf HXHICOUNT = 19 And VDCARDA = 1 And SpPS19DA = "H" Then
            ' This ends the H block: thirty conditions for totals 17 to 19.
            STRATEGY = "H"

        ElseIf HXHICOUNT = 17 And VDCARDA = 2 And SpPS17D2 = "S" Then
            ' For example, HXHICOUNT = 18, VDCARDA = 7 and SpPS18D7 = "S": the H condition fails,
            ' this S condition matches, and STRATEGY becomes "S".
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 3 And SpPS17D3 = "S" Then
            ' Take HXHICOUNT = 17, VDCARDA = 3 and SpPS17D3 = "S". The thirty H conditions fail,
            ' and this is the thirty-second condition tested.
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 4 And SpPS17D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 5 And SpPS17D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 6 And SpPS17D6 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 7 And SpPS17D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 8 And SpPS17D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 9 And SpPS17D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 10 And SpPS17DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 17 And VDCARDA = 1 And SpPS17DA = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 2 And SpPS18D2 = "S" Then
            ' Each soft total from 17 to 19 has an H row, an S row and a D row. Any of the thirty
            ' cells can therefore produce any of the three letters.
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 3 And SpPS18D3 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 4 And SpPS18D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 5 And SpPS18D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 6 And SpPS18D6 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 7 And SpPS18D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 8 And SpPS18D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 9 And SpPS18D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 10 And SpPS18DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 18 And VDCARDA = 1 And SpPS18DA = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 2 And SpPS19D2 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 3 And SpPS19D3 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 4 And SpPS19D4 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 5 And SpPS19D5 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 6 And SpPS19D6 = "S" Then
            ' HXHICOUNT = 19, VDCARDA = 6 and SpPS19D6 = "S" give "S" here. If the same cell held
            ' "D", this condition would fail and the D block's row-19 D6 condition would match.
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 7 And SpPS19D7 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 8 And SpPS19D8 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 9 And SpPS19D9 = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 10 And SpPS19DT = "S" Then
            STRATEGY = "S"
        ElseIf HXHICOUNT = 19 And VDCARDA = 1 And SpPS19DA = "S" Then
            ' This ends the S block. A cell that is neither "H" nor "S" goes on to the D condition
            ' for its total and column.
            STRATEGY = "S"

        ElseIf HXHICOUNT = 17 And VDCARDA = 2 And SpPS17D2 = "D" Then
            ' The D rows cover all of 17 to 19. For example, HXHICOUNT = 18, VDCARDA = 6 and
            ' SpPS18D6 = "D": both the H and S conditions fail, this block matches, and STRATEGY
            ' becomes "D".
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 3 And SpPS17D3 = "D" Then
            ' Take HXHICOUNT = 17, VDCARDA = 3 and SpPS17D3 = "D". The cell fails its H and S
            ' conditions. It matches here as the sixty-second condition, after thirty H and thirty
            ' S conditions.
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 4 And SpPS17D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 5 And SpPS17D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 6 And SpPS17D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 7 And SpPS17D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 8 And SpPS17D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 9 And SpPS17D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 10 And SpPS17DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 17 And VDCARDA = 1 And SpPS17DA = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 2 And SpPS18D2 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 3 And SpPS18D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 4 And SpPS18D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 5 And SpPS18D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 6 And SpPS18D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 7 And SpPS18D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 8 And SpPS18D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 9 And SpPS18D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 10 And SpPS18DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 18 And VDCARDA = 1 And SpPS18DA = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 2 And SpPS19D2 = "D" Then
            ' This is row 19 of the D block, the last row of the chain. For HXHICOUNT = 19, the
            ' twenty earlier D conditions for rows 17 and 18 fail on the total first.
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 3 And SpPS19D3 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 4 And SpPS19D4 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 5 And SpPS19D5 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 6 And SpPS19D6 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 7 And SpPS19D7 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 8 And SpPS19D8 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 9 And SpPS19D9 = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 10 And SpPS19DT = "D" Then
            STRATEGY = "D"
        ElseIf HXHICOUNT = 19 And VDCARDA = 1 And SpPS19DA = "D" Then
            ' HXHICOUNT = 19, VDCARDA = 1 and SpPS19DA = "D" match at the ninetieth and last
            ' condition. Thirty conditions per letter make ninety in all, and each is evaluated
            ' before the Else when nothing matches.
            STRATEGY = "D"

        Else
            ' Reached for HXHICOUNT outside 17 to 19, a VDCARDA outside 1 to 10, or any cell value
            ' other than "H", "S" or "D". In every such case STRATEGY is set to "H".
            STRATEGY = "H"
        End If

    End Sub

End Module
