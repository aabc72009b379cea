Partial Module Module1_General
    Public DealerStand17, FiveCard21, SixCard20, ResultDealer As String
    Public VHXCARD5, VHXCARD6, DCOUNT, DCOUNT1, DCOUNT2, HXHICOUNT, HXLOCOUNT As Integer
    Public HXSTANDCOUNT, HXHARDCOUNT As Integer
    Public STRATEGY, DECISION As String, DDHANDX As Integer

    Public Sub PLAYERdrawDECIDEafterHIT()
        ' Equal counts skip every check here and go straight to the hard-hand rules below, which
        ' read HXHARDCOUNT as it already stands.
        If HXLOCOUNT = HXHICOUNT Then
        ElseIf HXLOCOUNT > 21 And HXHICOUNT > 21 Then         'PSOFT  XA
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"
            Exit Sub
        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXHICOUNT = 21 And FiveCard21 = "Yes" Then    'you have  5 NON BUST      CARDS
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub
        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXLOCOUNT = 21 And FiveCard21 = "Yes" Then    'you have  5 NON BUST      CARDS
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub
        ElseIf VHXCARD6 > 0 And HXHICOUNT < 21 And SixCard20 = "Yes" Then    'you have  6 NON BUST      CARDS
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub
        ElseIf VHXCARD6 > 0 And HXLOCOUNT < 21 And SixCard20 = "Yes" Then    'you have  6 NON BUST      CARDS
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub
        ElseIf HXHICOUNT > 21 And HXLOCOUNT < 22 Then    'you have a soft hand with an ACE and 1 to 10
            HXHARDCOUNT = HXLOCOUNT
        ElseIf HXLOCOUNT = HXHICOUNT Then    'you have a soft hand with an ACE and 1 to 10 and the hands are the same
            HXHARDCOUNT = HXHICOUNT

        Else
            If 19 < HXHICOUNT And HXHICOUNT < 22 Then     'you have a soft hand with 2 cards an ACE and 9 or 10
                HXSTANDCOUNT = HXHICOUNT
                DECISION = "STAND"
                Exit Sub
            ElseIf 16 < HXHICOUNT And HXHICOUNT < 20 Then     'you have a soft hand with 2 cards an ACE and 6 or 7or 8
                ' The helper sets STRATEGY. "H" hits, "S" stands, and any other value doubles.
                HITorSTANDorDDsoft171819afterHIT()
                If STRATEGY = "H" Then
                    DECISION = "HIT"
                    Exit Sub
                ElseIf STRATEGY = "S" Then
                    HXSTANDCOUNT = HXHICOUNT
                    DECISION = "STAND"
                    Exit Sub
                Else
                    ' A double records no stand count; DDHANDX = 2 marks the doubled hand.
                    DECISION = "DOUBLE"
                    DDHANDX = 2
                    Exit Sub
                End If
            Else                         'you have a soft hand with 2 cards an ACE and 2 to 5
                HITorDDsoft13141516afterHIT()
                If STRATEGY = "H" Then
                    DECISION = "HIT"
                    Exit Sub
                Else
                    DECISION = "DOUBLE"
                    DDHANDX = 2
                    Exit Sub
                End If
            End If
        End If
        If VHXCARD5 > 0 And HXHARDCOUNT = 21 And FiveCard21 = "Yes" Then    'you have  5 NON BUST      CARDS
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
        ElseIf VHXCARD6 > 0 And HXHARDCOUNT < 21 And SixCard20 = "Yes" Then            'you have 6 NON BUST      CARDS
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
        ElseIf 5 < HXHARDCOUNT And HXHARDCOUNT < 12 Then         'you have a hard hand between 6 and 11
            ' Any STRATEGY other than "H" or "D" surrenders.
            HITorDDorSURhard67891011afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
                Exit Sub
            ElseIf STRATEGY = "D" Then
                DECISION = "DOUBLE"
                DDHANDX = 2
                Exit Sub
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
                Exit Sub
            End If
        ElseIf 11 < HXHARDCOUNT And HXHARDCOUNT < 18 Then       'you have a hard hand between 12 and 17

            ' Any STRATEGY other than "H" or "S" surrenders. Nothing follows the If, so these
            ' branches end the sub without Exit Sub.
            HITorSTANDorSURhard121314151617afterHIT()

            If STRATEGY = "H" Then
                DECISION = "HIT"
                Exit Sub
            ElseIf STRATEGY = "S" Then
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If
        ElseIf 17 < HXHARDCOUNT And HXHARDCOUNT < 22 Then        'if you have a hard hand between 18 and 21
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
        Else                       'if you have a bust hand
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "BUST"
        End If

    End Sub

    ''' <summary>
    ''' This has the same check order as PLAYERdrawDECIDEafterHIT, but calls the split-hand strategy
    ''' helpers. A threshold changed in one must be changed in the other.
    ''' </summary>
    Public Sub SPLIThandPLAYERdrawDECIDEafterHIT()
        If HXLOCOUNT = HXHICOUNT Then
        ElseIf HXLOCOUNT > 21 And HXHICOUNT > 21 Then         'PSOFT  XA
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "BUST"
            Exit Sub
        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXHICOUNT = 21 And FiveCard21 = "Yes" Then    'you have  5 NON BUST      CARDS
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub
        ElseIf VHXCARD5 > 0 And VHXCARD6 = 0 And HXLOCOUNT = 21 And FiveCard21 = "Yes" Then    'you have  5 NON BUST      CARDS
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub
        ElseIf VHXCARD6 > 0 And HXHICOUNT < 21 And SixCard20 = "Yes" Then    'you have  6 NON BUST      CARDS
            HXSTANDCOUNT = HXHICOUNT
            DECISION = "STAND"
            Exit Sub
        ElseIf VHXCARD6 > 0 And HXLOCOUNT < 21 And SixCard20 = "Yes" Then    'you have  6 NON BUST      CARDS
            HXSTANDCOUNT = HXLOCOUNT
            DECISION = "STAND"
            Exit Sub


        ElseIf HXHICOUNT > 21 And HXLOCOUNT < 22 Then    'you have a soft hand with an ACE and 1 to 10
            HXHARDCOUNT = HXLOCOUNT
        ElseIf HXLOCOUNT = HXHICOUNT Then    'you have a soft hand with an ACE and 1 to 10 and the hands are the same
            HXHARDCOUNT = HXHICOUNT

        Else
            If 19 < HXHICOUNT And HXHICOUNT < 22 Then     'you have a soft hand with 2 cards an ACE and 9 or 10
                HXSTANDCOUNT = HXHICOUNT
                DECISION = "STAND"
                Exit Sub
            ElseIf 16 < HXHICOUNT And HXHICOUNT < 20 Then     'you have a soft hand with 2 cards an ACE and 6 or 7or 8
                SPLIThandHITorSTANDorDDsoft171819afterHIT()
                If STRATEGY = "H" Then
                    DECISION = "HIT"
                    Exit Sub
                ElseIf STRATEGY = "S" Then
                    HXSTANDCOUNT = HXHICOUNT
                    DECISION = "STAND"
                    Exit Sub
                Else
                    DECISION = "DOUBLE"
                    DDHANDX = 2
                    Exit Sub
                End If
            Else                         'you have a soft hand with 2 cards an ACE and 2 to 5
                SPLIThandHITorDDsoft13141516afterHIT()
                If STRATEGY = "H" Then
                    DECISION = "HIT"
                    Exit Sub
                Else
                    DECISION = "DOUBLE"
                    DDHANDX = 2
                    Exit Sub
                End If
            End If
        End If

        If VHXCARD5 > 0 And HXHARDCOUNT = 21 And FiveCard21 = "Yes" Then    'you have  5 NON BUST      CARDS
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
        ElseIf VHXCARD6 > 0 And HXHARDCOUNT < 21 And SixCard20 = "Yes" Then            'you have 6 NON BUST      CARDS
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
        ElseIf 5 < HXHARDCOUNT And HXHARDCOUNT < 12 Then         'you have a hard hand between 6 and 11

            SPLIThandHITorDDorSURhard67891011afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
                Exit Sub
            ElseIf STRATEGY = "D" Then
                DECISION = "DOUBLE"
                DDHANDX = 2
                Exit Sub
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
                Exit Sub
            End If
        ElseIf 11 < HXHARDCOUNT And HXHARDCOUNT < 18 Then       'you have a hard hand between 12 and 17
            SPLIThandHITorSTANDorSURhard121314151617afterHIT()
            If STRATEGY = "H" Then
                DECISION = "HIT"
                Exit Sub
            ElseIf STRATEGY = "S" Then
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "STAND"
            Else
                HXSTANDCOUNT = HXHARDCOUNT
                DECISION = "SURRENDER"
            End If
        ElseIf 17 < HXHARDCOUNT And HXHARDCOUNT < 22 Then        'if you have a hard hand between 18 and 21
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "STAND"
        Else                       'if you have a bust hand
            HXSTANDCOUNT = HXHARDCOUNT
            DECISION = "BUST"
        End If

    End Sub

    Public Sub DEALERdrawDECISION()
        ' With equal counts, the soft-17 rule cannot apply.
        If DCOUNT1 = DCOUNT2 Then     'IF BOTH COUNTS ARE THE SAME
            If DCOUNT1 > 21 Then                        'IF YOU GET A BUST
                ResultDealer = "BUST"
            ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then   'IF YOU GET 17 or MORE
                ' DCOUNT is set only when the dealer stands; BUST and DRAW leave it unchanged.
                DCOUNT = DCOUNT1
                ResultDealer = "STAND"
            Else
                ResultDealer = "DRAW"             'IF YOU GET LESS THAN 17
            End If
        Else                              'IF THE COUNTS DIFFER
            ' Only DCOUNT1 is tested for bust. DCOUNT2 over 21 is handled below by falling back to
            ' DCOUNT1.
            If DCOUNT1 > 21 Then                        'IF YOU GET A BUST
                ResultDealer = "BUST"
            ElseIf DealerStand17 = "No" Then        ' IF DEALER HITS ON SOFT 17
                ' This must precede the 17-to-21 range tests, or a DCOUNT2 of 17 would stand.
                If DCOUNT2 = 17 Then
                    ResultDealer = "DRAW"
                ElseIf 17 < DCOUNT2 And DCOUNT2 < 22 Then
                    DCOUNT = DCOUNT2
                    ResultDealer = "STAND"
                ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then
                    DCOUNT = DCOUNT1
                    ResultDealer = "STAND"
                Else
                    ResultDealer = "DRAW"
                End If
            Else                                        'IF DEALER STANDS ON SOFT 17
                If 16 < DCOUNT2 And DCOUNT2 < 22 Then
                    DCOUNT = DCOUNT2
                    ResultDealer = "STAND"
                ElseIf 16 < DCOUNT1 And DCOUNT1 < 22 Then   'IF YOU GET 17 or MORE
                    DCOUNT = DCOUNT1
                    ResultDealer = "STAND"
                Else
                    ResultDealer = "DRAW"
                End If
            End If

        End If

    End Sub

End Module
