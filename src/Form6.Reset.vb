' Handles the reset and cancel buttons of this form. Hovering over either button shows its tip
' label and changes its back colour, and leaving hides the tip and sets a second colour. Clicking
' reset puts the form's inputs back to fixed starting values: two radio buttons are checked, a
' grid of list-style up-down controls gets fixed selected indices, three numeric fields get set
' values, and a group of controls, arrows, lines and labels is hidden. The handlers keep no state
' of their own beyond the designer-created controls they touch, and none of them calls another.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MouseHover fires only after the pointer has rested on the button, so the tip and fuchsia
    ''' colour appear after a short delay, while MouseLeave below undoes both at once.
    ''' </summary>
    Private Sub ButtonReset_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.MouseHover
        ResetTip.Visible = True
        ButtonReset.BackColor = Color.Fuchsia
    End Sub

    ''' <summary>
    ''' Setting violet here keeps the button switching between exactly two colours; changing one
    ''' colour in this pair without the other leaves the button on an unexpected colour after a
    ''' hover.
    ''' </summary>
    Private Sub ButtonReset_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonReset.MouseLeave
        ResetTip.Visible = False
        ButtonReset.BackColor = Color.Violet
    End Sub

    ''' <summary>
    ''' Each assignment below raises the matching change event of its control when the value
    ''' actually changes, so any handlers attached to these controls run in the middle of the reset.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ' RadioButton3 is checked before RadioButton1; if both sit in the same container, checking
        ' the second clears the first, so this order decides which one stays checked.
        RadioButton3.Checked = True
        RadioButton1.Checked = True
        ' Focus moves before any values change, so NumericUpDown7 is already the active control
        ' when its value is set to 100 further down.
        NumericUpDown7.Focus()

        ' The grid runs in nine rows of nine, suffixes 101–109 through 191–199, and suffixes
        ' ending in 0 are not part of it. Only the first control gets index 289 and every other
        ' one gets 290. Each index must be below that control's item count, or the assignment
        ' throws ArgumentOutOfRangeException and the rest of the reset does not run.
        NumericUpDown101.SelectedIndex = 289
        NumericUpDown102.SelectedIndex = 290
        NumericUpDown103.SelectedIndex = 290
        NumericUpDown104.SelectedIndex = 290
        NumericUpDown105.SelectedIndex = 290
        NumericUpDown106.SelectedIndex = 290
        NumericUpDown107.SelectedIndex = 290
        NumericUpDown108.SelectedIndex = 290
        NumericUpDown109.SelectedIndex = 290
        NumericUpDown111.SelectedIndex = 290
        NumericUpDown112.SelectedIndex = 290
        NumericUpDown113.SelectedIndex = 290
        NumericUpDown114.SelectedIndex = 290
        NumericUpDown115.SelectedIndex = 290
        NumericUpDown116.SelectedIndex = 290
        NumericUpDown117.SelectedIndex = 290
        NumericUpDown118.SelectedIndex = 290
        NumericUpDown119.SelectedIndex = 290
        NumericUpDown121.SelectedIndex = 290
        NumericUpDown122.SelectedIndex = 290
        NumericUpDown123.SelectedIndex = 290
        NumericUpDown124.SelectedIndex = 290
        NumericUpDown125.SelectedIndex = 290
        NumericUpDown126.SelectedIndex = 290
        NumericUpDown127.SelectedIndex = 290
        NumericUpDown128.SelectedIndex = 290
        NumericUpDown129.SelectedIndex = 290
        NumericUpDown131.SelectedIndex = 290
        NumericUpDown132.SelectedIndex = 290
        NumericUpDown133.SelectedIndex = 290
        NumericUpDown134.SelectedIndex = 290
        NumericUpDown135.SelectedIndex = 290
        NumericUpDown136.SelectedIndex = 290
        NumericUpDown137.SelectedIndex = 290
        NumericUpDown138.SelectedIndex = 290
        NumericUpDown139.SelectedIndex = 290
        NumericUpDown141.SelectedIndex = 290
        NumericUpDown142.SelectedIndex = 290
        NumericUpDown143.SelectedIndex = 290
        NumericUpDown144.SelectedIndex = 290
        NumericUpDown145.SelectedIndex = 290
        NumericUpDown146.SelectedIndex = 290
        NumericUpDown147.SelectedIndex = 290
        NumericUpDown148.SelectedIndex = 290
        NumericUpDown149.SelectedIndex = 290
        NumericUpDown151.SelectedIndex = 290
        NumericUpDown152.SelectedIndex = 290
        NumericUpDown153.SelectedIndex = 290
        NumericUpDown154.SelectedIndex = 290
        NumericUpDown155.SelectedIndex = 290
        NumericUpDown156.SelectedIndex = 290
        NumericUpDown157.SelectedIndex = 290
        NumericUpDown158.SelectedIndex = 290
        NumericUpDown159.SelectedIndex = 290
        NumericUpDown161.SelectedIndex = 290
        NumericUpDown162.SelectedIndex = 290
        NumericUpDown163.SelectedIndex = 290
        NumericUpDown164.SelectedIndex = 290
        NumericUpDown165.SelectedIndex = 290
        NumericUpDown166.SelectedIndex = 290
        NumericUpDown167.SelectedIndex = 290
        NumericUpDown168.SelectedIndex = 290
        NumericUpDown169.SelectedIndex = 290
        NumericUpDown171.SelectedIndex = 290
        NumericUpDown172.SelectedIndex = 290
        NumericUpDown173.SelectedIndex = 290
        NumericUpDown174.SelectedIndex = 290
        NumericUpDown175.SelectedIndex = 290
        NumericUpDown176.SelectedIndex = 290
        NumericUpDown177.SelectedIndex = 290
        NumericUpDown178.SelectedIndex = 290
        NumericUpDown179.SelectedIndex = 290
        NumericUpDown181.SelectedIndex = 290
        NumericUpDown182.SelectedIndex = 290
        NumericUpDown183.SelectedIndex = 290
        NumericUpDown184.SelectedIndex = 290
        NumericUpDown185.SelectedIndex = 290
        NumericUpDown186.SelectedIndex = 290
        NumericUpDown187.SelectedIndex = 290
        NumericUpDown188.SelectedIndex = 290
        NumericUpDown189.SelectedIndex = 290
        NumericUpDown191.SelectedIndex = 290
        NumericUpDown192.SelectedIndex = 290
        NumericUpDown193.SelectedIndex = 290
        NumericUpDown194.SelectedIndex = 290
        NumericUpDown195.SelectedIndex = 290
        NumericUpDown196.SelectedIndex = 290
        NumericUpDown197.SelectedIndex = 290
        NumericUpDown198.SelectedIndex = 290
        NumericUpDown199.SelectedIndex = 290
        ' A Value outside the control's Minimum and Maximum throws ArgumentOutOfRangeException,
        ' which stops the reset here and leaves the hiding steps below undone.
        NumericUpDown10.Value = 10
        NumericUpDown11.Value = 10
        NumericUpDown7.Value = 100
        ' Hides the first control of each row from 12x to 19x, then every control in row 19x.
        ' Nothing here sets Visible to True, so controls hidden earlier elsewhere in the grid stay
        ' hidden after a reset.
        NumericUpDown121.Visible = False
        NumericUpDown131.Visible = False
        NumericUpDown141.Visible = False
        NumericUpDown151.Visible = False
        NumericUpDown161.Visible = False
        NumericUpDown171.Visible = False
        NumericUpDown181.Visible = False
        NumericUpDown191.Visible = False
        NumericUpDown192.Visible = False
        NumericUpDown193.Visible = False
        NumericUpDown194.Visible = False
        NumericUpDown195.Visible = False
        NumericUpDown196.Visible = False
        NumericUpDown197.Visible = False
        NumericUpDown198.Visible = False
        NumericUpDown199.Visible = False
        ' Among the arrows, only Arrow109 lies outside row 19x; the remaining hides all carry a 9
        ' or 19x suffix, matching the grid row hidden above.
        Arrow109.Visible = False
        Arrow191.Visible = False
        Arrow192.Visible = False
        Arrow193.Visible = False
        Arrow194.Visible = False
        Arrow195.Visible = False
        Arrow196.Visible = False
        Arrow197.Visible = False
        Arrow198.Visible = False
        Arrow199.Visible = False
        LabelToStart9.Visible = False
        LineLoss9.Visible = False
        LineLossDown9.Visible = False
        ArrowLossUp9.Visible = False
        LineUpToStart9.Visible = False
        Line191.Visible = False
        Line192.Visible = False
        Line193.Visible = False
        Line194.Visible = False
        Line195.Visible = False
        Line196.Visible = False
        Line197.Visible = False
        Line198.Visible = False
        Line199.Visible = False
        ArrowUp191.Visible = False
        ArrowUp192.Visible = False
        ArrowUp193.Visible = False
        ArrowUp194.Visible = False
        ArrowUp195.Visible = False
        ArrowUp196.Visible = False
        ArrowUp197.Visible = False
        ArrowUp198.Visible = False
        ArrowUp199.Visible = False
    End Sub

    ''' <summary>
    ''' Same hover-and-leave pattern as the reset button, with gold shown on hover and light steel
    ''' blue set on leave.
    ''' </summary>
    Private Sub ButtonCancel_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseHover
        CancelTip.Visible = True
        ButtonCancel.BackColor = Color.Gold
    End Sub

    Private Sub ButtonCancel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCancel.MouseLeave
        CancelTip.Visible = False
        ButtonCancel.BackColor = Color.LightSteelBlue
    End Sub

End Class
