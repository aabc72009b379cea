''' <summary>
''' Serves as an index to a long scrolling page held in Panel1: each IndexNN control jumps Panel1 to
''' a fixed vertical offset when clicked. Hover and leave handlers tint the index entries. The
''' form's Activated and Deactivate handlers switch the shared ToSimulationFrom value between
''' "InGuide" and "Guide", so that value reflects whether this form currently has activation.
''' Scrolling Panel2 or turning the mouse wheel over the form also moves or reflects Panel1's
''' position. The page layout and these hard-coded offsets must be kept in step.
''' </summary>
Public Class Form10

    Private Sub Form10_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Set on every activation, and Deactivate overwrites it, so the value is "InGuide" only
        ' while this form is the active one.
        ToSimulationFrom = "InGuide"
        ' Focus is requested so keyboard input goes to the form as soon as it is activated.
        Me.Focus()
    End Sub
    Private Sub Form10_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Restores "Guide" whenever the form loses activation, including when another form is
        ' opened over it.
        ToSimulationFrom = "Guide"
    End Sub
    Private Sub Index01_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index01.GotFocus
        ' Passes focus straight on to Panel1, so Index01 never keeps keyboard focus and Panel1 is
        ' the control that receives scrolling input.
        Panel1.Focus()
    End Sub
    Private Sub Index01_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index01.MouseHover
        ' MouseHover fires only after the pointer rests on the control, so the tint appears with a
        ' short delay, while MouseLeave clears it at once.
        Index01.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index01.Click
        ' Each index click follows the same pattern: write the target offset, focus Panel1, then
        ' write the offset plus one. Here Panel1 ends at position 1, not 0.
        Panel1.VerticalScroll.Value = 0
        Panel1.Focus()
        ' The second write happens after focus has moved to Panel1, so the final position is set
        ' last. Any target must lie within VerticalScroll's Minimum..Maximum range, or the
        ' assignment throws ArgumentOutOfRangeException.
        Panel1.VerticalScroll.Value = 1
    End Sub
    Private Sub Index01_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index01.MouseLeave
        ' Every entry returns to White on leave; this must match the BackColor the entries are
        ' given at design time.
        Index01.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index03_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index03.MouseHover
        Index03.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index03.Click
        ' The offsets rise from entry to entry (1, 211, 596, 1196 and so on), so the index entries
        ' follow the order of the content in Panel1. For example, Index03 lands at 211.
        Panel1.VerticalScroll.Value = 210
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 211
    End Sub
    Private Sub Index03_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index03.MouseLeave
        Index03.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index04_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index04.MouseHover
        Index04.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index04.Click
        ' If content above this section changes height, this offset and every later one must be
        ' shifted by the same amount.
        Panel1.VerticalScroll.Value = 595
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 596
    End Sub
    Private Sub Index04_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index04.MouseLeave
        Index04.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index05_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index05.MouseHover
        Index05.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index05.Click
        ' The gap from the previous target is 1196 minus 596, which is 600 pixels, much larger
        ' than the earlier gaps.
        Panel1.VerticalScroll.Value = 1195
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 1196
    End Sub
    Private Sub Index05_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index05.MouseLeave
        Index05.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index06_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index06.MouseHover
        Index06.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index06.Click
        ' The jump from 1196 to 4518 is the largest step in the table. These deeper targets
        ' require Panel1's content to be at least this tall plus one client height.
        Panel1.VerticalScroll.Value = 4517
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 4518
    End Sub
    Private Sub Index06_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index06.MouseLeave
        Index06.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index07_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index07.MouseHover
        Index07.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index07.Click
        Panel1.VerticalScroll.Value = 5212
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 5213
    End Sub
    Private Sub Index07_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index07.MouseLeave
        Index07.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index08_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index08.MouseHover
        Index08.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index08.Click
        ' Targets 6271 and 6956 differ by 685, the distance between the tops of these two
        ' sections.
        Panel1.VerticalScroll.Value = 6270
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 6271
    End Sub
    Private Sub Index08_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index08.MouseLeave
        Index08.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index09_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index09.MouseHover
        Index09.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index09.Click
        Panel1.VerticalScroll.Value = 6955
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 6956
    End Sub
    Private Sub Index09_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index09.MouseLeave
        Index09.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index10_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index10.MouseHover
        Index10.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index10.Click
        ' The shared pattern means a new index entry needs only a new pair of offsets and the same
        ' hover and leave handlers.
        Panel1.VerticalScroll.Value = 7680
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 7681
    End Sub
    Private Sub Index10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index10.MouseLeave
        Index10.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index11_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index11.MouseHover
        Index11.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index11.Click
        Panel1.VerticalScroll.Value = 8355
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 8356
    End Sub
    Private Sub Index11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index11.MouseLeave
        Index11.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index12_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index12.MouseHover
        Index12.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index12.Click
        ' Index12's target of 8646 lies only 290 pixels past Index11's 8356, so that section is
        ' short.
        Panel1.VerticalScroll.Value = 8645
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 8646
    End Sub
    Private Sub Index12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index12.MouseLeave
        Index12.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index13_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index13.MouseHover
        Index13.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index13.Click
        Panel1.VerticalScroll.Value = 8975
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 8976
    End Sub
    Private Sub Index13_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index13.MouseLeave
        Index13.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index14_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index14.MouseHover
        Index14.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index14.Click
        ' Offsets here are absolute pixel positions, not section numbers, so scaling or font
        ' changes that alter layout height move the real section tops.
        Panel1.VerticalScroll.Value = 9850
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 9851
    End Sub
    Private Sub Index14_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index14.MouseLeave
        Index14.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index15_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index15.MouseHover
        Index15.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index15.Click
        Panel1.VerticalScroll.Value = 10915
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 10916
    End Sub
    Private Sub Index15_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index15.MouseLeave
        Index15.BackColor = Drawing.Color.White
    End Sub
    Private Sub Index16_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index16.MouseHover
        Index16.BackColor = Drawing.Color.LightSteelBlue
    End Sub
    Private Sub Index16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index16.Click
        ' This is the deepest target, 11401, so Panel1's VerticalScroll.Maximum must allow at
        ' least this value.
        Panel1.VerticalScroll.Value = 11400
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 11401
    End Sub
    Private Sub Index16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Index16.MouseLeave
        Index16.BackColor = Drawing.Color.White
    End Sub
    Private Sub Panel2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Panel2.Scroll
        ' Checks Panel1's position, not Panel2's, when Panel2 scrolls. The threshold 175 is below
        ' Index03's target of 211: a position of 100 tints Index01, while 211 leaves it unchanged.
        ' This handler only sets the tint and never clears it.
        If Panel1.VerticalScroll.Value < 175 Then
            Index01.BackColor = Drawing.Color.LightSteelBlue
        End If
    End Sub
    Private Sub Form10_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' Any wheel movement over the form, in either direction and of any size, sends Panel1 back
        ' to position 1 through the same write, focus and write sequence used by Index01_Click.
        Panel1.VerticalScroll.Value = 0
        Panel1.Focus()
        Panel1.VerticalScroll.Value = 1
    End Sub

End Class
