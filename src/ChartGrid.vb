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
        ' The letters that the rules can forbid, each with the Option control they disable for it.
        Public OptionLetters As String = "", OptionControls(2) As Control
    End Class

    ''' <summary>A row: its caption, first PlayStrategy index, letters ("" for a row shown only) and
    ''' pairs of a letter and the Option control that the rules disable for it.</summary>
    Friend Function CHARTrow(ByVal caption As String, ByVal start As Integer, ByVal letters As String, ByVal ParamArray options() As Object) As Row
        Dim r As New Row
        r.Caption = caption
        r.Start = start
        r.Letters = letters
        For i As Integer = 0 To options.Length - 1 Step 2
            r.OptionLetters = r.OptionLetters & options(i)
            r.OptionControls(i \ 2) = options(i + 1)
        Next
        Return r
    End Function

    ''' <summary>A label of the grid, centred or (for a row's caption) on the right.</summary>
    Private Function GRIDlabel(ByVal text As String, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal align As ContentAlignment) As Label
        Dim lab As New Label
        lab.Text = text
        lab.Location = New Point(x, y)
        lab.Size = New Size(width, height)
        lab.TextAlign = align
        Return lab
    End Function

    Friend Sub BUILDchart(ByVal form As Form, ByVal rows() As Row)
        Dim upCards() As String = {"2", "3", "4", "5", "6", "7", "8", "9", "T", "A"}
        For c As Integer = 0 To 9
            form.Controls.Add(GRIDlabel(upCards(c), CellLeft + CellWidth * c, CellTop - 14, CellWidth - 2, 13, ContentAlignment.MiddleCenter))
        Next
        For i As Integer = 0 To rows.Length - 1
            Dim y As Integer = CellTop + RowHeight * i
            form.Controls.Add(GRIDlabel(rows(i).Caption, 4, y, CellLeft - 8, RowHeight - 1, ContentAlignment.MiddleRight))
            For c As Integer = 0 To 9
                Dim cell As Label = GRIDlabel("", CellLeft + CellWidth * c, y, CellWidth - 2, RowHeight - 1, ContentAlignment.MiddleCenter)
                cell.Name = "Cell" & (rows(i).Start + c)
                cell.Tag = rows(i)
                cell.BorderStyle = BorderStyle.FixedSingle
                If rows(i).Letters <> "" Then AddHandler cell.Click, AddressOf Cell_Click
                form.Controls.Add(cell)
            Next
        Next
    End Sub

    ''' <summary>Shows every cell of the form with its letter on its colour.</summary>
    Friend Sub FILLchart(ByVal form As Form)
        For Each cell As Control In form.Controls
            If cell.Name.StartsWith("Cell") Then
                cell.Text = PlayStrategy(CInt(cell.Name.Substring(4)))
                cell.BackColor = StrategyColor(CInt(cell.Name.Substring(4)))
            End If
        Next
    End Sub

    Friend Sub SETstrategy(ByVal index As Integer, ByVal letter As String)
        PlayStrategy(index) = letter
        ColorCode = letter
        STRATEGYcolorCODE()
        StrategyColor(index) = ColorChange
    End Sub

    Private Sub Cell_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim cell As Label = CType(sender, Label), r As Row = CType(cell.Tag, Row)
        Dim index As Integer = CInt(cell.Name.Substring(4))
        Dim current As String = PlayStrategy(index)
        If current Is Nothing Then current = "?"
        Dim k As Integer = r.Letters.IndexOf(current)
        For n As Integer = 1 To r.Letters.Length
            Dim letter As Char = r.Letters((k + n + r.Letters.Length) Mod r.Letters.Length)
            ' A letter whose Option control the rules disable is skipped.
            Dim allowed As Boolean = True
            Dim o As Integer = r.OptionLetters.IndexOf(letter)
            If o >= 0 Then allowed = r.OptionControls(o).Enabled
            If allowed Then
                SETstrategy(index, letter)
                Exit For
            End If
        Next
        PLAYstrategyTOarray()
        SETplaySTRATEGYperRULES()
        cell.Text = PlayStrategy(index)
        cell.BackColor = StrategyColor(index)
    End Sub
End Module
