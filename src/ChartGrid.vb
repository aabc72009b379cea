''' <summary>
''' The grid of strategy cells on the four chart forms (Form3, Form4, Form5 and Form9). Each row
''' is one row of the chart file: ten cells, one for each dealer up-card 2 ... 9, T, A, at
''' PlayStrategy(Start) ... PlayStrategy(Start + 9). A click on a cell cycles it through the
''' letters its row's strategy sub acts on, skipping a letter whose Option control is disabled.
''' </summary>
Module ChartGrid
    Private Const CellLeft As Integer = 70, CellTop As Integer = 56, CellWidth As Integer = 34, RowHeight As Integer = 18

    Friend Class Row
        Public Caption As String, Start As Integer, Letters As String
        Public Options As New Dictionary(Of String, Control)
    End Class

    ''' <summary>A row: its caption, first PlayStrategy index, letters ("" for a row shown only) and
    ''' pairs of a letter and the Option control that the rules disable for it.</summary>
    Friend Function ChartRow(caption As String, start As Integer, letters As String, ParamArray options() As Object) As Row
        Dim r As New Row With {.Caption = caption, .Start = start, .Letters = letters}
        For i = 0 To options.Length - 1 Step 2
            r.Options(options(i)) = options(i + 1)
        Next
        Return r
    End Function

    Friend Sub BuildChart(form As Form, rows() As Row)
        Dim upCards() As String = {"2", "3", "4", "5", "6", "7", "8", "9", "T", "A"}
        For c = 0 To 9
            form.Controls.Add(New Label With {.Text = upCards(c), .Location = New Point(CellLeft + CellWidth * c, CellTop - 14),
                .Size = New Size(CellWidth - 2, 13), .TextAlign = ContentAlignment.MiddleCenter})
        Next
        For i = 0 To rows.Length - 1
            Dim y = CellTop + RowHeight * i
            form.Controls.Add(New Label With {.Text = rows(i).Caption, .Location = New Point(4, y), .Size = New Size(CellLeft - 8, RowHeight - 1),
                .TextAlign = ContentAlignment.MiddleRight})
            For c = 0 To 9
                Dim cell As New Label With {.Name = "Cell" & (rows(i).Start + c), .Tag = rows(i), .Location = New Point(CellLeft + CellWidth * c, y),
                    .Size = New Size(CellWidth - 2, RowHeight - 1), .BorderStyle = BorderStyle.FixedSingle, .TextAlign = ContentAlignment.MiddleCenter}
                If rows(i).Letters <> "" Then AddHandler cell.Click, AddressOf Cell_Click
                form.Controls.Add(cell)
            Next
        Next
    End Sub

    ''' <summary>Shows every cell of the form with its letter on its colour.</summary>
    Friend Sub FillChart(form As Form)
        For Each cell As Control In form.Controls
            If cell.Name.StartsWith("Cell") Then
                cell.Text = PlayStrategy(CInt(cell.Name.Substring(4)))
                cell.BackColor = StrategyColor(CInt(cell.Name.Substring(4)))
            End If
        Next
    End Sub

    Friend Sub SetStrategy(index As Integer, letter As String)
        PlayStrategy(index) = letter
        ColorCode = letter
        STRATEGYcolorCODE()
        StrategyColor(index) = ColorChange
    End Sub

    Private Sub Cell_Click(sender As Object, e As EventArgs)
        Dim cell = DirectCast(sender, Label), r = DirectCast(cell.Tag, Row)
        Dim index = CInt(cell.Name.Substring(4))
        Dim k = r.Letters.IndexOf(If(PlayStrategy(index), "?"))
        For n = 1 To r.Letters.Length
            Dim letter = r.Letters((k + n + r.Letters.Length) Mod r.Letters.Length)
            If Not r.Options.ContainsKey(letter) OrElse r.Options(letter).Enabled Then
                SetStrategy(index, letter)
                Exit For
            End If
        Next
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        cell.Text = PlayStrategy(index)
        cell.BackColor = StrategyColor(index)
    End Sub
End Module
