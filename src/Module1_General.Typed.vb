Partial Module Module1_General
    ''' <summary>
    ''' Takes the number that a NumericUpDown shows into its Value, kept within its range, and shows
    ''' that Value again (an empty box its number), for the box given or every box inside it: what
    ''' a NumericUpDown does under Windows as it loses focus. Under Mono a box that has re-formatted
    ''' its own text to the same string leaves the next typed change out of its Value.
    ''' </summary>
    Sub TAKEtypedNUMBERS(ByVal box As Control)
        If TypeOf box Is NumericUpDown Then
            Dim numbers As NumericUpDown = CType(box, NumericUpDown)
            If IsNumeric(numbers.Text) Then numbers.Value = Math.Min(numbers.Maximum, Math.Max(numbers.Minimum, CDec(numbers.Text)))
            numbers.Text = numbers.Value.ToString("F" & numbers.DecimalPlaces)
        Else
            For Each inside As Control In box.Controls
                TAKEtypedNUMBERS(inside)
            Next
        End If
    End Sub
End Module
