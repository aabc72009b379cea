' Picks the next action for a hand that has already taken a hit, writing one letter into the
' shared STRATEGY field: "H", "D", "S" or "R". Each of the four Subs reads a player total and the
' dealer value VDCARDA. The total is HXHARDCOUNT for hard totals and HXHICOUNT for soft ones. The
' Sub then walks an If/ElseIf chain that compares one table cell against the letters it can
' return; the cell is a PH.. variable for hard totals or a PS.. variable for soft ones. The
' totals, the dealer value and every table cell are shared state declared outside this module, so
' a caller must set them before calling and read STRATEGY afterwards. The Subs never call each
' other, each covers its own band of totals, and anything a chain does not match ends as "H".
Option Strict On
''' <summary>
''' Members of a VB Module are shared without an instance, and Subs declared here with no access
''' modifier are Public, so any code in the project can call these routines by name. None of them
''' takes arguments or returns a value, and their only output is the STRATEGY assignment.
''' </summary>
Module Module4_Strategy_After_Hit


    ''' <summary>
    ''' Covers hard totals 6 to 11 after a hit. The result is "D" only when the total is 8 to 11 and
    ''' the cell holds "D", and "R" only when the total is 6 to 8 and the cell holds "R". Every
    ''' other case gives "H", including a "D" cell for 6 or 7, an "R" cell for 9 to 11, a cell
    ''' holding "S", or a total or dealer value outside the listed rows.
    ''' </summary>
    Sub HITorDDorSURhard67891011afterHIT()         'DD only if Rule is: 1)Allowed on ANY Cards. 2)One Card AND 11 or 10
        ' Rows that test for "H" have empty bodies, so a match leaves the If block at once and
        ' drops to the default assignment below. A cell holds one value, so an "H" match can never
        ' hide a "D" or "R" row for the same cell; the order of the groups changes only how many
        ' comparisons run. VDCARDA = 1 selects the ..DA cell and 10 selects the ..DT cell.
        If HXHARDCOUNT = 6 And VDCARDA = 2 And PH6D2 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 3 And PH6D3 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 4 And PH6D4 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 5 And PH6D5 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 6 And PH6D6 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 7 And PH6D7 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 8 And PH6D8 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 9 And PH6D9 = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 10 And PH6DT = "H" Then
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 1 And PH6DA = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 2 And PH7D2 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 3 And PH7D3 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 4 And PH7D4 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 5 And PH7D5 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 6 And PH7D6 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 7 And PH7D7 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 8 And PH7D8 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 9 And PH7D9 = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 10 And PH7DT = "H" Then
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 1 And PH7DA = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 2 And PH8D2 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 3 And PH8D3 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 4 And PH8D4 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 5 And PH8D5 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 6 And PH8D6 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 7 And PH8D7 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 8 And PH8D8 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 9 And PH8D9 = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 10 And PH8DT = "H" Then
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 1 And PH8DA = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 2 And PH9D2 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 3 And PH9D3 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 4 And PH9D4 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 5 And PH9D5 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 6 And PH9D6 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 7 And PH9D7 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 8 And PH9D8 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 9 And PH9D9 = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 10 And PH9DT = "H" Then
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 1 And PH9DA = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 2 And PH10D2 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 3 And PH10D3 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 4 And PH10D4 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 5 And PH10D5 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 6 And PH10D6 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 7 And PH10D7 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 8 And PH10D8 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 9 And PH10D9 = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 10 And PH10DT = "H" Then
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 1 And PH10DA = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 2 And PH11D2 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 3 And PH11D3 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 4 And PH11D4 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 5 And PH11D5 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 6 And PH11D6 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 7 And PH11D7 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 8 And PH11D8 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 9 And PH11D9 = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 10 And PH11DT = "H" Then
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 1 And PH11DA = "H" Then

        ElseIf HXHARDCOUNT = 8 And VDCARDA = 2 And PH8D2 = "D" Then
            ' Worked example: HXHARDCOUNT = 8, VDCARDA = 2, PH8D2 = "D". The "H" row for 8 and 2
            ' fails on PH8D2, every other "H" row fails on the count or card, and this row jumps
            ' to DD, giving "D". There are no "D" rows for totals 6 and 7, so a "D" stored in a
            ' PH6.. or PH7.. cell ends as "H".
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 3 And PH8D3 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 4 And PH8D4 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 5 And PH8D5 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 6 And PH8D6 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 7 And PH8D7 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 8 And PH8D8 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 9 And PH8D9 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 10 And PH8DT = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 1 And PH8DA = "D" Then
            ' Dealer value 1 maps to the PH8DA cell and is tested last among the ten dealer values
            ' for each total. Each row fixes both count and card, so the position within the group
            ' does not affect the outcome.
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 2 And PH9D2 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 3 And PH9D3 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 4 And PH9D4 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 5 And PH9D5 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 6 And PH9D6 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 7 And PH9D7 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 8 And PH9D8 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 9 And PH9D9 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 10 And PH9DT = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 9 And VDCARDA = 1 And PH9DA = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 2 And PH10D2 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 3 And PH10D3 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 4 And PH10D4 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 5 And PH10D5 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 6 And PH10D6 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 7 And PH10D7 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 8 And PH10D8 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 9 And PH10D9 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 10 And PH10DT = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 10 And VDCARDA = 1 And PH10DA = "D" Then
            ' The DD label sets only STRATEGY, and this Sub reads no rule or card-count setting.
            ' Any limit on when a double is allowed must therefore be applied by the caller,
            ' before or after this call.
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 2 And PH11D2 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 3 And PH11D3 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 4 And PH11D4 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 5 And PH11D5 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 6 And PH11D6 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 7 And PH11D7 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 8 And PH11D8 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 9 And PH11D9 = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 10 And PH11DT = "D" Then
            GoTo DD
        ElseIf HXHARDCOUNT = 11 And VDCARDA = 1 And PH11DA = "D" Then
            ' Last "D" row. A hard 11 against dealer value 1 with "D" in PH11DA reaches here only
            ' after all sixty "H" rows and the thirty-nine earlier "D" rows have been evaluated
            ' and failed.
            GoTo DD

        ElseIf HXHARDCOUNT = 6 And VDCARDA = 2 And PH6D2 = "R" Then
            ' Surrender rows cover only totals 6, 7 and 8. Worked example: HXHARDCOUNT = 7,
            ' VDCARDA = 10, PH7DT = "R". The "H" row for 7 and 10 fails, no "D" row exists for 7,
            ' and this group's row for 7 and 10 jumps to SURRENDER, giving "R". The same "R"
            ' stored in PH10DT would instead fall through to "H".
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 3 And PH6D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 4 And PH6D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 5 And PH6D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 6 And PH6D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 7 And PH6D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 8 And PH6D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 9 And PH6D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 10 And PH6DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 6 And VDCARDA = 1 And PH6DA = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 2 And PH7D2 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 3 And PH7D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 4 And PH7D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 5 And PH7D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 6 And PH7D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 7 And PH7D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 8 And PH7D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 9 And PH7D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 10 And PH7DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 7 And VDCARDA = 1 And PH7DA = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 2 And PH8D2 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 3 And PH8D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 4 And PH8D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 5 And PH8D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 6 And PH8D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 7 And PH8D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 8 And PH8D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 9 And PH8D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 10 And PH8DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 8 And VDCARDA = 1 And PH8DA = "R" Then
            ' The chain ends after this row. A total of 9 to 11 whose cell holds "R", or any cell
            ' value other than "H", "D" or "R", reaches the default below.
            GoTo SURRENDER
        End If


        ' Default result, reached both by every "H" row, whose empty body exits the If, and by
        ' every input no row matched. An unrecognised cell value, including Nothing, therefore
        ' reads as a hit rather than leaving STRATEGY unchanged.
        STRATEGY = "H"
        ' Needed because the labels below share this body. Without it the default would run on
        ' into DD and end as "D".
        Exit Sub
' Target of every GoTo DD; the jump leaves the If block directly and skips the default assignment.
DD:     STRATEGY = "D"
        ' Without this exit the DD path would fall into SURRENDER and overwrite "D" with "R".
        Exit Sub
' Target of every GoTo SURRENDER. As the last label it needs no Exit Sub, and the method ends
' after the assignment.
SURRENDER:
        STRATEGY = "R"
    End Sub

    ''' <summary>
    ''' Covers hard totals 12 to 17 after a hit and can return "H", "S" or "R". "S" comes from any
    ''' row whose cell holds "S" and "R" from any row whose cell holds "R". There is no "D" group,
    ''' so a "D" left in one of these cells is returned as "H".
    ''' </summary>
    Sub HITorSTANDorSURhard121314151617afterHIT()
        ' Each row uses And rather than AndAlso, so all three comparisons are evaluated even after
        ' the count has already failed. String equality follows the project's Option Compare
        ' setting, binary unless set otherwise, so a lowercase letter would not match and would
        ' drop to the default.
        If HXHARDCOUNT = 12 And VDCARDA = 2 And PH12D2 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 3 And PH12D3 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 4 And PH12D4 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 5 And PH12D5 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 6 And PH12D6 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 7 And PH12D7 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 8 And PH12D8 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 9 And PH12D9 = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 10 And PH12DT = "H" Then
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 1 And PH12DA = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 2 And PH13D2 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 3 And PH13D3 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 4 And PH13D4 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 5 And PH13D5 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 6 And PH13D6 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 7 And PH13D7 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 8 And PH13D8 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 9 And PH13D9 = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 10 And PH13DT = "H" Then
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 1 And PH13DA = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 2 And PH14D2 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 3 And PH14D3 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 4 And PH14D4 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 5 And PH14D5 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 6 And PH14D6 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 7 And PH14D7 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 8 And PH14D8 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 9 And PH14D9 = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 10 And PH14DT = "H" Then
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 1 And PH14DA = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 2 And PH15D2 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 3 And PH15D3 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 4 And PH15D4 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 5 And PH15D5 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 6 And PH15D6 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 7 And PH15D7 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 8 And PH15D8 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 9 And PH15D9 = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 10 And PH15DT = "H" Then
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 1 And PH15DA = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 2 And PH16D2 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 3 And PH16D3 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 4 And PH16D4 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 5 And PH16D5 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 6 And PH16D6 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 7 And PH16D7 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 8 And PH16D8 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 9 And PH16D9 = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 10 And PH16DT = "H" Then
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 1 And PH16DA = "H" Then


        ElseIf HXHARDCOUNT = 12 And VDCARDA = 2 And PH12D2 = "S" Then
            ' Worked example: HXHARDCOUNT = 15, VDCARDA = 9, PH15D9 = "S". All fifty "H" rows
            ' fail, and the "S" rows for 12, 13 and 14 fail on the count. The row for 15 and 9 is
            ' then reached and jumps to STAND, giving "S".
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 3 And PH12D3 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 4 And PH12D4 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 5 And PH12D5 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 6 And PH12D6 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 7 And PH12D7 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 8 And PH12D8 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 9 And PH12D9 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 10 And PH12DT = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 1 And PH12DA = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 2 And PH13D2 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 3 And PH13D3 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 4 And PH13D4 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 5 And PH13D5 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 6 And PH13D6 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 7 And PH13D7 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 8 And PH13D8 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 9 And PH13D9 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 10 And PH13DT = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 1 And PH13DA = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 2 And PH14D2 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 3 And PH14D3 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 4 And PH14D4 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 5 And PH14D5 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 6 And PH14D6 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 7 And PH14D7 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 8 And PH14D8 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 9 And PH14D9 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 10 And PH14DT = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 1 And PH14DA = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 2 And PH15D2 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 3 And PH15D3 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 4 And PH15D4 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 5 And PH15D5 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 6 And PH15D6 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 7 And PH15D7 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 8 And PH15D8 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 9 And PH15D9 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 10 And PH15DT = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 1 And PH15DA = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 2 And PH16D2 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 3 And PH16D3 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 4 And PH16D4 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 5 And PH16D5 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 6 And PH16D6 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 7 And PH16D7 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 8 And PH16D8 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 9 And PH16D9 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 10 And PH16DT = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 1 And PH16DA = "S" Then
            ' Total 17 appears only in the "S" and "R" groups and is the one total in this method
            ' with no "H" row. That makes no difference to the outcome, because an unmatched 17
            ' also ends at the "H" default.
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 2 And PH17D2 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 3 And PH17D3 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 4 And PH17D4 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 5 And PH17D5 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 6 And PH17D6 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 7 And PH17D7 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 8 And PH17D8 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 9 And PH17D9 = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 10 And PH17DT = "S" Then
            GoTo STAND
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 1 And PH17DA = "S" Then
            GoTo STAND

        ElseIf HXHARDCOUNT = 12 And VDCARDA = 2 And PH12D2 = "R" Then
            ' Surrender group, checked last. Worked example: HXHARDCOUNT = 16, VDCARDA = 10,
            ' PH16DT = "R". The "H" and "S" rows for 16 and 10 fail, and the "R" row for 16 and 10
            ' jumps to SURRENDER, giving "R".
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 3 And PH12D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 4 And PH12D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 5 And PH12D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 6 And PH12D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 7 And PH12D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 8 And PH12D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 9 And PH12D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 10 And PH12DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 12 And VDCARDA = 1 And PH12DA = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 2 And PH13D2 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 3 And PH13D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 4 And PH13D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 5 And PH13D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 6 And PH13D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 7 And PH13D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 8 And PH13D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 9 And PH13D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 10 And PH13DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 13 And VDCARDA = 1 And PH13DA = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 2 And PH14D2 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 3 And PH14D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 4 And PH14D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 5 And PH14D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 6 And PH14D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 7 And PH14D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 8 And PH14D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 9 And PH14D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 10 And PH14DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 14 And VDCARDA = 1 And PH14DA = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 2 And PH15D2 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 3 And PH15D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 4 And PH15D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 5 And PH15D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 6 And PH15D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 7 And PH15D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 8 And PH15D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 9 And PH15D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 10 And PH15DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 15 And VDCARDA = 1 And PH15DA = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 2 And PH16D2 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 3 And PH16D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 4 And PH16D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 5 And PH16D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 6 And PH16D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 7 And PH16D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 8 And PH16D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 9 And PH16D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 10 And PH16DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 16 And VDCARDA = 1 And PH16DA = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 2 And PH17D2 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 3 And PH17D3 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 4 And PH17D4 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 5 And PH17D5 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 6 And PH17D6 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 7 And PH17D7 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 8 And PH17D8 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 9 And PH17D9 = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 10 And PH17DT = "R" Then
            GoTo SURRENDER
        ElseIf HXHARDCOUNT = 17 And VDCARDA = 1 And PH17DA = "R" Then
            ' Final row of the chain. A total below 12 or above 17, or a VDCARDA outside 1 to 10,
            ' matches nothing in any group and leaves through End If to the "H" default.
            GoTo SURRENDER
        End If

        ' Reached by every "H" row and by every unmatched input. It also covers a hard 17 whose
        ' cell holds "H", even though no row tests for that.
        STRATEGY = "H" 'Check for HIT on standing hard hand 12 to 16
        ' Keeps the STAND and SURRENDER assignments from running after the default; removing it
        ' would make every fall-through result end as "S".
        Exit Sub
STAND:  STRATEGY = "S" 'Check for STAND on standing hard hand 12 to 17
        ' Without this exit, a STAND result would continue into SURRENDER and be replaced by "R".
        Exit Sub
SURRENDER:
        STRATEGY = "R" 'Check for SURRENDER on standing hard hand 12 to 17

    End Sub
    ''' <summary>
    ''' Covers soft totals 13 to 16 after a hit, using HXHICOUNT and the PS.. cells rather than the
    ''' hard-total fields. Only "H" and "D" can come back: a cell holding "D" gives "D", and every
    ''' other value, including "S" or "R", gives "H". This method has no STAND or SURRENDER label.
    ''' </summary>
    Sub HITorDDsoft13141516afterHIT() 'If After Hitting Soft-house Table is HIT. Although you might lose your Double rights as in Atlantic City
        ' The "H" rows only end the chain early. A cell holding "H" cannot match any "D" row, so
        ' without these rows it would still reach the same "H" default.
        If HXHICOUNT = 13 And VDCARDA = 2 And PS13D2 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 3 And PS13D3 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 4 And PS13D4 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 5 And PS13D5 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 6 And PS13D6 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 7 And PS13D7 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 8 And PS13D8 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 9 And PS13D9 = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 10 And PS13DT = "H" Then
        ElseIf HXHICOUNT = 13 And VDCARDA = 1 And PS13DA = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 2 And PS14D2 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 3 And PS14D3 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 4 And PS14D4 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 5 And PS14D5 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 6 And PS14D6 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 7 And PS14D7 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 8 And PS14D8 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 9 And PS14D9 = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 10 And PS14DT = "H" Then
        ElseIf HXHICOUNT = 14 And VDCARDA = 1 And PS14DA = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 2 And PS15D2 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 3 And PS15D3 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 4 And PS15D4 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 5 And PS15D5 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 6 And PS15D6 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 7 And PS15D7 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 8 And PS15D8 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 9 And PS15D9 = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 10 And PS15DT = "H" Then
        ElseIf HXHICOUNT = 15 And VDCARDA = 1 And PS15DA = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 2 And PS16D2 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 3 And PS16D3 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 4 And PS16D4 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 5 And PS16D5 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 6 And PS16D6 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 7 And PS16D7 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 8 And PS16D8 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 9 And PS16D9 = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 10 And PS16DT = "H" Then
        ElseIf HXHICOUNT = 16 And VDCARDA = 1 And PS16DA = "H" Then


        ElseIf HXHICOUNT = 13 And VDCARDA = 2 And PS13D2 = "D" Then
            ' Worked example: HXHICOUNT = 14, VDCARDA = 5, PS14D5 = "D". The "H" row for 14 and 5
            ' fails, and the "D" rows for 13 fail on the count. The row for 14 and 5 then jumps to
            ' DD, giving "D". The result depends only on the count, VDCARDA and the cell; the
            ' number of cards in the hand plays no part here.
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 3 And PS13D3 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 4 And PS13D4 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 5 And PS13D5 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 6 And PS13D6 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 7 And PS13D7 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 8 And PS13D8 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 9 And PS13D9 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 10 And PS13DT = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 13 And VDCARDA = 1 And PS13DA = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 2 And PS14D2 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 3 And PS14D3 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 4 And PS14D4 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 5 And PS14D5 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 6 And PS14D6 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 7 And PS14D7 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 8 And PS14D8 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 9 And PS14D9 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 10 And PS14DT = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 14 And VDCARDA = 1 And PS14DA = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 2 And PS15D2 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 3 And PS15D3 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 4 And PS15D4 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 5 And PS15D5 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 6 And PS15D6 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 7 And PS15D7 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 8 And PS15D8 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 9 And PS15D9 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 10 And PS15DT = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 15 And VDCARDA = 1 And PS15DA = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 2 And PS16D2 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 3 And PS16D3 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 4 And PS16D4 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 5 And PS16D5 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 6 And PS16D6 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 7 And PS16D7 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 8 And PS16D8 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 9 And PS16D9 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 10 And PS16DT = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 16 And VDCARDA = 1 And PS16DA = "D" Then
            ' Last row. A soft total outside 13 to 16 matches no row and leaves STRATEGY as "H",
            ' so the caller must pick the method that covers the total it holds.
            GoTo DD
        End If


        ' Default result for "H" matches and for anything the chain did not recognise.
        STRATEGY = "H"
        ' Stops the default from running on into DD and becoming "D".
        Exit Sub
' Target of every GoTo DD; the method ends right after this assignment.
DD:     STRATEGY = "D"
    End Sub      'Modules for Checking STRATEGY After HIT On Soft-Card Total.

    ''' <summary>
    ''' Covers soft totals 17 to 19 after a hit and can return "H", "S" or "D". The "S" group is
    ''' tested before the "D" group, but one cell holds one value, so the order only affects how
    ''' many rows run. A cell holding "R" is never tested and ends as "H". A soft total below 17 or
    ''' above 19 matches no row and also ends as "H".
    ''' </summary>
    Sub HITorSTANDorDDsoft171819afterHIT() 'If After Hitting Soft-house Table is HIT. Although you might lose your Double rights as in Atlantic City
        ' Soft totals are read from HXHICOUNT, not HXHARDCOUNT. HXHICOUNT is shared state that
        ' keeps its value between calls, so it must be current before this method runs.
        If HXHICOUNT = 17 And VDCARDA = 2 And PS17D2 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 3 And PS17D3 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 4 And PS17D4 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 5 And PS17D5 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 6 And PS17D6 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 7 And PS17D7 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 8 And PS17D8 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 9 And PS17D9 = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 10 And PS17DT = "H" Then
        ElseIf HXHICOUNT = 17 And VDCARDA = 1 And PS17DA = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 2 And PS18D2 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 3 And PS18D3 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 4 And PS18D4 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 5 And PS18D5 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 6 And PS18D6 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 7 And PS18D7 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 8 And PS18D8 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 9 And PS18D9 = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 10 And PS18DT = "H" Then
        ElseIf HXHICOUNT = 18 And VDCARDA = 1 And PS18DA = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 2 And PS19D2 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 3 And PS19D3 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 4 And PS19D4 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 5 And PS19D5 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 6 And PS19D6 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 7 And PS19D7 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 8 And PS19D8 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 9 And PS19D9 = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 10 And PS19DT = "H" Then
        ElseIf HXHICOUNT = 19 And VDCARDA = 1 And PS19DA = "H" Then

        ElseIf HXHICOUNT = 17 And VDCARDA = 2 And PS17D2 = "S" Then
            ' Worked example: HXHICOUNT = 18, VDCARDA = 7, PS18D7 = "S". The "H" row for 18 and 7
            ' fails, and the "S" rows for 17 fail on the count. This group's row for 18 and 7 then
            ' jumps to STAND, giving "S".
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 3 And PS17D3 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 4 And PS17D4 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 5 And PS17D5 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 6 And PS17D6 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 7 And PS17D7 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 8 And PS17D8 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 9 And PS17D9 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 10 And PS17DT = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 17 And VDCARDA = 1 And PS17DA = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 2 And PS18D2 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 3 And PS18D3 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 4 And PS18D4 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 5 And PS18D5 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 6 And PS18D6 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 7 And PS18D7 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 8 And PS18D8 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 9 And PS18D9 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 10 And PS18DT = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 18 And VDCARDA = 1 And PS18DA = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 2 And PS19D2 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 3 And PS19D3 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 4 And PS19D4 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 5 And PS19D5 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 6 And PS19D6 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 7 And PS19D7 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 8 And PS19D8 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 9 And PS19D9 = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 10 And PS19DT = "S" Then
            GoTo STAND
        ElseIf HXHICOUNT = 19 And VDCARDA = 1 And PS19DA = "S" Then
            GoTo STAND

        ElseIf HXHICOUNT = 17 And VDCARDA = 2 And PS17D2 = "D" Then
            ' Double group. Worked example: HXHICOUNT = 17, VDCARDA = 3, PS17D3 = "D". Every "H"
            ' and "S" row fails because the cell holds neither letter, and the row for 17 and 3
            ' jumps to DD, giving "D".
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 3 And PS17D3 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 4 And PS17D4 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 5 And PS17D5 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 6 And PS17D6 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 7 And PS17D7 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 8 And PS17D8 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 9 And PS17D9 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 10 And PS17DT = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 17 And VDCARDA = 1 And PS17DA = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 2 And PS18D2 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 3 And PS18D3 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 4 And PS18D4 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 5 And PS18D5 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 6 And PS18D6 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 7 And PS18D7 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 8 And PS18D8 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 9 And PS18D9 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 10 And PS18DT = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 18 And VDCARDA = 1 And PS18DA = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 2 And PS19D2 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 3 And PS19D3 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 4 And PS19D4 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 5 And PS19D5 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 6 And PS19D6 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 7 And PS19D7 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 8 And PS19D8 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 9 And PS19D9 = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 10 And PS19DT = "D" Then
            GoTo DD
        ElseIf HXHICOUNT = 19 And VDCARDA = 1 And PS19DA = "D" Then
            ' Last row of the chain; unmatched input leaves through End If to the "H" default.
            GoTo DD
        End If
        ' Default result for "H" matches and for anything the chain did not recognise.
        STRATEGY = "H"
        ' Without this exit the default would run into STAND and end as "S".
        Exit Sub
' Target of every GoTo STAND; the Exit Sub after it keeps the "S" from being replaced by "D" at
' the next label.
STAND:  STRATEGY = "S"
        Exit Sub
' Target of every GoTo DD and the last statement, so no exit is needed before End Sub.
DD:     STRATEGY = "D"
    End Sub      'Modules for Checking STRATEGY After HIT On Soft-Card Total. 

End Module
