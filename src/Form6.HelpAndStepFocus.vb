' Drives the interactive behaviour of part of Form6: it highlights the last two step fields as
' they appear, runs two hover-and-click help popups, opens Form10 from a guide button, switches
' panels and labels from two radio buttons, and handles focus on the numeric step fields. Every
' handler reacts to one WinForms event on a designer control and changes only visibility, colours,
' positions, focus or two string fields. The string field Form6VisibilityChanged gates the two
' VisibleChanged handlers. PrimaryProgression is written here as either "Loss" or "Win" for other
' code on the form to read. No handler here calls another directly.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Windows.Forms.DataVisualization.Charting
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The body acts only when NumericUpDown198 becomes visible, so hiding the field leaves its
    ''' highlight colour and its connector lines as they were.
    ''' </summary>
    Private Sub NumericUpDown198_VisibleChanged(sender As Object, e As EventArgs) Handles NumericUpDown198.VisibleChanged
        ' Form6VisibilityChanged is compared as a string, and only the exact value "No" lets the
        ' highlighting run; any other value of that field skips the whole handler.
        If Form6VisibilityChanged = "No" Then
            If NumericUpDown198.Visible Then
                ' Nothing in this file resets this GreenYellow back colour, so it stays on the
                ' field after the field is hidden again.
                NumericUpDown198.BackColor = Color.GreenYellow
                ' Shows the four connector shapes tied to step 198. Line198 is also switched on by
                ' the 199 handler, so it ends up visible whichever of the two fields appears
                ' first.
                Arrow197.Visible = True
                Line197.Visible = True
                Line198.Visible = True
                ArrowUp198.Visible = True
                ' LineLoss9 is repositioned and resized each time the field appears. It starts at
                ' x=35, y=548, and with width 685 its right end lands at x=720.
                LineLoss9.Visible = True
                LineLoss9.Location = New Point(35, 548)
                LineLoss9.Width = 685
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same gating and highlighting as the 198 handler, one step further along: it lights
    ''' Arrow198, Line198, Line199 and ArrowUp199.
    ''' </summary>
    Private Sub NumericUpDown199_VisibleChanged(sender As Object, e As EventArgs) Handles NumericUpDown199.VisibleChanged
        If Form6VisibilityChanged = "No" Then
            If NumericUpDown199.Visible Then
                NumericUpDown199.BackColor = Color.GreenYellow
                Arrow198.Visible = True
                Line198.Visible = True
                Line199.Visible = True
                ArrowUp199.Visible = True
                LineLoss9.Visible = True
                LineLoss9.Location = New Point(35, 548) 'Doesn't change when lowering.
                ' Width 771 is 86 pixels more than the 685 set for field 198, so from the
                ' unchanged left edge at x=35 the line now reaches x=806. If both fields become
                ' visible, the width set by whichever handler runs last wins.
                LineLoss9.Width = 771
            End If
        End If
    End Sub

    ''' <summary>
    ''' MouseHover fires after the pointer rests on the button. The black border and HelpTip1 appear
    ''' only while the help panel is closed, so hovering with the panel open changes nothing.
    ''' </summary>
    Private Sub Question1_MouseHover(sender As Object, e As EventArgs) Handles Question1.MouseHover
        If Question1HelpPanel.Visible = False Then
            Question1.FlatAppearance.BorderColor = Color.Black
            HelpTip1.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs even when the panel is open and resets the border to Lavender and hides the tip
    ''' unconditionally. That does no harm when they were never shown.
    ''' </summary>
    Private Sub Question1_MouseLeave(sender As Object, e As EventArgs) Handles Question1.MouseLeave
        Question1.FlatAppearance.BorderColor = Color.Lavender
        HelpTip1.Visible = False
    End Sub

    ''' <summary>
    ''' Opening the panel hides the hover tip at once, because the pointer is still on the button
    ''' and the MouseLeave that would normally hide the tip has not fired yet.
    ''' </summary>
    Private Sub Question1_Click(sender As Object, e As EventArgs) Handles Question1.Click
        Question1HelpPanel.Visible = True
        HelpTip1.Visible = False
        ' Focus is requested only after the panel is made visible, since a hidden control cannot
        ' take focus.
        Question1HelpPanel.Focus()
    End Sub

    ''' <summary>
    ''' The close control gets a thin border while hovered and loses it on leave; these two handlers
    ''' change nothing else.
    ''' </summary>
    Private Sub Question1Close_MouseHover(sender As Object, e As EventArgs) Handles Question1Close.MouseHover
        Question1Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question1Close_MouseLeave(sender As Object, e As EventArgs) Handles Question1Close.MouseLeave
        Question1Close.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Only hides the panel. Question1's border and HelpTip1 are left alone, and because the panel
    ''' is hidden again, the tip shows on the next hover.
    ''' </summary>
    Private Sub Question1Close_Click(sender As Object, e As EventArgs) Handles Question1Close.Click
        Question1HelpPanel.Visible = False
    End Sub

    ''' <summary>
    ''' The Question2 group mirrors the Question1 group exactly, with its own HelpTip2 and
    ''' Question2HelpPanel, so a change to one group's behaviour has to be repeated in the other.
    ''' </summary>
    Private Sub Question2_MouseHover(sender As Object, e As EventArgs) Handles Question2.MouseHover
        If Question2HelpPanel.Visible = False Then
            Question2.FlatAppearance.BorderColor = Color.Black
            HelpTip2.Visible = True
        End If
    End Sub

    Private Sub Question2_MouseLeave(sender As Object, e As EventArgs) Handles Question2.MouseLeave
        Question2.FlatAppearance.BorderColor = Color.Lavender
        HelpTip2.Visible = False
    End Sub

    Private Sub Question2_Click(sender As Object, e As EventArgs) Handles Question2.Click
        Question2HelpPanel.Visible = True
        HelpTip2.Visible = False
        Question2HelpPanel.Focus()
    End Sub

    Private Sub Question2Close_MouseHover(sender As Object, e As EventArgs) Handles Question2Close.MouseHover
        Question2Close.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Question2Close_MouseLeave(sender As Object, e As EventArgs) Handles Question2Close.MouseLeave
        Question2Close.BorderStyle = BorderStyle.None
    End Sub

    ''' <summary>
    ''' Hides only Question2HelpPanel. Nothing here closes Question1HelpPanel when this one opens or
    ''' the reverse, so both panels can be open at the same time.
    ''' </summary>
    Private Sub Question2Close_Click(sender As Object, e As EventArgs) Handles Question2Close.Click
        Question2HelpPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Hover turns the guide button OrangeRed, and leave restores LightSalmon, which is the resting
    ''' colour as far as these two handlers are concerned.
    ''' </summary>
    Private Sub ButtonGuide_MouseHover(sender As Object, e As EventArgs) Handles ButtonGuide.MouseHover
        ButtonGuide.BackColor = Color.OrangeRed
    End Sub

    Private Sub ButtonGuide_MouseLeave(sender As Object, e As EventArgs) Handles ButtonGuide.MouseLeave
        ButtonGuide.BackColor = Color.LightSalmon
    End Sub

    ''' <summary>
    ''' Brings up Form10 whether or not it is already showing. This block shows and activates it
    ''' only if it was hidden, and the lines after it run on every click.
    ''' </summary>
    Private Sub ButtonGuide_Click(sender As Object, e As EventArgs) Handles ButtonGuide.Click
        If Form10.Visible = False Then
            Form10.Visible = True
            Form10.Activate()
        End If

        ' Location here is Form6's own position, so each click places Form10's top-left corner on
        ' Form6's top-left corner, even if the user had moved Form10 elsewhere.
        Form10.Location = Location
        Form10.Visible = True
        ' Activate runs only on the hidden path, but Focus is requested on every click, including
        ' when Form10 was already open.
        Form10.Focus()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when RadioButton1 becomes checked and when it loses its check, so
    ''' this one handler covers both states.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        ' When checked, all eight PanelLoss panels are hidden; when unchecked, all eight are
        ' shown. After each change the panels' visibility is the inverse of this button's state.
        If RadioButton1.Checked = True Then
            PanelLoss1.Visible = False
            PanelLoss2.Visible = False
            PanelLoss3.Visible = False
            PanelLoss4.Visible = False
            PanelLoss5.Visible = False
            PanelLoss6.Visible = False
            PanelLoss7.Visible = False
            PanelLoss8.Visible = False
        Else
            PanelLoss1.Visible = True
            PanelLoss2.Visible = True
            PanelLoss3.Visible = True
            PanelLoss4.Visible = True
            PanelLoss5.Visible = True
            PanelLoss6.Visible = True
            PanelLoss7.Visible = True
            PanelLoss8.Visible = True
            ' After the loss panels are shown, both help panels are moved to the front of the
            ' z-order within their container. An open help panel therefore draws above any loss
            ' panel it overlaps instead of being covered by it.
            Question1HelpPanel.BringToFront()
            Question2HelpPanel.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' When field 102 receives focus while its text is exactly "To Start", DownButton is called
    ''' once, just as if the user had clicked the down arrow. Once the field shows anything else,
    ''' later focus does nothing.
    ''' </summary>
    Private Sub NumericUpDown102_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown102.GotFocus
        If NumericUpDown102.Text = "To Start" Then NumericUpDown102.DownButton()
    End Sub

    ''' <summary>
    ''' Fields 103 through 109 follow the same rule. Each handler tests and steps its own named
    ''' control rather than using sender, so each field needs its own handler.
    ''' </summary>
    Private Sub NumericUpDown103_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown103.GotFocus
        If NumericUpDown103.Text = "To Start" Then NumericUpDown103.DownButton()
    End Sub

    Private Sub NumericUpDown104_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown104.GotFocus
        If NumericUpDown104.Text = "To Start" Then NumericUpDown104.DownButton()
    End Sub

    Private Sub NumericUpDown105_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown105.GotFocus
        If NumericUpDown105.Text = "To Start" Then NumericUpDown105.DownButton()
    End Sub

    Private Sub NumericUpDown106_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown106.GotFocus
        If NumericUpDown106.Text = "To Start" Then NumericUpDown106.DownButton()
    End Sub

    Private Sub NumericUpDown107_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown107.GotFocus
        If NumericUpDown107.Text = "To Start" Then NumericUpDown107.DownButton()
    End Sub

    Private Sub NumericUpDown108_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown108.GotFocus
        If NumericUpDown108.Text = "To Start" Then NumericUpDown108.DownButton()
    End Sub

    Private Sub NumericUpDown109_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown109.GotFocus
        If NumericUpDown109.Text = "To Start" Then NumericUpDown109.DownButton()
    End Sub

    ''' <summary>
    ''' The handlers here come in runs of nine: 102 to 109 first, then 1 to 9 within each ten from
    ''' 110 up to 190. The count jumps from 109 to 111 at this point.
    ''' </summary>
    Private Sub NumericUpDown111_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown111.GotFocus
        If NumericUpDown111.Text = "To Start" Then NumericUpDown111.DownButton()
    End Sub

    Private Sub NumericUpDown112_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown112.GotFocus
        If NumericUpDown112.Text = "To Start" Then NumericUpDown112.DownButton()
    End Sub

    Private Sub NumericUpDown113_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown113.GotFocus
        If NumericUpDown113.Text = "To Start" Then NumericUpDown113.DownButton()
    End Sub

    Private Sub NumericUpDown114_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown114.GotFocus
        If NumericUpDown114.Text = "To Start" Then NumericUpDown114.DownButton()
    End Sub

    Private Sub NumericUpDown115_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown115.GotFocus
        If NumericUpDown115.Text = "To Start" Then NumericUpDown115.DownButton()
    End Sub

    Private Sub NumericUpDown116_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown116.GotFocus
        If NumericUpDown116.Text = "To Start" Then NumericUpDown116.DownButton()
    End Sub

    Private Sub NumericUpDown117_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown117.GotFocus
        If NumericUpDown117.Text = "To Start" Then NumericUpDown117.DownButton()
    End Sub

    Private Sub NumericUpDown118_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown118.GotFocus
        If NumericUpDown118.Text = "To Start" Then NumericUpDown118.DownButton()
    End Sub

    Private Sub NumericUpDown119_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown119.GotFocus
        If NumericUpDown119.Text = "To Start" Then NumericUpDown119.DownButton()
    End Sub

    Private Sub NumericUpDown121_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown121.GotFocus
        If NumericUpDown121.Text = "To Start" Then NumericUpDown121.DownButton()
    End Sub

    Private Sub NumericUpDown122_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown122.GotFocus
        If NumericUpDown122.Text = "To Start" Then NumericUpDown122.DownButton()
    End Sub

    Private Sub NumericUpDown123_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown123.GotFocus
        If NumericUpDown123.Text = "To Start" Then NumericUpDown123.DownButton()
    End Sub

    Private Sub NumericUpDown124_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown124.GotFocus
        If NumericUpDown124.Text = "To Start" Then NumericUpDown124.DownButton()
    End Sub

    Private Sub NumericUpDown125_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown125.GotFocus
        If NumericUpDown125.Text = "To Start" Then NumericUpDown125.DownButton()
    End Sub

    Private Sub NumericUpDown126_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown126.GotFocus
        If NumericUpDown126.Text = "To Start" Then NumericUpDown126.DownButton()
    End Sub

    Private Sub NumericUpDown127_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown127.GotFocus
        If NumericUpDown127.Text = "To Start" Then NumericUpDown127.DownButton()
    End Sub

    Private Sub NumericUpDown128_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown128.GotFocus
        If NumericUpDown128.Text = "To Start" Then NumericUpDown128.DownButton()
    End Sub

    Private Sub NumericUpDown129_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown129.GotFocus
        If NumericUpDown129.Text = "To Start" Then NumericUpDown129.DownButton()
    End Sub

    Private Sub NumericUpDown131_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown131.GotFocus
        If NumericUpDown131.Text = "To Start" Then NumericUpDown131.DownButton()
    End Sub

    Private Sub NumericUpDown132_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown132.GotFocus
        If NumericUpDown132.Text = "To Start" Then NumericUpDown132.DownButton()
    End Sub

    Private Sub NumericUpDown133_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown133.GotFocus
        If NumericUpDown133.Text = "To Start" Then NumericUpDown133.DownButton()
    End Sub

    Private Sub NumericUpDown134_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown134.GotFocus
        If NumericUpDown134.Text = "To Start" Then NumericUpDown134.DownButton()
    End Sub

    Private Sub NumericUpDown135_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown135.GotFocus
        If NumericUpDown135.Text = "To Start" Then NumericUpDown135.DownButton()
    End Sub

    Private Sub NumericUpDown136_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown136.GotFocus
        If NumericUpDown136.Text = "To Start" Then NumericUpDown136.DownButton()
    End Sub

    Private Sub NumericUpDown137_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown137.GotFocus
        If NumericUpDown137.Text = "To Start" Then NumericUpDown137.DownButton()
    End Sub

    Private Sub NumericUpDown138_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown138.GotFocus
        If NumericUpDown138.Text = "To Start" Then NumericUpDown138.DownButton()
    End Sub

    Private Sub NumericUpDown139_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown139.GotFocus
        If NumericUpDown139.Text = "To Start" Then NumericUpDown139.DownButton()
    End Sub

    Private Sub NumericUpDown141_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown141.GotFocus
        If NumericUpDown141.Text = "To Start" Then NumericUpDown141.DownButton()
    End Sub

    Private Sub NumericUpDown142_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown142.GotFocus
        If NumericUpDown142.Text = "To Start" Then NumericUpDown142.DownButton()
    End Sub

    Private Sub NumericUpDown143_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown143.GotFocus
        If NumericUpDown143.Text = "To Start" Then NumericUpDown143.DownButton()
    End Sub

    Private Sub NumericUpDown144_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown144.GotFocus
        If NumericUpDown144.Text = "To Start" Then NumericUpDown144.DownButton()
    End Sub

    Private Sub NumericUpDown145_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown145.GotFocus
        If NumericUpDown145.Text = "To Start" Then NumericUpDown145.DownButton()
    End Sub

    Private Sub NumericUpDown146_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown146.GotFocus
        If NumericUpDown146.Text = "To Start" Then NumericUpDown146.DownButton()
    End Sub

    Private Sub NumericUpDown147_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown147.GotFocus
        If NumericUpDown147.Text = "To Start" Then NumericUpDown147.DownButton()
    End Sub

    Private Sub NumericUpDown148_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown148.GotFocus
        If NumericUpDown148.Text = "To Start" Then NumericUpDown148.DownButton()
    End Sub

    Private Sub NumericUpDown149_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown149.GotFocus
        If NumericUpDown149.Text = "To Start" Then NumericUpDown149.DownButton()
    End Sub

    ''' <summary>
    ''' The same "To Start" check repeats unchanged for each field in this run; editing the
    ''' placeholder text means editing every handler in the series.
    ''' </summary>
    Private Sub NumericUpDown151_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown151.GotFocus
        If NumericUpDown151.Text = "To Start" Then NumericUpDown151.DownButton()
    End Sub

    Private Sub NumericUpDown152_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown152.GotFocus
        If NumericUpDown152.Text = "To Start" Then NumericUpDown152.DownButton()
    End Sub

    Private Sub NumericUpDown153_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown153.GotFocus
        If NumericUpDown153.Text = "To Start" Then NumericUpDown153.DownButton()
    End Sub

    Private Sub NumericUpDown154_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown154.GotFocus
        If NumericUpDown154.Text = "To Start" Then NumericUpDown154.DownButton()
    End Sub

    Private Sub NumericUpDown155_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown155.GotFocus
        If NumericUpDown155.Text = "To Start" Then NumericUpDown155.DownButton()
    End Sub

    Private Sub NumericUpDown156_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown156.GotFocus
        If NumericUpDown156.Text = "To Start" Then NumericUpDown156.DownButton()
    End Sub

    Private Sub NumericUpDown157_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown157.GotFocus
        If NumericUpDown157.Text = "To Start" Then NumericUpDown157.DownButton()
    End Sub

    Private Sub NumericUpDown158_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown158.GotFocus
        If NumericUpDown158.Text = "To Start" Then NumericUpDown158.DownButton()
    End Sub

    Private Sub NumericUpDown159_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown159.GotFocus
        If NumericUpDown159.Text = "To Start" Then NumericUpDown159.DownButton()
    End Sub

    Private Sub NumericUpDown161_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown161.GotFocus
        If NumericUpDown161.Text = "To Start" Then NumericUpDown161.DownButton()
    End Sub

    Private Sub NumericUpDown162_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown162.GotFocus
        If NumericUpDown162.Text = "To Start" Then NumericUpDown162.DownButton()
    End Sub

    Private Sub NumericUpDown163_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown163.GotFocus
        If NumericUpDown163.Text = "To Start" Then NumericUpDown163.DownButton()
    End Sub

    Private Sub NumericUpDown164_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown164.GotFocus
        If NumericUpDown164.Text = "To Start" Then NumericUpDown164.DownButton()
    End Sub

    Private Sub NumericUpDown165_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown165.GotFocus
        If NumericUpDown165.Text = "To Start" Then NumericUpDown165.DownButton()
    End Sub

    Private Sub NumericUpDown166_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown166.GotFocus
        If NumericUpDown166.Text = "To Start" Then NumericUpDown166.DownButton()
    End Sub

    Private Sub NumericUpDown167_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown167.GotFocus
        If NumericUpDown167.Text = "To Start" Then NumericUpDown167.DownButton()
    End Sub

    Private Sub NumericUpDown168_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown168.GotFocus
        If NumericUpDown168.Text = "To Start" Then NumericUpDown168.DownButton()
    End Sub

    Private Sub NumericUpDown169_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown169.GotFocus
        If NumericUpDown169.Text = "To Start" Then NumericUpDown169.DownButton()
    End Sub

    Private Sub NumericUpDown171_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown171.GotFocus
        If NumericUpDown171.Text = "To Start" Then NumericUpDown171.DownButton()
    End Sub

    Private Sub NumericUpDown172_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown172.GotFocus
        If NumericUpDown172.Text = "To Start" Then NumericUpDown172.DownButton()
    End Sub

    Private Sub NumericUpDown173_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown173.GotFocus
        If NumericUpDown173.Text = "To Start" Then NumericUpDown173.DownButton()
    End Sub

    Private Sub NumericUpDown174_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown174.GotFocus
        If NumericUpDown174.Text = "To Start" Then NumericUpDown174.DownButton()
    End Sub

    Private Sub NumericUpDown175_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown175.GotFocus
        If NumericUpDown175.Text = "To Start" Then NumericUpDown175.DownButton()
    End Sub

    Private Sub NumericUpDown176_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown176.GotFocus
        If NumericUpDown176.Text = "To Start" Then NumericUpDown176.DownButton()
    End Sub

    Private Sub NumericUpDown177_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown177.GotFocus
        If NumericUpDown177.Text = "To Start" Then NumericUpDown177.DownButton()
    End Sub

    Private Sub NumericUpDown178_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown178.GotFocus
        If NumericUpDown178.Text = "To Start" Then NumericUpDown178.DownButton()
    End Sub

    Private Sub NumericUpDown179_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown179.GotFocus
        If NumericUpDown179.Text = "To Start" Then NumericUpDown179.DownButton()
    End Sub

    Private Sub NumericUpDown181_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown181.GotFocus
        If NumericUpDown181.Text = "To Start" Then NumericUpDown181.DownButton()
    End Sub

    Private Sub NumericUpDown182_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown182.GotFocus
        If NumericUpDown182.Text = "To Start" Then NumericUpDown182.DownButton()
    End Sub

    Private Sub NumericUpDown183_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown183.GotFocus
        If NumericUpDown183.Text = "To Start" Then NumericUpDown183.DownButton()
    End Sub

    Private Sub NumericUpDown184_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown184.GotFocus
        If NumericUpDown184.Text = "To Start" Then NumericUpDown184.DownButton()
    End Sub

    Private Sub NumericUpDown185_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown185.GotFocus
        If NumericUpDown185.Text = "To Start" Then NumericUpDown185.DownButton()
    End Sub

    Private Sub NumericUpDown186_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown186.GotFocus
        If NumericUpDown186.Text = "To Start" Then NumericUpDown186.DownButton()
    End Sub

    Private Sub NumericUpDown187_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown187.GotFocus
        If NumericUpDown187.Text = "To Start" Then NumericUpDown187.DownButton()
    End Sub

    Private Sub NumericUpDown188_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown188.GotFocus
        If NumericUpDown188.Text = "To Start" Then NumericUpDown188.DownButton()
    End Sub

    Private Sub NumericUpDown189_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown189.GotFocus
        If NumericUpDown189.Text = "To Start" Then NumericUpDown189.DownButton()
    End Sub

    Private Sub NumericUpDown191_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown191.GotFocus
        If NumericUpDown191.Text = "To Start" Then NumericUpDown191.DownButton()
    End Sub

    Private Sub NumericUpDown192_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown192.GotFocus
        If NumericUpDown192.Text = "To Start" Then NumericUpDown192.DownButton()
    End Sub

    Private Sub NumericUpDown193_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown193.GotFocus
        If NumericUpDown193.Text = "To Start" Then NumericUpDown193.DownButton()
    End Sub

    Private Sub NumericUpDown194_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown194.GotFocus
        If NumericUpDown194.Text = "To Start" Then NumericUpDown194.DownButton()
    End Sub

    Private Sub NumericUpDown195_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown195.GotFocus
        If NumericUpDown195.Text = "To Start" Then NumericUpDown195.DownButton()
    End Sub

    Private Sub NumericUpDown196_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown196.GotFocus
        If NumericUpDown196.Text = "To Start" Then NumericUpDown196.DownButton()
    End Sub

    Private Sub NumericUpDown197_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown197.GotFocus
        If NumericUpDown197.Text = "To Start" Then NumericUpDown197.DownButton()
    End Sub

    ''' <summary>
    ''' Field 198 also has a VisibleChanged handler above. The two handlers are independent: that
    ''' one reacts to the field being shown, and this one to it receiving focus.
    ''' </summary>
    Private Sub NumericUpDown198_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown198.GotFocus
        If NumericUpDown198.Text = "To Start" Then NumericUpDown198.DownButton()
    End Sub

    ''' <summary>
    ''' Field 199 closes the series. Its VisibleChanged handler above sets its colour and lines but
    ''' does not touch its text, so this handler still sees "To Start" if it was there.
    ''' </summary>
    Private Sub NumericUpDown199_GotFocus(sender As Object, e As EventArgs) Handles NumericUpDown199.GotFocus
        If NumericUpDown199.Text = "To Start" Then NumericUpDown199.DownButton()
    End Sub


    ''' <summary>
    ''' Hovering over Panel2 calls Focus on Label14 unless Form10 holds focus. Form10.Focused is
    ''' true only for the Form10 window itself, so when one of its child controls holds focus the
    ''' test is False and the call is still made.
    ''' </summary>
    Private Sub Panel2_MouseHover(sender As Object, e As EventArgs) Handles Panel2.MouseHover
        If Form10.Focused = False Then
            Label14.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving Panel2 makes the same focus call. Focus is therefore pushed to Label14 both after
    ''' the hover delay and on exit.
    ''' </summary>
    Private Sub Panel2_MouseLeave(sender As Object, e As EventArgs) Handles Panel2.MouseLeave
        If Form10.Focused = False Then
            Label14.Focus()
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both transitions, so PrimaryProgression holds "Loss" or "Win" after
    ''' every change of this button.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            PrimaryProgression = "Loss"
            ' Labels 5, 16, 17 and 18 form one set and Labels 9 and 10 the other. Exactly one set
            ' is visible after each run, so a label added to either mode must be set in both
            ' branches.
            Label5.Visible = False
            Label16.Visible = False
            Label17.Visible = False
            Label18.Visible = False
            Label9.Visible = True
            Label10.Visible = True
        Else
            ' Any state other than RadioButton3 being checked counts as "Win", so this handler
            ' never produces a third value.
            PrimaryProgression = "Win"
            Label5.Visible = True
            Label16.Visible = True
            Label17.Visible = True
            Label18.Visible = True
            Label9.Visible = False
            Label10.Visible = False
        End If
    End Sub

End Class
