' Chooses the action for the first hand by looking up the hand total and the dealer card VDCARDA
' in string cells, and writes a single letter to STRATEGY: H or D, or also P in the pair routine.
' Each routine walks an ElseIf chain in which every row tests one total, one dealer value and one
' cell. A matching D or P row jumps to a numbered label that sets the letter and exits. The H rows
' have empty bodies and fall through to the default H, so any case that matches no D or P row also
' yields H, including a total or dealer value outside the table. Callers must set the cells,
' H1HICOUNT or H1HARDCOUNT, the hand cards and VDCARDA before the call, and read STRATEGY
' afterwards.
Partial Module Module3_Strategy_Dealt_Hand

#Region "EXECUTE PLAY MODULES"

#Region "H17 SOFT 13-14-15-16 TOTALS"

    '  HIT or DD soft 13-14-15-16 totals

    Sub HITorDDsoft13141516()

        'DETERMINE IF HIT
        If H1HICOUNT = 13 And VDCARDA = 2 And PA2D2 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 3 And PA2D3 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 4 And PA2D4 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 5 And PA2D5 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 6 And PA2D6 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 7 And PA2D7 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 8 And PA2D8 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 9 And PA2D9 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 10 And PA2DT = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 13 And VDCARDA = 1 And PA2DA = "H" Then
            'CODE ENTIRE LINE

        ElseIf H1HICOUNT = 14 And VDCARDA = 2 And PA3D2 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 3 And PA3D3 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 4 And PA3D4 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 5 And PA3D5 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 6 And PA3D6 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 7 And PA3D7 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 8 And PA3D8 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 9 And PA3D9 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 10 And PA3DT = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 14 And VDCARDA = 1 And PA3DA = "H" Then
            'CODE ENTIRE LINE

        ElseIf H1HICOUNT = 15 And VDCARDA = 2 And PA4D2 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 3 And PA4D3 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 4 And PA4D4 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 5 And PA4D5 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 6 And PA4D6 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 7 And PA4D7 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 8 And PA4D8 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 9 And PA4D9 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 10 And PA4DT = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 15 And VDCARDA = 1 And PA4DA = "H" Then
            'CODE ENTIRE LINE

        ElseIf H1HICOUNT = 16 And VDCARDA = 2 And PA5D2 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 3 And PA5D3 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 4 And PA5D4 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 5 And PA5D5 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 6 And PA5D6 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 7 And PA5D7 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 8 And PA5D8 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 9 And PA5D9 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 10 And PA5DT = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HICOUNT = 16 And VDCARDA = 1 And PA5DA = "H" Then
            'CODE ENTIRE LINE

            'DETERMINE DD
        ElseIf H1HICOUNT = 13 And VDCARDA = 2 And PA2D2 = "D" Then
            ' A D in the cell for this total and dealer card sends control to label 8. The cell
            ' group is the total minus 11: soft 13 reads the PA2 cells, 14 reads PA3, 15 reads PA4
            ' and 16 reads PA5. Dealer value 1 reads the DA cell and 10 reads the DT cell.
            ' Example: H1HICOUNT = 15 with VDCARDA = 6 tests PA4D6, and a D there ends the routine
            ' with STRATEGY = D. The H rows above are checked first, but a cell equal to H cannot
            ' equal D, so the order does not change the result.
            GoTo 8

        ElseIf H1HICOUNT = 13 And VDCARDA = 3 And PA2D3 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 4 And PA2D4 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 5 And PA2D5 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 6 And PA2D6 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 7 And PA2D7 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 8 And PA2D8 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 9 And PA2D9 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 10 And PA2DT = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 13 And VDCARDA = 1 And PA2DA = "D" Then
            GoTo 8

        ElseIf H1HICOUNT = 14 And VDCARDA = 2 And PA3D2 = "D" Then
            ' Soft 14 rows use the PA3 cells. A cell that is empty or holds any letter other than
            ' H or D matches neither block and ends as H.
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 3 And PA3D3 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 4 And PA3D4 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 5 And PA3D5 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 6 And PA3D6 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 7 And PA3D7 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 8 And PA3D8 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 9 And PA3D9 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 10 And PA3DT = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 14 And VDCARDA = 1 And PA3DA = "D" Then
            GoTo 8

        ElseIf H1HICOUNT = 15 And VDCARDA = 2 And PA4D2 = "D" Then
            ' Soft 15 rows use the PA4 cells, with the same dealer-value columns as the rows
            ' above.
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 3 And PA4D3 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 4 And PA4D4 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 5 And PA4D5 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 6 And PA4D6 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 7 And PA4D7 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 8 And PA4D8 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 9 And PA4D9 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 10 And PA4DT = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 15 And VDCARDA = 1 And PA4DA = "D" Then
            GoTo 8

        ElseIf H1HICOUNT = 16 And VDCARDA = 2 And PA5D2 = "D" Then
            ' Soft 16 rows use the PA5 cells. Any total above 16 never reaches a D row and so
            ' always gets the H default.
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 3 And PA5D3 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 4 And PA5D4 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 5 And PA5D5 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 6 And PA5D6 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 7 And PA5D7 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 8 And PA5D8 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 9 And PA5D9 = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 10 And PA5DT = "D" Then
            GoTo 8
        ElseIf H1HICOUNT = 16 And VDCARDA = 1 And PA5DA = "D" Then
            ' This is the last D test: soft 16 against an ace, where VDCARDA = 1, reads PA5DA.
            GoTo 8
        End If

        ' This line is reached when an H row matched or when no row matched at all, so H is both
        ' the table's hit answer and the fallback. For example, H1HICOUNT = 17 matches nothing
        ' here and still gets H.
        STRATEGY = "H"
        ' Exit here so that execution does not run on into label 8 and overwrite the H with D.
        Exit Sub

8:      STRATEGY = "D"
        Exit Sub

    End Sub

#End Region

#Region "H17 PAIRS 55-2222-33332T-66-7A-8-99-AA"

    ''' <summary>
    ''' Decides hit, double or split for two equal cards with a hard total of 10, reading the P55
    ''' cells for the dealer card. As in the soft routine, the H rows fall through to the default. D
    ''' rows jump to label 8 and P rows jump to label 9.
    ''' </summary>
    Sub HITorDDorSPLITpair55()
        ' Assume ACE higher than TEN

        '    DETERMINE IF HIT
        If H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P55D2 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P55D3 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P55D4 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P55D5 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P55D6 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P55D7 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P55D8 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P55D9 = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P55DT = "H" Then
            'CODE ENTIRE LINE
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P55DA = "H" Then
            'CODE ENTIRE LINE
            'DETERMINE DD
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P55D2 = "D" Then
            ' Every row repeats the equal-card test, so two unequal cards that total 10, such as 6
            ' and 4, match none of these rows and end with the H default. Example: 5 and 5 against
            ' VDCARDA = 9 reads P55D9, and a D there sets STRATEGY = D.
            GoTo 8

        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P55D3 = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P55D4 = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P55D5 = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P55D6 = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P55D7 = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P55D8 = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P55D9 = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P55DT = "D" Then
            GoTo 8
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P55DA = "D" Then
            GoTo 8
            'DETERMINE SPLIT
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 2 And P55D2 = "P" Then
            ' A P in the same cell routes to label 9 instead. The D rows come first, but a cell
            ' that equals D cannot equal P, so each cell matches at most one of the two blocks.
            GoTo 9

        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 3 And P55D3 = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 4 And P55D4 = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 5 And P55D5 = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 6 And P55D6 = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 7 And P55D7 = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 8 And P55D8 = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 9 And P55D9 = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 10 And P55DT = "P" Then
            GoTo 9
        ElseIf H1HARDCOUNT = 10 And VH1CARD1 = VH1CARD2 And VDCARDA = 1 And P55DA = "P" Then
            ' An ace up-card is VDCARDA = 1 and reads P55DA. This is the last cell checked before
            ' the default.
            GoTo 9
        End If

        ' This is the result for H cells, for cells holding any other unmatched letter, and for
        ' any hand that is not two equal cards totalling a hard 10.
        STRATEGY = "H"
        ' Exit here so that the default H is not replaced by running through labels 8 and 9.
        Exit Sub

8:      STRATEGY = "D"
        ' Exit here so that the D result does not fall through into label 9, which would overwrite
        ' it with P.
        Exit Sub

9:      STRATEGY = "P"
        ' This is the split outcome selected by the DETERMINE SPLIT rows. It is reached only
        ' through a GoTo 9, never by falling through.
        Exit Sub

    End Sub

#End Region

#End Region

End Module
