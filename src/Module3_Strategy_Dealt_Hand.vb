' Both routines read card values and strategy-table flags from shared fields in Module1_General
' and write one decision back to it. INSURANCEbet sets InsurStrategy to "Yes" or "No", and
' SPLITorHITAces sets STRATEGY to "H" or "P". Neither takes arguments or returns a value, so the
' caller must fill the card fields and flag tables before the call and read the result field
' afterwards. Each routine runs its checks from top to bottom, jumps to a result label on the
' first match, and otherwise falls through to a default.
Partial Module Module3_Strategy_Dealt_Hand


    ''' <summary>
    ''' Two tables are checked in turn: first the exact pair of card values, then the H1LOCOUNT
    ''' total, and a match in either gives "Yes". A hand whose pair flag is not "I" still reaches
    ''' the total checks, so it can get "Yes" there.
    ''' </summary>
    Public Sub INSURANCEbet()
RDO0D8A0:
        ' Equal pairs with values 2 through 10 each have their own flag, and a flag counts only
        ' when it is exactly "I".
        If Module1_General.VH1CARD1 = 2 And Module1_General.VH1CARD2 = 2 And Module1_General.IP22DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 3 And Module1_General.VH1CARD2 = 3 And Module1_General.IP33DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 4 And Module1_General.VH1CARD2 = 4 And Module1_General.IP44DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 5 And Module1_General.VH1CARD2 = 5 And Module1_General.IP55DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 6 And Module1_General.VH1CARD2 = 6 And Module1_General.IP66DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 7 And Module1_General.VH1CARD2 = 7 And Module1_General.IP77DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 8 And Module1_General.VH1CARD2 = 8 And Module1_General.IP88DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 9 And Module1_General.VH1CARD2 = 9 And Module1_General.IP99DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 10 And Module1_General.VH1CARD2 = 10 And Module1_General.IPTTDA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 1 And Module1_General.IPAADA = "I" Then GoTo RDO1C52
        ' Hands with a 1 and another card value use the same flag whichever card came first. For
        ' example, 1 and 7 here and 7 and 1 below both test IPA7DA.
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 2 And Module1_General.IPA2DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 3 And Module1_General.IPA3DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 4 And Module1_General.IPA4DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 5 And Module1_General.IPA5DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 6 And Module1_General.IPA6DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 7 And Module1_General.IPA7DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 8 And Module1_General.IPA8DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 9 And Module1_General.IPA9DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 1 And Module1_General.VH1CARD2 = 10 And Module1_General.IPATDA = "I" Then GoTo RDO1C52
        ' These mirror the lines above with the card order swapped. Two different non-1 values,
        ' such as 2 and 3, match nothing in this block and go on to the total checks.
        If Module1_General.VH1CARD1 = 2 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA2DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 3 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA3DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 4 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA4DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 5 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA5DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 6 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA6DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 7 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA7DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 8 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA8DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 9 And Module1_General.VH1CARD2 = 1 And Module1_General.IPA9DA = "I" Then GoTo RDO1C52
        If Module1_General.VH1CARD1 = 10 And Module1_General.VH1CARD2 = 1 And Module1_General.IPATDA = "I" Then GoTo RDO1C52

RDO0D59F:
        ' These checks apply only when H1LOCOUNT equals H1HICOUNT and the value lies in 5 through
        ' 19. For example, a 2 and a 3 with both counts at 5 and IP5DA = "I" gives "Yes". Unequal
        ' counts, or a value outside that range, always reach "No".
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 5 And Module1_General.IP5DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 6 And Module1_General.IP6DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 7 And Module1_General.IP7DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 8 And Module1_General.IP8DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 9 And Module1_General.IP9DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 10 And Module1_General.IP10DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 11 And Module1_General.IP11DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 12 And Module1_General.IP12DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 13 And Module1_General.IP13DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 14 And Module1_General.IP14DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 15 And Module1_General.IP15DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 16 And Module1_General.IP16DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 17 And Module1_General.IP17DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 18 And Module1_General.IP18DA = "I" Then GoTo RDO1C52
        If Module1_General.H1LOCOUNT = Module1_General.H1HICOUNT And Module1_General.H1LOCOUNT = 19 And Module1_General.IP19DA = "I" Then GoTo RDO1C52
' Default result, reached when no check above matched.
RDO102C:
        Module1_General.InsurStrategy = "No"
        Exit Sub
' Target of every "Yes" jump, whether the match came from the pair table or the total table.
RDO1C52:
        Module1_General.InsurStrategy = "Yes"
        Exit Sub
    End Sub

    ''' <summary>
    ''' One flag from the PAAD table is chosen by VDCARDA, which runs from 1 to 10, and that flag
    ''' decides between "H" and "P". Since each VDCARDA value selects a single flag, running the "H"
    ''' checks before the "P" checks does not change the result.
    ''' </summary>
    Public Sub SPLITorHITAces()
RDO1E4E:
        ' A flag of "H" gives "H" at once. A flag that is neither "H" nor "P" is handled by the
        ' fall-through below.
        If Module1_General.VDCARDA = 2 And Module1_General.PAAD2 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 3 And Module1_General.PAAD3 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 4 And Module1_General.PAAD4 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 5 And Module1_General.PAAD5 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 6 And Module1_General.PAAD6 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 7 And Module1_General.PAAD7 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 8 And Module1_General.PAAD8 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 9 And Module1_General.PAAD9 = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 10 And Module1_General.PAADT = "H" Then GoTo RDO23AE
        If Module1_General.VDCARDA = 1 And Module1_General.PAADA = "H" Then GoTo RDO23AE
        ' "P" is returned only from this block. For example, VDCARDA = 6 with PAAD6 = "P" gives
        ' "P".
        If Module1_General.VDCARDA = 2 And Module1_General.PAAD2 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 3 And Module1_General.PAAD3 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 4 And Module1_General.PAAD4 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 5 And Module1_General.PAAD5 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 6 And Module1_General.PAAD6 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 7 And Module1_General.PAAD7 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 8 And Module1_General.PAAD8 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 9 And Module1_General.PAAD9 = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 10 And Module1_General.PAADT = "P" Then GoTo RDO23F1
        If Module1_General.VDCARDA = 1 And Module1_General.PAADA = "P" Then GoTo RDO23F1
' Also the fall-through point, so any VDCARDA outside 1 through 10, or a flag with another value,
' leaves STRATEGY at "H".
RDO23AE:
        Module1_General.STRATEGY = "H"
        Exit Sub
' Reached only by an explicit jump from the "P" checks above.
RDO23F1:
        Module1_General.STRATEGY = "P"
        Exit Sub
        'END OF SBR  
    End Sub

End Module
