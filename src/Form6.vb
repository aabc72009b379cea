' A settings form that, each time it is shown, sets its radio buttons, labels and loss panels from
' shared string globals, places itself and records the current values of its controls in the In*
' globals. On its first showing only, it also steps 90 up-down controls once and hides four lines
' before that record is taken. Form6_VisibleChanged and Form6_ShownOnce work together so that
' Form6_Shown runs again on every later showing after the form has been hidden.
' Form6_VisibleChanged also releases the disabled forms when a modal showing ends by hiding. The
' two hover handlers only restyle the Finished button and toggle its tip.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the first Shown event and, through Form6_VisibleChanged, on every later showing,
    ''' rebuilding the view from shared globals each time. The order matters: the one-time stepping
    ''' comes before the snapshot at the end, so a first showing records the stepped values rather
    ''' than the designer values.
    ''' </summary>
    Private Sub Form6_Shown(sender As Object, _
ByVal e As System.EventArgs) Handles Me.Shown

        ' Only the exact string "Loss" selects this branch; any other value, including an unset
        ' one, falls to the Else branch, which checks RadioButton4 and shows Labels 5, 16, 17 and
        ' 18 instead of 9 and 10. The branches mirror each other, so each label set is visible in
        ' exactly one mode.
        If PrimaryProgression = "Loss" Then
            RadioButton3.Checked = True
            RadioButton4.Checked = False
            Label5.Visible = False
            Label16.Visible = False
            Label17.Visible = False
            Label18.Visible = False
            Label9.Visible = True
            Label10.Visible = True
        Else
            RadioButton3.Checked = False
            RadioButton4.Checked = True
            Label5.Visible = True
            Label16.Visible = True
            Label17.Visible = True
            Label18.Visible = True
            Label9.Visible = False
            Label10.Visible = False
        End If

        ' Only "StartBet" checks RadioButton1 and hides all eight PanelLoss panels; any other
        ' value checks RadioButton2 and shows all eight.
        If AfterWinLoss = "StartBet" Then
            RadioButton1.Checked = True
            RadioButton2.Checked = False
            PanelLoss1.Visible = False
            PanelLoss2.Visible = False
            PanelLoss3.Visible = False
            PanelLoss4.Visible = False
            PanelLoss5.Visible = False
            PanelLoss6.Visible = False
            PanelLoss7.Visible = False
            PanelLoss8.Visible = False
        Else
            RadioButton1.Checked = False
            RadioButton2.Checked = True
            PanelLoss1.Visible = True
            PanelLoss2.Visible = True
            PanelLoss3.Visible = True
            PanelLoss4.Visible = True
            PanelLoss5.Visible = True
            PanelLoss6.Visible = True
            PanelLoss7.Visible = True
            PanelLoss8.Visible = True
        End If

        ' When the guide is flagged as open, Form10 is made visible again, and Me.Focus afterwards
        ' returns input focus to this form rather than leaving it on the guide.
        If UserGuideOpened = "Yes" Then
            Form10.Visible = True
            Me.Focus()
        End If

        ' When the flag is "No" the form moves to the shared NextFormLocation; otherwise it keeps
        ' the position it already has.
        If ToStrategyPageFirstTime = "No" Then
            Location = NextFormLocation
        End If

        ' The counter is shared and grows on every run, so the block below runs only on the run
        ' that brings it to exactly 1; if other code sets it back to 0, the block runs again on
        ' the next showing.
        ShowForm6Sequence = 1 + ShowForm6Sequence
        ' Reset to "No" on every showing, whatever other code set it to before.
        Form6VisibilityChanged = "No"

        If ShowForm6Sequence = 1 Then
            ' Each DownButton call steps the control once, as a press of its down arrow would. The
            ' 90 calls go in groups: one of 101 to 109, then the nine controls whose middle digit
            ' matches its last digit, for example 102 followed by 121 to 129.
            NumericUpDown101.DownButton()
            NumericUpDown111.DownButton()
            NumericUpDown112.DownButton()
            NumericUpDown113.DownButton()
            NumericUpDown114.DownButton()
            NumericUpDown115.DownButton()
            NumericUpDown116.DownButton()
            NumericUpDown117.DownButton()
            NumericUpDown118.DownButton()
            NumericUpDown119.DownButton()
            NumericUpDown102.DownButton()
            NumericUpDown121.DownButton()
            NumericUpDown122.DownButton()
            NumericUpDown123.DownButton()
            NumericUpDown124.DownButton()
            NumericUpDown125.DownButton()
            NumericUpDown126.DownButton()
            NumericUpDown127.DownButton()
            NumericUpDown128.DownButton()
            NumericUpDown129.DownButton()
            NumericUpDown103.DownButton()
            NumericUpDown131.DownButton()
            NumericUpDown132.DownButton()
            NumericUpDown133.DownButton()
            NumericUpDown134.DownButton()
            NumericUpDown135.DownButton()
            NumericUpDown136.DownButton()
            NumericUpDown137.DownButton()
            NumericUpDown138.DownButton()
            NumericUpDown139.DownButton()
            NumericUpDown104.DownButton()
            NumericUpDown141.DownButton()
            NumericUpDown142.DownButton()
            NumericUpDown143.DownButton()
            NumericUpDown144.DownButton()
            NumericUpDown145.DownButton()
            NumericUpDown146.DownButton()
            NumericUpDown147.DownButton()
            NumericUpDown148.DownButton()
            NumericUpDown149.DownButton()
            NumericUpDown105.DownButton()
            NumericUpDown151.DownButton()
            NumericUpDown152.DownButton()
            NumericUpDown153.DownButton()
            NumericUpDown154.DownButton()
            NumericUpDown155.DownButton()
            NumericUpDown156.DownButton()
            NumericUpDown157.DownButton()
            NumericUpDown158.DownButton()
            NumericUpDown159.DownButton()
            NumericUpDown106.DownButton()
            NumericUpDown161.DownButton()
            NumericUpDown162.DownButton()
            NumericUpDown163.DownButton()
            NumericUpDown164.DownButton()
            NumericUpDown165.DownButton()
            NumericUpDown166.DownButton()
            NumericUpDown167.DownButton()
            NumericUpDown168.DownButton()
            NumericUpDown169.DownButton()
            NumericUpDown107.DownButton()
            NumericUpDown171.DownButton()
            NumericUpDown172.DownButton()
            NumericUpDown173.DownButton()
            NumericUpDown174.DownButton()
            NumericUpDown175.DownButton()
            NumericUpDown176.DownButton()
            NumericUpDown177.DownButton()
            NumericUpDown178.DownButton()
            NumericUpDown179.DownButton()
            NumericUpDown108.DownButton()
            NumericUpDown181.DownButton()
            NumericUpDown182.DownButton()
            NumericUpDown183.DownButton()
            NumericUpDown184.DownButton()
            NumericUpDown185.DownButton()
            NumericUpDown186.DownButton()
            NumericUpDown187.DownButton()
            NumericUpDown188.DownButton()
            NumericUpDown189.DownButton()
            NumericUpDown109.DownButton()
            NumericUpDown191.DownButton()
            NumericUpDown192.DownButton()
            NumericUpDown193.DownButton()
            NumericUpDown194.DownButton()
            NumericUpDown195.DownButton()
            NumericUpDown196.DownButton()
            NumericUpDown197.DownButton()
            NumericUpDown198.DownButton()
            NumericUpDown199.DownButton()
            ' These four lines are hidden only on the first showing; nothing in this form makes
            ' them visible again.
            LineLoss9.Visible = False
            LineLossDown9.Visible = False
            Line191.Visible = False
            Line192.Visible = False
        End If

        ' Copied after the radio buttons and panels were set, so the recorded mode strings match
        ' what the form now shows.
        InPrimaryProgression = PrimaryProgression
        InAfterWinLoss = AfterWinLoss

        ' Bank, loss limit and goal are taken from the controls' Text, so they are stored as the
        ' displayed strings rather than as numbers.
        InPreSetStrategyBank = NumericUpDown7.Text
        InPreSetStrategyLossLimit = NumericUpDown11.Text
        InPreSetStrategyGoal = NumericUpDown10.Text
        ' Each slot uses the same number as its control, so slots such as 110, 120 and 190 are
        ' never written here. The selected index is stored as text.
        InPreSetStrategy(101) = CStr(NumericUpDown101.SelectedIndex)
        InPreSetStrategy(102) = CStr(NumericUpDown102.SelectedIndex)
        InPreSetStrategy(103) = CStr(NumericUpDown103.SelectedIndex)
        InPreSetStrategy(104) = CStr(NumericUpDown104.SelectedIndex)
        InPreSetStrategy(105) = CStr(NumericUpDown105.SelectedIndex)
        InPreSetStrategy(106) = CStr(NumericUpDown106.SelectedIndex)
        InPreSetStrategy(107) = CStr(NumericUpDown107.SelectedIndex)
        InPreSetStrategy(108) = CStr(NumericUpDown108.SelectedIndex)
        InPreSetStrategy(109) = CStr(NumericUpDown109.SelectedIndex)
        ' Slots 111 to 199 follow the same numbering. Because they are copied after the one-time
        ' stepping, a first showing records each control's position after its single step.
        InPreSetStrategy(111) = CStr(NumericUpDown111.SelectedIndex)
        InPreSetStrategy(112) = CStr(NumericUpDown112.SelectedIndex)
        InPreSetStrategy(113) = CStr(NumericUpDown113.SelectedIndex)
        InPreSetStrategy(114) = CStr(NumericUpDown114.SelectedIndex)
        InPreSetStrategy(115) = CStr(NumericUpDown115.SelectedIndex)
        InPreSetStrategy(116) = CStr(NumericUpDown116.SelectedIndex)
        InPreSetStrategy(117) = CStr(NumericUpDown117.SelectedIndex)
        InPreSetStrategy(118) = CStr(NumericUpDown118.SelectedIndex)
        InPreSetStrategy(119) = CStr(NumericUpDown119.SelectedIndex)
        InPreSetStrategy(121) = CStr(NumericUpDown121.SelectedIndex)
        InPreSetStrategy(122) = CStr(NumericUpDown122.SelectedIndex)
        InPreSetStrategy(123) = CStr(NumericUpDown123.SelectedIndex)
        InPreSetStrategy(124) = CStr(NumericUpDown124.SelectedIndex)
        InPreSetStrategy(125) = CStr(NumericUpDown125.SelectedIndex)
        InPreSetStrategy(126) = CStr(NumericUpDown126.SelectedIndex)
        InPreSetStrategy(127) = CStr(NumericUpDown127.SelectedIndex)
        InPreSetStrategy(128) = CStr(NumericUpDown128.SelectedIndex)
        InPreSetStrategy(129) = CStr(NumericUpDown129.SelectedIndex)
        InPreSetStrategy(131) = CStr(NumericUpDown131.SelectedIndex)
        InPreSetStrategy(132) = CStr(NumericUpDown132.SelectedIndex)
        InPreSetStrategy(133) = CStr(NumericUpDown133.SelectedIndex)
        InPreSetStrategy(134) = CStr(NumericUpDown134.SelectedIndex)
        InPreSetStrategy(135) = CStr(NumericUpDown135.SelectedIndex)
        InPreSetStrategy(136) = CStr(NumericUpDown136.SelectedIndex)
        InPreSetStrategy(137) = CStr(NumericUpDown137.SelectedIndex)
        InPreSetStrategy(138) = CStr(NumericUpDown138.SelectedIndex)
        InPreSetStrategy(139) = CStr(NumericUpDown139.SelectedIndex)
        InPreSetStrategy(141) = CStr(NumericUpDown141.SelectedIndex)
        InPreSetStrategy(142) = CStr(NumericUpDown142.SelectedIndex)
        InPreSetStrategy(143) = CStr(NumericUpDown143.SelectedIndex)
        InPreSetStrategy(144) = CStr(NumericUpDown144.SelectedIndex)
        InPreSetStrategy(145) = CStr(NumericUpDown145.SelectedIndex)
        InPreSetStrategy(146) = CStr(NumericUpDown146.SelectedIndex)
        InPreSetStrategy(147) = CStr(NumericUpDown147.SelectedIndex)
        InPreSetStrategy(148) = CStr(NumericUpDown148.SelectedIndex)
        InPreSetStrategy(149) = CStr(NumericUpDown149.SelectedIndex)
        InPreSetStrategy(151) = CStr(NumericUpDown151.SelectedIndex)
        InPreSetStrategy(152) = CStr(NumericUpDown152.SelectedIndex)
        InPreSetStrategy(153) = CStr(NumericUpDown153.SelectedIndex)
        InPreSetStrategy(154) = CStr(NumericUpDown154.SelectedIndex)
        InPreSetStrategy(155) = CStr(NumericUpDown155.SelectedIndex)
        InPreSetStrategy(156) = CStr(NumericUpDown156.SelectedIndex)
        InPreSetStrategy(157) = CStr(NumericUpDown157.SelectedIndex)
        InPreSetStrategy(158) = CStr(NumericUpDown158.SelectedIndex)
        InPreSetStrategy(159) = CStr(NumericUpDown159.SelectedIndex)
        InPreSetStrategy(161) = CStr(NumericUpDown161.SelectedIndex)
        InPreSetStrategy(162) = CStr(NumericUpDown162.SelectedIndex)
        InPreSetStrategy(163) = CStr(NumericUpDown163.SelectedIndex)
        InPreSetStrategy(164) = CStr(NumericUpDown164.SelectedIndex)
        InPreSetStrategy(165) = CStr(NumericUpDown165.SelectedIndex)
        InPreSetStrategy(166) = CStr(NumericUpDown166.SelectedIndex)
        InPreSetStrategy(167) = CStr(NumericUpDown167.SelectedIndex)
        InPreSetStrategy(168) = CStr(NumericUpDown168.SelectedIndex)
        InPreSetStrategy(169) = CStr(NumericUpDown169.SelectedIndex)
        InPreSetStrategy(171) = CStr(NumericUpDown171.SelectedIndex)
        InPreSetStrategy(172) = CStr(NumericUpDown172.SelectedIndex)
        InPreSetStrategy(173) = CStr(NumericUpDown173.SelectedIndex)
        InPreSetStrategy(174) = CStr(NumericUpDown174.SelectedIndex)
        InPreSetStrategy(175) = CStr(NumericUpDown175.SelectedIndex)
        InPreSetStrategy(176) = CStr(NumericUpDown176.SelectedIndex)
        InPreSetStrategy(177) = CStr(NumericUpDown177.SelectedIndex)
        InPreSetStrategy(178) = CStr(NumericUpDown178.SelectedIndex)
        InPreSetStrategy(179) = CStr(NumericUpDown179.SelectedIndex)
        InPreSetStrategy(181) = CStr(NumericUpDown181.SelectedIndex)
        InPreSetStrategy(182) = CStr(NumericUpDown182.SelectedIndex)
        InPreSetStrategy(183) = CStr(NumericUpDown183.SelectedIndex)
        InPreSetStrategy(184) = CStr(NumericUpDown184.SelectedIndex)
        InPreSetStrategy(185) = CStr(NumericUpDown185.SelectedIndex)
        InPreSetStrategy(186) = CStr(NumericUpDown186.SelectedIndex)
        InPreSetStrategy(187) = CStr(NumericUpDown187.SelectedIndex)
        InPreSetStrategy(188) = CStr(NumericUpDown188.SelectedIndex)
        InPreSetStrategy(189) = CStr(NumericUpDown189.SelectedIndex)
        ' The last group runs from 191 to 199 and matches the controls stepped after
        ' NumericUpDown109 in the first-showing block.
        InPreSetStrategy(191) = CStr(NumericUpDown191.SelectedIndex)
        InPreSetStrategy(192) = CStr(NumericUpDown192.SelectedIndex)
        InPreSetStrategy(193) = CStr(NumericUpDown193.SelectedIndex)
        InPreSetStrategy(194) = CStr(NumericUpDown194.SelectedIndex)
        InPreSetStrategy(195) = CStr(NumericUpDown195.SelectedIndex)
        InPreSetStrategy(196) = CStr(NumericUpDown196.SelectedIndex)
        InPreSetStrategy(197) = CStr(NumericUpDown197.SelectedIndex)
        InPreSetStrategy(198) = CStr(NumericUpDown198.SelectedIndex)
        InPreSetStrategy(199) = CStr(NumericUpDown199.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Hover turns the button SpringGreen and shows FinishedTip; MouseLeave reverses both,
    ''' restoring LightSteelBlue, so a change to one handler needs the matching change in the other.
    ''' </summary>
    Private Sub ButtonFinished_MouseHover(sender As Object, e As System.EventArgs) Handles ButtonFinished.MouseHover
        ButtonFinished.BackColor = Color.SpringGreen
        FinishedTip.Visible = True
    End Sub

    Private Sub ButtonFinished_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonFinished.MouseLeave
        ButtonFinished.BackColor = Color.LightSteelBlue
        FinishedTip.Visible = False
    End Sub

    ''' <summary>
    ''' Set by Form6_ShownOnce after the first Shown event. Form6_VisibleChanged uses it to tell the
    ''' first display, where the Shown event already runs Form6_Shown, apart from later ones.
    ''' </summary>
    Private shownOnce As Boolean

    ''' <summary>
    ''' Mono gives back the forms that ShowDialog disabled only when the dialog is closed, and
    ''' raises Shown only once for a dialog that hides instead. This one ends by hiding, so it hands
    ''' them back as it hides, and runs Form6_Shown itself each later time it is shown.
    ''' </summary>
    Private Sub Form6_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' When a modal showing ends by hiding, OnFormClosed is raised with CloseReason.None. The
        ' form object itself stays alive, so its controls keep their values for the next showing.
        If Not Visible AndAlso Modal Then OnFormClosed(New FormClosedEventArgs(CloseReason.None))
        ' On the first display VisibleChanged comes before Shown, so shownOnce is still False and
        ' Form6_Shown does not run twice. From then on, each time the form becomes visible it runs
        ' here, and ShowForm6Sequence grows by one each time.
        If Visible AndAlso shownOnce Then Form6_Shown(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A second handler on the same Shown event, kept apart from Form6_Shown so that the later
    ''' manual calls to Form6_Shown do not touch the flag.
    ''' </summary>
    Private Sub Form6_ShownOnce(sender As Object, e As EventArgs) Handles Me.Shown
        shownOnce = True
    End Sub
End Class
