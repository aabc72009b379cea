Partial Module Module1_General
    Private ReadOnly UpCards() As String = {"D2", "D3", "D4", "D5", "D6", "D7", "D8", "D9", "DT", "DA"}
    Private ReadOnly PairRows() As String = {"P22", "P33", "P44", "P55", "P66", "P77", "P88", "P99", "PTT", "PAA"}
    ' Rows whose forbidden double stands instead of hitting: soft 18 and 19.
    Private ReadOnly StandRows() As String = {"PA7", "PA8", "PS18", "PS19", "SPA7", "SPA8", "SpPS18", "SpPS19"}

    Private Function CELLvalue(ByVal name As String) As String
        Return GetType(Module1_General).GetField(name).GetValue(Nothing)
    End Function

    Private Sub SETcell(ByVal name As String, ByVal value As String)
        GetType(Module1_General).GetField(name).SetValue(Nothing, value)
    End Sub

    ''' <summary>The 34 insurance cells, in the dealt chart's row order (PlayStrategy(1110 ... 1143)).</summary>
    Private Function INSURANCEcells() As String()
        Dim cells(33) As String
        For t As Integer = 5 To 19 : cells(t - 5) = "IP" & t & "DA" : Next
        For t As Integer = 2 To 9 : cells(13 + t) = "IPA" & t & "DA" : Next
        cells(23) = "IPATDA"
        For i As Integer = 0 To 9 : cells(24 + i) = "I" & PairRows(i) & "DA" : Next
        Return cells
    End Function

    ''' <summary>Copies one chart row, from PlayStrategy(start) (its 2 up-card) on, into its cells.</summary>
    Private Sub COPYrow(ByVal row As String, ByVal start As Integer)
        For c As Integer = 0 To 9
            SETcell(row & UpCards(c), PlayStrategy(start + c))
        Next
    End Sub

    ''' <summary>
    ''' Copies the chart in use, PlayStrategy, into the cell variables that the strategy subs read
    ''' (every row they read, by the chart file layout: dealt hand, after hit, split hand, split
    ''' hand after hit), and the 34 insurance codes into the IP cells.
    ''' </summary>
    Sub PLAYstrategyTOarray()
        For t As Integer = 5 To 17 : COPYrow("P" & t, 10 * (t - 5)) : Next
        For t As Integer = 2 To 8
            COPYrow("PA" & t, 150 + 10 * (t - 2))
            COPYrow("SPA" & t, 770 + 10 * (t - 2))
        Next
        For i As Integer = 0 To 9 : COPYrow(PairRows(i), 240 + 10 * i) : Next
        For t As Integer = 6 To 17
            COPYrow("PH" & t, 340 + 10 * (t - 6))
            COPYrow("SpPH" & t, 860 + 10 * (t - 6))
        Next
        For t As Integer = 13 To 19
            COPYrow("PS" & t, 500 + 10 * (t - 13))
            COPYrow("SpPS" & t, 1020 + 10 * (t - 13))
        Next
        For t As Integer = 4 To 17 : COPYrow("SP" & t, 590 + 10 * (t - 4)) : Next
        COPYrow("SPAA", 760)
        Dim insurance() As String = INSURANCEcells()
        For k As Integer = 0 To 33
            SETcell(insurance(k), PlayStrategy(1110 + k))
        Next
    End Sub

    ''' <summary>
    ''' A letter that the rules forbid in these rows changes. A D becomes H, or S on soft 18 and 19.
    ''' An R becomes the row's letter against the next lower up-card that is not R (A looks at T),
    ''' the play the chart gives without surrender; H where there is none.
    ''' </summary>
    Private Sub FORBIDplay(ByVal letter As String, ByVal rows As String)
        For Each row As String In rows.Split(" "c)
            For c As Integer = 0 To 9
                If CELLvalue(row & UpCards(c)) = letter Then
                    Dim play As String = "H"
                    If letter = "R" Then
                        For lower As Integer = c - 1 To 0 Step -1
                            If CELLvalue(row & UpCards(lower)) <> "R" Then
                                play = CELLvalue(row & UpCards(lower))
                                Exit For
                            End If
                        Next
                    ElseIf Array.IndexOf(StandRows, row) >= 0 Then
                        play = "S"
                    End If
                    SETcell(row & UpCards(c), play)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Changes the cell variables (never PlayStrategy) where the game rules forbid the play the
    ''' chart gives, so the chart survives a change of rules. SETplayOPTIONSperRULES runs first.
    ''' </summary>
    Sub SETplaySTRATEGYperRULES()
        If InsuranceAvail = "No" Then
            For Each name As String In INSURANCEcells() : SETcell(name, "-") : Next
        End If

        ' Without splits a pair plays as the total of its two cards.
        If MaxNumberSplits = 0 Then
            Dim sameTotal() As Integer = {-1, 10, 30, 50, 70, 90, 110, 130, -1, -1}
            Dim noPair() As String = {"H", "", "", "", "", "", "", "", "S", "H"}
            For i As Integer = 0 To 9
                For c As Integer = 0 To 9
                    If CELLvalue(PairRows(i) & UpCards(c)) = "P" Then
                        If sameTotal(i) < 0 Then
                            SETcell(PairRows(i) & UpCards(c), noPair(i))
                        Else
                            SETcell(PairRows(i) & UpCards(c), PlayStrategy(sameTotal(i) + c))
                        End If
                    End If
                Next
            Next
        End If

        Const AfterHitHard As String = "PH6 PH7 PH8 PH12 PH13 PH14 PH15 PH16 PH17"
        Const SplitHard As String = "SP4 SP5 SP6 SP7 SP8 SP12 SP13 SP14 SP15 SP16 SP17"
        Const SplitAfterHitHard As String = "SpPH6 SpPH7 SpPH8 SpPH12 SpPH13 SpPH14 SpPH15 SpPH16 SpPH17"
        If Surrender = "No" Then FORBIDplay("R", "P5 P6 P7 P8 P12 P13 P14 P15 P16 P17 P22 P33 P44 P66 P77 P88 " & AfterHitHard & " " & SplitHard & " " & SplitAfterHitHard)
        If SurrenderOnAny = "No" Then FORBIDplay("R", AfterHitHard & " " & SplitAfterHitHard)
        If SurrenderAfterSplit = "No" Then FORBIDplay("R", SplitHard & " " & SplitAfterHitHard)

        ' With both rules checked the 9-11 rule decides, as on the charts' options.
        If DblOnly1011 = "Yes" And DblOnly91011 <> "Yes" Then
            FORBIDplay("D", "P8 P9 P44")
        ElseIf DblOnly91011 = "Yes" Then
            FORBIDplay("D", "P8 P44")
        End If
        If DblOnly91011 = "Yes" Then
            FORBIDplay("D", "PH8 SP8 SpPH8")
        ElseIf DblOnly1011 = "Yes" Then
            FORBIDplay("D", "PH8 PH9 SP8 SP9 SpPH8 SpPH9")
        End If
        Const AfterHitSoft As String = "PS13 PS14 PS15 PS16 PS17 PS18 PS19"
        Const SplitAfterHitSoft As String = "SpPS13 SpPS14 SpPS15 SpPS16 SpPS17 SpPS18 SpPS19"
        Const SplitSoft As String = "SPA2 SPA3 SPA4 SPA5 SPA6 SPA7 SPA8"
        If DoubleOnSoft = "No" Then FORBIDplay("D", "PA2 PA3 PA4 PA5 PA6 PA7 PA8 " & AfterHitSoft & " " & SplitSoft & " " & SplitAfterHitSoft)
        If DoubleAfterDraw = "No" Then FORBIDplay("D", "PH8 PH9 PH10 PH11 SpPH8 SpPH9 SpPH10 SpPH11 " & AfterHitSoft & " " & SplitAfterHitSoft)
        If DoubleAfterSplit = "No" Then FORBIDplay("D", "SP8 SP9 SP10 SP11 SpPH8 SpPH9 SpPH10 SpPH11 " & SplitSoft & " " & SplitAfterHitSoft)
    End Sub
End Module
