' Decides the player's next blackjack move after a hit, and whether the dealer draws or stands, by
' reading shared module-level totals and writing shared result fields. The player routines compare
' a low and a high total. They settle busts and the optional five-card 21 and six-card rules
' first, then either act on a soft total directly or jump to a hard-total section. Middle totals
' go to strategy helpers, and the STRATEGY letter each helper leaves is mapped to DECISION.
' HXSTANDCOUNT is recorded on stand, surrender or bust, and DDHANDX on a double. The dealer
' routine sets ResultDealer and DCOUNT from two dealer totals and the DealerStand17 setting.
Partial Module Module1_General

    ''' <summary>
    ''' Callers fill HXLOCOUNT, HXHICOUNT and the VHXCARD5/VHXCARD6 slots first, then read DECISION,
    ''' HXSTANDCOUNT and DDHANDX; every path ends in Exit Sub after writing one DECISION.
    ''' </summary>
    Public Sub PLAYERdrawDECIDEafterHIT()

        If HXLOCOUNT = HXHICOUNT Then

        ElseIf HXLOCOUNT > 21 And HXHICOUNT > 21 Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"
            Exit Sub

        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXHICOUNT = 21 And FiveCard21 = "Yes" Then
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXLOCOUNT = 21 And FiveCard21 = "Yes" Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD6 > 0 And HXHICOUNT < 21 And SixCard20 = "Yes" Then
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD6 > 0 And HXLOCOUNT < 21 And SixCard20 = "Yes" Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf HXHICOUNT > 21 And HXLOCOUNT < 22 Then
            HXHARDCOUNT = HXLOCOUNT
            GoTo hardpathpph

        ElseIf HXLOCOUNT = HXHICOUNT Then
            HXHARDCOUNT = HXHICOUNT
            GoTo hardpathpph

        ElseIf 19 < HXHICOUNT And HXHICOUNT < 22 Then
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 16 < HXHICOUNT And HXHICOUNT < 20 Then
            HITorSTANDorDDsoft171819afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            ElseIf STRATEGY = "S" Then
                HXSTANDCOUNT = HXHICOUNT
                DECISION = "STAND"
            Else
                DECISION = "DOUBLE"
                DDHANDX = 2
            End If
            Exit Sub

        Else
            HITorDDsoft13141516afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            Else
                DECISION = "DOUBLE"
                DDHANDX = 2
            End If
            Exit Sub
        End If

        'Check for Hard Total Hand
hardpathpph:

        If VHXCARD5 > 0 And HXHARDCOUNT = 21 And FiveCard21 = "Yes" Then
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD6 > 0 And HXHARDCOUNT < 21 And SixCard20 = "Yes" Then
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 5 < HXHARDCOUNT And HXHARDCOUNT < 12 Then
            HITorDDorSURhard67891011afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            ElseIf STRATEGY = "D" Then
                DECISION = "DOUBLE"
                DDHANDX = 2
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If
            Exit Sub

        ElseIf 11 < HXHARDCOUNT And HXHARDCOUNT < 18 Then
            HITorSTANDorSURhard121314151617afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            ElseIf STRATEGY = "S" Then
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If
            Exit Sub

        ElseIf 17 < HXHARDCOUNT And HXHARDCOUNT < 22 Then
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        Else
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "BUST"
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Same decision tree as PLAYERdrawDECIDEafterHIT for a split hand; the only difference is that
    ''' the four strategy lookups call the SPLIThand helpers, so a rule change must be made in both
    ''' routines.
    ''' </summary>
    Public Sub SPLIThandPLAYERdrawDECIDEafterHIT()

        If HXLOCOUNT = HXHICOUNT Then

        ElseIf HXLOCOUNT > 21 And HXHICOUNT > 21 Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"
            Exit Sub

        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXHICOUNT = 21 And FiveCard21 = "Yes" Then
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXLOCOUNT = 21 And FiveCard21 = "Yes" Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD6 > 0 And HXHICOUNT < 21 And SixCard20 = "Yes" Then
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD6 > 0 And HXLOCOUNT < 21 And SixCard20 = "Yes" Then
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf HXHICOUNT > 21 And HXLOCOUNT < 22 Then
            HXHARDCOUNT = HXLOCOUNT
            GoTo hardpathpph

        ElseIf HXLOCOUNT = HXHICOUNT Then
            HXHARDCOUNT = HXHICOUNT
            GoTo hardpathpph

        ElseIf 19 < HXHICOUNT And HXHICOUNT < 22 Then
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 16 < HXHICOUNT And HXHICOUNT < 20 Then
            SPLIThandHITorSTANDorDDsoft171819afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            ElseIf STRATEGY = "S" Then
                HXSTANDCOUNT = HXHICOUNT
                DECISION = "STAND"
            Else
                DECISION = "DOUBLE"
                DDHANDX = 2
            End If
            Exit Sub

        Else
            SPLIThandHITorDDsoft13141516afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            Else
                DECISION = "DOUBLE"
                DDHANDX = 2
            End If
            Exit Sub
        End If

        'Check for Hard Total Hand
hardpathpph:

        If VHXCARD5 > 0 And HXHARDCOUNT = 21 And FiveCard21 = "Yes" Then
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf VHXCARD6 > 0 And HXHARDCOUNT < 21 And SixCard20 = "Yes" Then
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        ElseIf 5 < HXHARDCOUNT And HXHARDCOUNT < 12 Then
            SPLIThandHITorDDorSURhard67891011afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            ElseIf STRATEGY = "D" Then
                DECISION = "DOUBLE"
                DDHANDX = 2
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If
            Exit Sub

        ElseIf 11 < HXHARDCOUNT And HXHARDCOUNT < 18 Then
            SPLIThandHITorSTANDorSURhard121314151617afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
            ElseIf STRATEGY = "S" Then
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If
            Exit Sub

        ElseIf 17 < HXHARDCOUNT And HXHARDCOUNT < 22 Then
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
            Exit Sub

        Else
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "BUST"
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Picks between DCOUNT1 and DCOUNT2 and sets ResultDealer to BUST, STAND or DRAW; DCOUNT is
    ''' written only on STAND.
    ''' </summary>
    Public Sub DEALERdrawDECISION()

        If DCOUNT1 > 21 And DCOUNT2 > 21 Then
            ResultDealer = "BUST"

        ElseIf DCOUNT1 = DCOUNT2 Then
            If 16 < DCOUNT2 And DCOUNT2 < 22 Then
                DCOUNT = DCOUNT2
                ResultDealer = "STAND"
            Else
                ResultDealer = "DRAW"
            End If

        ElseIf DealerStand17 = "No" Then
            If 17 < DCOUNT2 And DCOUNT2 < 22 Then
                DCOUNT = DCOUNT2
                ResultDealer = "STAND"
            ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then
                DCOUNT = DCOUNT1
                ResultDealer = "STAND"
            Else
                ResultDealer = "DRAW"
            End If

        ElseIf 16 < DCOUNT2 And DCOUNT2 < 22 Then
            DCOUNT = DCOUNT2
            ResultDealer = "STAND"
        ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then
            DCOUNT = DCOUNT1
            ResultDealer = "STAND"
        Else
            ResultDealer = "DRAW"
        End If

    End Sub

End Module
