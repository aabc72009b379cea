''' <summary>
''' How the steps of the pre-set progression appear. Step 1rc is row r, column c; the head of row r
''' (column 0) is step 10r, and 101 is the start bet.
''' </summary>
Partial Public Class Form6

    ''' <summary>The row and column of step key: 10r is the head of row r (column 0), 1rc column c.</summary>
    Friend Sub STEPplace(ByVal key As Integer, ByRef row As Integer, ByRef col As Integer)
        ' Heads 101 to 109 are the only keys below 110, so the head's row is the last digit. For
        ' example, 104 gives row 4, column 0, and 101 gives row 1, column 0.
        If key < 110 Then
            row = key - 100 : col = 0
        Else
            ' Integer division drops the column digit and Mod keeps it. For example, 137 gives
            ' (137 - 100) \ 10 = 3 and 137 Mod 10 = 7, so row 3, column 7.
            row = (key - 100) \ 10 : col = key Mod 10
        End If
    End Sub

    ''' <summary>
    ''' Makes the named control visible if one exists. A name with no matching control is skipped
    ''' without error, which lets callers build names for ends of rows that have no such part.
    ''' </summary>
    Private Sub SHOWcontrol(ByVal name As String)
        ' Passing True searches the controls nested inside panels and group boxes as well as the
        ' form's own controls. Only the first match is shown.
        Dim found() As Control = Controls.Find(name, True)
        If found.Length > 0 Then found(0).Visible = True
    End Sub

    ''' <summary>
    ''' A step that turns from "To Start" into an amount shows the next step of its row and, for a
    ''' head, the head of the next row.
    ''' </summary>
    Private Sub Step_SelectedItemChanged(sender As Object, e As EventArgs) Handles _
            NumericUpDown101.SelectedItemChanged, NumericUpDown102.SelectedItemChanged, NumericUpDown103.SelectedItemChanged, NumericUpDown104.SelectedItemChanged, NumericUpDown105.SelectedItemChanged, NumericUpDown106.SelectedItemChanged, _
            NumericUpDown107.SelectedItemChanged, NumericUpDown108.SelectedItemChanged, NumericUpDown109.SelectedItemChanged, NumericUpDown111.SelectedItemChanged, NumericUpDown112.SelectedItemChanged, NumericUpDown113.SelectedItemChanged, _
            NumericUpDown114.SelectedItemChanged, NumericUpDown115.SelectedItemChanged, NumericUpDown116.SelectedItemChanged, NumericUpDown117.SelectedItemChanged, NumericUpDown118.SelectedItemChanged, NumericUpDown119.SelectedItemChanged, _
            NumericUpDown121.SelectedItemChanged, NumericUpDown122.SelectedItemChanged, NumericUpDown123.SelectedItemChanged, NumericUpDown124.SelectedItemChanged, NumericUpDown125.SelectedItemChanged, NumericUpDown126.SelectedItemChanged, _
            NumericUpDown127.SelectedItemChanged, NumericUpDown128.SelectedItemChanged, NumericUpDown129.SelectedItemChanged, NumericUpDown131.SelectedItemChanged, NumericUpDown132.SelectedItemChanged, NumericUpDown133.SelectedItemChanged, _
            NumericUpDown134.SelectedItemChanged, NumericUpDown135.SelectedItemChanged, NumericUpDown136.SelectedItemChanged, NumericUpDown137.SelectedItemChanged, NumericUpDown138.SelectedItemChanged, NumericUpDown139.SelectedItemChanged, _
            NumericUpDown141.SelectedItemChanged, NumericUpDown142.SelectedItemChanged, NumericUpDown143.SelectedItemChanged, NumericUpDown144.SelectedItemChanged, NumericUpDown145.SelectedItemChanged, NumericUpDown146.SelectedItemChanged, _
            NumericUpDown147.SelectedItemChanged, NumericUpDown148.SelectedItemChanged, NumericUpDown149.SelectedItemChanged, NumericUpDown151.SelectedItemChanged, NumericUpDown152.SelectedItemChanged, NumericUpDown153.SelectedItemChanged, _
            NumericUpDown154.SelectedItemChanged, NumericUpDown155.SelectedItemChanged, NumericUpDown156.SelectedItemChanged, NumericUpDown157.SelectedItemChanged, NumericUpDown158.SelectedItemChanged, NumericUpDown159.SelectedItemChanged, _
            NumericUpDown161.SelectedItemChanged, NumericUpDown162.SelectedItemChanged, NumericUpDown163.SelectedItemChanged, NumericUpDown164.SelectedItemChanged, NumericUpDown165.SelectedItemChanged, NumericUpDown166.SelectedItemChanged, _
            NumericUpDown167.SelectedItemChanged, NumericUpDown168.SelectedItemChanged, NumericUpDown169.SelectedItemChanged, NumericUpDown171.SelectedItemChanged, NumericUpDown172.SelectedItemChanged, NumericUpDown173.SelectedItemChanged, _
            NumericUpDown174.SelectedItemChanged, NumericUpDown175.SelectedItemChanged, NumericUpDown176.SelectedItemChanged, NumericUpDown177.SelectedItemChanged, NumericUpDown178.SelectedItemChanged, NumericUpDown179.SelectedItemChanged, _
            NumericUpDown181.SelectedItemChanged, NumericUpDown182.SelectedItemChanged, NumericUpDown183.SelectedItemChanged, NumericUpDown184.SelectedItemChanged, NumericUpDown185.SelectedItemChanged, NumericUpDown186.SelectedItemChanged, _
            NumericUpDown187.SelectedItemChanged, NumericUpDown188.SelectedItemChanged, NumericUpDown189.SelectedItemChanged, NumericUpDown191.SelectedItemChanged, NumericUpDown192.SelectedItemChanged, NumericUpDown193.SelectedItemChanged, _
            NumericUpDown194.SelectedItemChanged, NumericUpDown195.SelectedItemChanged, NumericUpDown196.SelectedItemChanged, NumericUpDown197.SelectedItemChanged, NumericUpDown198.SelectedItemChanged, NumericUpDown199.SelectedItemChanged
        ' Every event wired to this handler comes from a step box. A sender of any other type
        ' would make CType throw InvalidCastException.
        Dim stepBox As DomainUpDown = CType(sender, DomainUpDown)
        ' A box still reading "To Start", or one that is hidden, opens nothing. This stops hidden
        ' boxes from showing later steps when the reset handler rewrites their SelectedIndex. Or
        ' evaluates both sides, which is harmless here because neither side has side effects.
        If stepBox.Text = "To Start" Or Not stepBox.Visible Then Exit Sub
        ' "NumericUpDown" is 13 characters, so Substring(13) leaves the step key. For example,
        ' "NumericUpDown137" gives 137. A box name that does not follow this pattern would make
        ' CInt throw.
        Dim key As Integer = CInt(stepBox.Name.Substring(13)), row, col As Integer
        STEPplace(key, row, col)
        ' Column 9 ends a row, so only columns 0 to 8 open a next step. For example, head 104 (row
        ' 4, column 0) opens 100 + 40 + 0 + 1 = 141, the first step of row 4. Step 137 opens 138.
        If col < 9 Then SHOWcontrol("NumericUpDown" & (100 + 10 * row + col + 1))
        ' A head also opens the head of the next row. For example, 104 opens 105. Row 9 has no row
        ' below it, so head 109 opens only 191.
        If col = 0 And row < 9 Then SHOWcontrol("NumericUpDown" & (101 + row))
    End Sub

    ''' <summary>
    ''' What NumericUpDown198_VisibleChanged and NumericUpDown199_VisibleChanged do for their steps:
    ''' a step that appears turns GreenYellow and shows the arrow and line that lead to it, its own
    ''' line and arrow, and its row's loss line, which grows to reach it. A head shows the
    ''' connector from the head above.
    ''' </summary>
    Private Sub Step_VisibleChanged(sender As Object, e As EventArgs) Handles _
            NumericUpDown103.VisibleChanged, NumericUpDown104.VisibleChanged, NumericUpDown105.VisibleChanged, NumericUpDown106.VisibleChanged, NumericUpDown107.VisibleChanged, NumericUpDown108.VisibleChanged, _
            NumericUpDown109.VisibleChanged, NumericUpDown112.VisibleChanged, NumericUpDown113.VisibleChanged, NumericUpDown114.VisibleChanged, NumericUpDown115.VisibleChanged, NumericUpDown116.VisibleChanged, _
            NumericUpDown117.VisibleChanged, NumericUpDown118.VisibleChanged, NumericUpDown119.VisibleChanged, NumericUpDown121.VisibleChanged, NumericUpDown122.VisibleChanged, NumericUpDown123.VisibleChanged, _
            NumericUpDown124.VisibleChanged, NumericUpDown125.VisibleChanged, NumericUpDown126.VisibleChanged, NumericUpDown127.VisibleChanged, NumericUpDown128.VisibleChanged, NumericUpDown129.VisibleChanged, _
            NumericUpDown131.VisibleChanged, NumericUpDown132.VisibleChanged, NumericUpDown133.VisibleChanged, NumericUpDown134.VisibleChanged, NumericUpDown135.VisibleChanged, NumericUpDown136.VisibleChanged, _
            NumericUpDown137.VisibleChanged, NumericUpDown138.VisibleChanged, NumericUpDown139.VisibleChanged, NumericUpDown141.VisibleChanged, NumericUpDown142.VisibleChanged, NumericUpDown143.VisibleChanged, _
            NumericUpDown144.VisibleChanged, NumericUpDown145.VisibleChanged, NumericUpDown146.VisibleChanged, NumericUpDown147.VisibleChanged, NumericUpDown148.VisibleChanged, NumericUpDown149.VisibleChanged, _
            NumericUpDown151.VisibleChanged, NumericUpDown152.VisibleChanged, NumericUpDown153.VisibleChanged, NumericUpDown154.VisibleChanged, NumericUpDown155.VisibleChanged, NumericUpDown156.VisibleChanged, _
            NumericUpDown157.VisibleChanged, NumericUpDown158.VisibleChanged, NumericUpDown159.VisibleChanged, NumericUpDown161.VisibleChanged, NumericUpDown162.VisibleChanged, NumericUpDown163.VisibleChanged, _
            NumericUpDown164.VisibleChanged, NumericUpDown165.VisibleChanged, NumericUpDown166.VisibleChanged, NumericUpDown167.VisibleChanged, NumericUpDown168.VisibleChanged, NumericUpDown169.VisibleChanged, _
            NumericUpDown171.VisibleChanged, NumericUpDown172.VisibleChanged, NumericUpDown173.VisibleChanged, NumericUpDown174.VisibleChanged, NumericUpDown175.VisibleChanged, NumericUpDown176.VisibleChanged, _
            NumericUpDown177.VisibleChanged, NumericUpDown178.VisibleChanged, NumericUpDown179.VisibleChanged, NumericUpDown181.VisibleChanged, NumericUpDown182.VisibleChanged, NumericUpDown183.VisibleChanged, _
            NumericUpDown184.VisibleChanged, NumericUpDown185.VisibleChanged, NumericUpDown186.VisibleChanged, NumericUpDown187.VisibleChanged, NumericUpDown188.VisibleChanged, NumericUpDown189.VisibleChanged, _
            NumericUpDown191.VisibleChanged, NumericUpDown192.VisibleChanged, NumericUpDown193.VisibleChanged, NumericUpDown194.VisibleChanged, NumericUpDown195.VisibleChanged, NumericUpDown196.VisibleChanged, _
            NumericUpDown197.VisibleChanged
        ' The same cast rule holds as in the SelectedItemChanged handler: only step boxes are
        ' wired here.
        Dim stepBox As DomainUpDown = CType(sender, DomainUpDown)
        ' Work is done only when a box becomes visible and the Form6VisibilityChanged flag reads
        ' "No". Hiding a box undoes nothing here, so its colour stays GreenYellow, and its lines
        ' stay until other code hides them.
        If Form6VisibilityChanged = "No" And stepBox.Visible Then
            Dim key As Integer = CInt(stepBox.Name.Substring(13)), row, col As Integer
            STEPplace(key, row, col)
            stepBox.BackColor = Color.GreenYellow
            ' A head has no step before it in its own row. It shows the connector that comes down
            ' from the row above, named by the row above. For example, head 105 shows
            ' ArrowLossDown4 and LineLossDown4.
            If col = 0 Then
                SHOWcontrol("ArrowLossDown" & (row - 1))
                SHOWcontrol("LineLossDown" & (row - 1))
            Else
                ' For most steps the step before is the key minus one. Column 1 follows its row's
                ' head instead. For example, 141 follows 104, while 137 follows 136.
                Dim previous As Integer = key - 1
                If col = 1 Then previous = 100 + row
                SHOWcontrol("Arrow" & previous)
                SHOWcontrol("Line" & previous)
                SHOWcontrol("Line" & key)
                SHOWcontrol("ArrowUp" & key)
                ' The name is built by joining text, not by adding numbers. For example, step 137
                ' gives "LineLoss" & 3 & "1" & 7 = "LineLoss317".
                SHOWcontrol("LineLoss" & row & "1" & col)
                SHOWcontrol("LineLossLeft" & row)
                SHOWcontrol("ArrowLossLeft" & row)
                ' Unlike SHOWcontrol, indexing (0) here needs a control named LineLoss followed by
                ' the row number to exist. Without one, IndexOutOfRangeException ends the handler
                ' before the line is placed.
                Dim lossLine As Control = Controls.Find("LineLoss" & row, True)(0)
                lossLine.Visible = True
                ' The loss line is pinned at x = 35, 30 pixels below the top of the step that just
                ' appeared, so the line follows that step's row.
                lossLine.Location = New Point(35, stepBox.Top + 30)
                ' The width grows by 86 pixels for each column. Column 1 gives 83 and column 7
                ' gives 599. The last step to appear sets the width, so if an earlier column
                ' appears after a later one, the line gets shorter.
                lossLine.Width = 86 * col - 3
            End If
        End If
    End Sub

    ''' <summary>Each number box takes the number it shows as it is left.</summary>
    Private Sub NumericUpDowns_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown7.LostFocus, NumericUpDown10.LostFocus, NumericUpDown11.LostFocus
        ' NumericUpDown7, NumericUpDown10 and NumericUpDown11 share this handler. The box that
        ' lost focus reaches TAKEtypedNUMBERS as sender, so that call must handle any of the
        ' three.
        TAKEtypedNUMBERS(sender)
    End Sub
End Class
