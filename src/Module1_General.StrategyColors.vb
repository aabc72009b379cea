' Maps a one-letter code in the shared ColorCode field to a color in the shared ColorChange field.
' Callers set ColorCode, call STRATEGYcolorCODE, then read ColorChange.
Partial Module Module1_General
    'FORMS DESIGN
    Public ColorChange As Color 'defines color names
    Public ColorCode As String
    Sub STRATEGYcolorCODE() 'name of color is given to an identifier: H=LimeGreen    
        If ColorCode = "H" Then
            ColorChange = Color.LimeGreen
        Else
            If ColorCode = "D" Then
                ColorChange = Color.LightBlue
            Else
                If ColorCode = "S" Then
                    ColorChange = Color.Crimson
                Else
                    If ColorCode = "P" Then
                        ColorChange = Color.Orchid
                    Else
                        If ColorCode = "I" Then
                            ColorChange = Color.Yellow
                        Else
                            ' The dash is a code of its own and gets Beige, which keeps it apart
                            ' from the Wheat fallback.
                            If ColorCode = "-" Then
                                ColorChange = Color.Beige
                            Else
                                ColorChange = Color.Wheat
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub
End Module
