Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cancel handler for the strategy setup screen. It puts every setting back from the In*
    ''' snapshot, commits that snapshot as the current PreSet* values, records the grid's drawing
    ''' state as text for the simulation, and then hides the form. The In* values are only read
    ''' here, never changed.
    ''' </summary>
    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click

        ' These flags are plain strings, so the exact spelling and case must match wherever they
        ' are tested.
        ToSimulationFrom = "InSim"

        ' Closes both help panels so they are not still open when the form is shown again.
        Question1HelpPanel.Visible = False
        Question2HelpPanel.Visible = False

        ' Focus returns False, without an exception, when the bank box cannot take focus. The
        ' result is not checked, so this step never stops the cancel. It runs before the bank text
        ' is rewritten below.
        NumericUpDown7.Focus()

        ' CancelTip is hidden unconditionally, like the two help panels.
        CancelTip.Visible = False

        ' Cleared on cancel, so a later visit to the strategy page is not handled as the first
        ' one.
        ToStrategyPageFirstTime = "No"

        ' For a top-level form, Location is the top-left corner in screen coordinates. It is
        ' captured here, before the form hides.
        NextFormLocation = Me.Location

        ' Any value other than exactly "Loss", including Nothing or an empty string, takes the
        ' Else branch and selects RadioButton4.
        PrimaryProgression = InPrimaryProgression
        ' Under the default Option Compare Binary this test is case-sensitive, so "loss" or "LOSS"
        ' also goes to the Else branch. PrimaryProgression is assigned before the test, so it
        ' always ends equal to InPrimaryProgression.
        If PrimaryProgression = "Loss" Then
            ' Both buttons are set explicitly, so the pair stays consistent even if they do not
            ' share a container. A change to Checked raises CheckedChanged, so any handler on
            ' these buttons runs during cancel.
            RadioButton3.Checked = True
            ' If the two buttons share a container, checking RadioButton3 has already cleared
            ' RadioButton4, and this line then changes nothing and raises no event. If they do not
            ' share one, this line is what clears it.
            RadioButton4.Checked = False

            ' The Loss-mode labels (9, 10) and the other-mode labels (5, 16, 17, 18) are always
            ' shown as opposite sets.
            Label5.Visible = False
            ' Only Visible changes here. The labels' text is left as it is.
            Label16.Visible = False
            Label17.Visible = False
            Label18.Visible = False
            Label9.Visible = True
            Label10.Visible = True

        Else
            ' If RadioButton3 was checked, it is cleared before RadioButton4 is checked. A
            ' CheckedChanged handler on RadioButton3 therefore runs at a moment when neither
            ' button is checked.
            RadioButton3.Checked = False
            RadioButton4.Checked = True

            ' Mirror of the Loss branch: the four labels hidden there are shown here, and Labels 9
            ' and 10 are hidden.
            Label5.Visible = True
            Label16.Visible = True
            Label17.Visible = True
            Label18.Visible = True
            Label9.Visible = False
            Label10.Visible = False

        End If

        ' Any value other than exactly "StartBet", including Nothing, takes the Else branch and
        ' shows the loss panels.
        AfterWinLoss = InAfterWinLoss
        ' Like the progression test, this match is case-sensitive by default. AfterWinLoss always
        ' ends equal to InAfterWinLoss.
        If AfterWinLoss = "StartBet" Then
            ' Same two-button pattern as RadioButton3 and RadioButton4: the first button is
            ' checked, then its partner is cleared.
            RadioButton1.Checked = True
            RadioButton2.Checked = False

            ' In StartBet mode all eight loss panels are hidden here, but they are shown again
            ' further down before the snapshot is taken.
            PanelLoss1.Visible = False
            PanelLoss2.Visible = False
            PanelLoss3.Visible = False
            PanelLoss4.Visible = False
            PanelLoss5.Visible = False
            PanelLoss6.Visible = False
            PanelLoss7.Visible = False
            PanelLoss8.Visible = False
        Else
            ' If RadioButton1 was checked, it is cleared before RadioButton2 is checked. As above,
            ' a CheckedChanged handler on RadioButton1 can see neither button checked.
            RadioButton1.Checked = False
            RadioButton2.Checked = True

            ' Assigning True to a panel that is already visible changes nothing and raises no
            ' VisibleChanged event. Only panels that were hidden react here.
            PanelLoss1.Visible = True
            PanelLoss2.Visible = True
            PanelLoss3.Visible = True
            PanelLoss4.Visible = True
            PanelLoss5.Visible = True
            PanelLoss6.Visible = True
            PanelLoss7.Visible = True
            PanelLoss8.Visible = True
        End If

        ' Bank, loss limit and goal travel as text. Each is read back from its control further
        ' down, so the committed value is whatever the control holds after this assignment.
        NumericUpDown7.Text = InPreSetStrategyBank
        ' The three boxes are all set before TAKEtypedNUMBERS runs. Since that call receives the
        ' whole form, it sees all three new texts together.
        NumericUpDown11.Text = InPreSetStrategyLossLimit
        NumericUpDown10.Text = InPreSetStrategyGoal
        ' Called after all three texts are written and before they are read back into the PreSet*
        ' values. Whatever it does to the boxes is therefore part of the committed values, and
        ' moving it after those reads would bypass it.
        TAKEtypedNUMBERS(Me)

        ' Grid cell index = 100 + 10 * row + column, with row 0-9 and column 1-9. For example, row
        ' 3 column 4 is 134. Indices ending in 0 are never grid cells, so the grid uses 90 slots.
        ' Each stored index must fall within the item list of its control.
        NumericUpDown101.SelectedIndex = InPreSetStrategy(101)
        ' Setting SelectedIndex raises the control's change event when the index actually changes.
        ' Because the whole grid is restored first, any handler on a cell has run for all 90 cells
        ' before any colour or arrow is read further down.
        NumericUpDown102.SelectedIndex = InPreSetStrategy(102)
        NumericUpDown103.SelectedIndex = InPreSetStrategy(103)
        NumericUpDown104.SelectedIndex = InPreSetStrategy(104)
        NumericUpDown105.SelectedIndex = InPreSetStrategy(105)
        NumericUpDown106.SelectedIndex = InPreSetStrategy(106)
        NumericUpDown107.SelectedIndex = InPreSetStrategy(107)
        NumericUpDown108.SelectedIndex = InPreSetStrategy(108)
        NumericUpDown109.SelectedIndex = InPreSetStrategy(109)

        ' Row 1 is indices 111-119. With row 1 and column 1, 100 + 10 * 1 + 1 = 111.
        NumericUpDown111.SelectedIndex = InPreSetStrategy(111)
        NumericUpDown112.SelectedIndex = InPreSetStrategy(112)
        NumericUpDown113.SelectedIndex = InPreSetStrategy(113)
        NumericUpDown114.SelectedIndex = InPreSetStrategy(114)
        NumericUpDown115.SelectedIndex = InPreSetStrategy(115)
        NumericUpDown116.SelectedIndex = InPreSetStrategy(116)
        NumericUpDown117.SelectedIndex = InPreSetStrategy(117)
        NumericUpDown118.SelectedIndex = InPreSetStrategy(118)
        NumericUpDown119.SelectedIndex = InPreSetStrategy(119)

        NumericUpDown121.SelectedIndex = InPreSetStrategy(121)
        NumericUpDown122.SelectedIndex = InPreSetStrategy(122)
        NumericUpDown123.SelectedIndex = InPreSetStrategy(123)
        NumericUpDown124.SelectedIndex = InPreSetStrategy(124)
        NumericUpDown125.SelectedIndex = InPreSetStrategy(125)
        NumericUpDown126.SelectedIndex = InPreSetStrategy(126)
        NumericUpDown127.SelectedIndex = InPreSetStrategy(127)
        NumericUpDown128.SelectedIndex = InPreSetStrategy(128)
        NumericUpDown129.SelectedIndex = InPreSetStrategy(129)

        NumericUpDown131.SelectedIndex = InPreSetStrategy(131)
        NumericUpDown132.SelectedIndex = InPreSetStrategy(132)
        NumericUpDown133.SelectedIndex = InPreSetStrategy(133)
        NumericUpDown134.SelectedIndex = InPreSetStrategy(134)
        NumericUpDown135.SelectedIndex = InPreSetStrategy(135)
        NumericUpDown136.SelectedIndex = InPreSetStrategy(136)
        NumericUpDown137.SelectedIndex = InPreSetStrategy(137)
        NumericUpDown138.SelectedIndex = InPreSetStrategy(138)
        NumericUpDown139.SelectedIndex = InPreSetStrategy(139)

        ' Row 4 is 141-149. Column 6 is 100 + 40 + 6 = 146.
        NumericUpDown141.SelectedIndex = InPreSetStrategy(141)
        NumericUpDown142.SelectedIndex = InPreSetStrategy(142)
        NumericUpDown143.SelectedIndex = InPreSetStrategy(143)
        NumericUpDown144.SelectedIndex = InPreSetStrategy(144)
        NumericUpDown145.SelectedIndex = InPreSetStrategy(145)
        NumericUpDown146.SelectedIndex = InPreSetStrategy(146)
        NumericUpDown147.SelectedIndex = InPreSetStrategy(147)
        NumericUpDown148.SelectedIndex = InPreSetStrategy(148)
        NumericUpDown149.SelectedIndex = InPreSetStrategy(149)

        NumericUpDown151.SelectedIndex = InPreSetStrategy(151)
        NumericUpDown152.SelectedIndex = InPreSetStrategy(152)
        NumericUpDown153.SelectedIndex = InPreSetStrategy(153)
        NumericUpDown154.SelectedIndex = InPreSetStrategy(154)
        NumericUpDown155.SelectedIndex = InPreSetStrategy(155)
        NumericUpDown156.SelectedIndex = InPreSetStrategy(156)
        NumericUpDown157.SelectedIndex = InPreSetStrategy(157)
        NumericUpDown158.SelectedIndex = InPreSetStrategy(158)
        NumericUpDown159.SelectedIndex = InPreSetStrategy(159)

        NumericUpDown161.SelectedIndex = InPreSetStrategy(161)
        NumericUpDown162.SelectedIndex = InPreSetStrategy(162)
        NumericUpDown163.SelectedIndex = InPreSetStrategy(163)
        NumericUpDown164.SelectedIndex = InPreSetStrategy(164)
        NumericUpDown165.SelectedIndex = InPreSetStrategy(165)
        NumericUpDown166.SelectedIndex = InPreSetStrategy(166)
        NumericUpDown167.SelectedIndex = InPreSetStrategy(167)
        NumericUpDown168.SelectedIndex = InPreSetStrategy(168)
        NumericUpDown169.SelectedIndex = InPreSetStrategy(169)

        ' Row 7 is 171-179. Column 4 is 100 + 70 + 4 = 174.
        NumericUpDown171.SelectedIndex = InPreSetStrategy(171)
        NumericUpDown172.SelectedIndex = InPreSetStrategy(172)
        NumericUpDown173.SelectedIndex = InPreSetStrategy(173)
        NumericUpDown174.SelectedIndex = InPreSetStrategy(174)
        NumericUpDown175.SelectedIndex = InPreSetStrategy(175)
        NumericUpDown176.SelectedIndex = InPreSetStrategy(176)
        NumericUpDown177.SelectedIndex = InPreSetStrategy(177)
        NumericUpDown178.SelectedIndex = InPreSetStrategy(178)
        NumericUpDown179.SelectedIndex = InPreSetStrategy(179)

        NumericUpDown181.SelectedIndex = InPreSetStrategy(181)
        NumericUpDown182.SelectedIndex = InPreSetStrategy(182)
        NumericUpDown183.SelectedIndex = InPreSetStrategy(183)
        NumericUpDown184.SelectedIndex = InPreSetStrategy(184)
        NumericUpDown185.SelectedIndex = InPreSetStrategy(185)
        NumericUpDown186.SelectedIndex = InPreSetStrategy(186)
        NumericUpDown187.SelectedIndex = InPreSetStrategy(187)
        NumericUpDown188.SelectedIndex = InPreSetStrategy(188)
        NumericUpDown189.SelectedIndex = InPreSetStrategy(189)

        ' Row 9 is the last row and 199 is the highest cell index. InPreSetStrategy and
        ' PreSetStrategy must therefore accept index 199.
        NumericUpDown191.SelectedIndex = InPreSetStrategy(191)
        NumericUpDown192.SelectedIndex = InPreSetStrategy(192)
        NumericUpDown193.SelectedIndex = InPreSetStrategy(193)
        NumericUpDown194.SelectedIndex = InPreSetStrategy(194)
        NumericUpDown195.SelectedIndex = InPreSetStrategy(195)
        NumericUpDown196.SelectedIndex = InPreSetStrategy(196)
        NumericUpDown197.SelectedIndex = InPreSetStrategy(197)
        NumericUpDown198.SelectedIndex = InPreSetStrategy(198)
        NumericUpDown199.SelectedIndex = InPreSetStrategy(199)

        ' Commits the restored values. After cancel, PreSetStrategy* therefore equals the In*
        ' snapshot as the controls accepted it.
        PreSetStrategyBank = NumericUpDown7.Text
        PreSetStrategyLossLimit = NumericUpDown11.Text
        PreSetStrategyGoal = NumericUpDown10.Text


        ' Same index scheme as the restore above. Cell 134 is read from NumericUpDown134 and
        ' stored at PreSetStrategy(134).
        PreSetStrategy(101) = NumericUpDown101.SelectedIndex
        ' The reads come after the whole restore block. Reading a row before its cells were
        ' restored would commit the selection from before the cancel.
        PreSetStrategy(102) = NumericUpDown102.SelectedIndex
        PreSetStrategy(103) = NumericUpDown103.SelectedIndex
        PreSetStrategy(104) = NumericUpDown104.SelectedIndex
        PreSetStrategy(105) = NumericUpDown105.SelectedIndex
        PreSetStrategy(106) = NumericUpDown106.SelectedIndex
        PreSetStrategy(107) = NumericUpDown107.SelectedIndex
        PreSetStrategy(108) = NumericUpDown108.SelectedIndex
        PreSetStrategy(109) = NumericUpDown109.SelectedIndex

        PreSetStrategy(111) = NumericUpDown111.SelectedIndex
        PreSetStrategy(112) = NumericUpDown112.SelectedIndex
        PreSetStrategy(113) = NumericUpDown113.SelectedIndex
        PreSetStrategy(114) = NumericUpDown114.SelectedIndex
        PreSetStrategy(115) = NumericUpDown115.SelectedIndex
        PreSetStrategy(116) = NumericUpDown116.SelectedIndex
        PreSetStrategy(117) = NumericUpDown117.SelectedIndex
        PreSetStrategy(118) = NumericUpDown118.SelectedIndex
        PreSetStrategy(119) = NumericUpDown119.SelectedIndex

        PreSetStrategy(121) = NumericUpDown121.SelectedIndex
        PreSetStrategy(122) = NumericUpDown122.SelectedIndex
        PreSetStrategy(123) = NumericUpDown123.SelectedIndex
        PreSetStrategy(124) = NumericUpDown124.SelectedIndex
        PreSetStrategy(125) = NumericUpDown125.SelectedIndex
        PreSetStrategy(126) = NumericUpDown126.SelectedIndex
        PreSetStrategy(127) = NumericUpDown127.SelectedIndex
        PreSetStrategy(128) = NumericUpDown128.SelectedIndex
        PreSetStrategy(129) = NumericUpDown129.SelectedIndex

        PreSetStrategy(131) = NumericUpDown131.SelectedIndex
        PreSetStrategy(132) = NumericUpDown132.SelectedIndex
        PreSetStrategy(133) = NumericUpDown133.SelectedIndex
        PreSetStrategy(134) = NumericUpDown134.SelectedIndex
        PreSetStrategy(135) = NumericUpDown135.SelectedIndex
        PreSetStrategy(136) = NumericUpDown136.SelectedIndex
        PreSetStrategy(137) = NumericUpDown137.SelectedIndex
        PreSetStrategy(138) = NumericUpDown138.SelectedIndex
        PreSetStrategy(139) = NumericUpDown139.SelectedIndex

        PreSetStrategy(141) = NumericUpDown141.SelectedIndex
        PreSetStrategy(142) = NumericUpDown142.SelectedIndex
        PreSetStrategy(143) = NumericUpDown143.SelectedIndex
        PreSetStrategy(144) = NumericUpDown144.SelectedIndex
        PreSetStrategy(145) = NumericUpDown145.SelectedIndex
        PreSetStrategy(146) = NumericUpDown146.SelectedIndex
        PreSetStrategy(147) = NumericUpDown147.SelectedIndex
        PreSetStrategy(148) = NumericUpDown148.SelectedIndex
        PreSetStrategy(149) = NumericUpDown149.SelectedIndex

        PreSetStrategy(151) = NumericUpDown151.SelectedIndex
        PreSetStrategy(152) = NumericUpDown152.SelectedIndex
        PreSetStrategy(153) = NumericUpDown153.SelectedIndex
        PreSetStrategy(154) = NumericUpDown154.SelectedIndex
        PreSetStrategy(155) = NumericUpDown155.SelectedIndex
        PreSetStrategy(156) = NumericUpDown156.SelectedIndex
        PreSetStrategy(157) = NumericUpDown157.SelectedIndex
        PreSetStrategy(158) = NumericUpDown158.SelectedIndex
        PreSetStrategy(159) = NumericUpDown159.SelectedIndex

        PreSetStrategy(161) = NumericUpDown161.SelectedIndex
        PreSetStrategy(162) = NumericUpDown162.SelectedIndex
        PreSetStrategy(163) = NumericUpDown163.SelectedIndex
        PreSetStrategy(164) = NumericUpDown164.SelectedIndex
        PreSetStrategy(165) = NumericUpDown165.SelectedIndex
        PreSetStrategy(166) = NumericUpDown166.SelectedIndex
        PreSetStrategy(167) = NumericUpDown167.SelectedIndex
        PreSetStrategy(168) = NumericUpDown168.SelectedIndex
        PreSetStrategy(169) = NumericUpDown169.SelectedIndex

        PreSetStrategy(171) = NumericUpDown171.SelectedIndex
        PreSetStrategy(172) = NumericUpDown172.SelectedIndex
        PreSetStrategy(173) = NumericUpDown173.SelectedIndex
        PreSetStrategy(174) = NumericUpDown174.SelectedIndex
        PreSetStrategy(175) = NumericUpDown175.SelectedIndex
        PreSetStrategy(176) = NumericUpDown176.SelectedIndex
        PreSetStrategy(177) = NumericUpDown177.SelectedIndex
        PreSetStrategy(178) = NumericUpDown178.SelectedIndex
        PreSetStrategy(179) = NumericUpDown179.SelectedIndex

        PreSetStrategy(181) = NumericUpDown181.SelectedIndex
        PreSetStrategy(182) = NumericUpDown182.SelectedIndex
        PreSetStrategy(183) = NumericUpDown183.SelectedIndex
        PreSetStrategy(184) = NumericUpDown184.SelectedIndex
        PreSetStrategy(185) = NumericUpDown185.SelectedIndex
        PreSetStrategy(186) = NumericUpDown186.SelectedIndex
        PreSetStrategy(187) = NumericUpDown187.SelectedIndex
        PreSetStrategy(188) = NumericUpDown188.SelectedIndex
        PreSetStrategy(189) = NumericUpDown189.SelectedIndex

        ' Row 9 ends the read-back at 199. PreSetStrategy slots 100, 110 … 190 are not written by
        ' this handler.
        PreSetStrategy(191) = NumericUpDown191.SelectedIndex
        PreSetStrategy(192) = NumericUpDown192.SelectedIndex
        PreSetStrategy(193) = NumericUpDown193.SelectedIndex
        PreSetStrategy(194) = NumericUpDown194.SelectedIndex
        PreSetStrategy(195) = NumericUpDown195.SelectedIndex
        PreSetStrategy(196) = NumericUpDown196.SelectedIndex
        PreSetStrategy(197) = NumericUpDown197.SelectedIndex
        PreSetStrategy(198) = NumericUpDown198.SelectedIndex
        PreSetStrategy(199) = NumericUpDown199.SelectedIndex

        'Strategy PrevStrategy 'SavePreSetStrategy'
        PreSetStrategySavedColor(110) = NumericUpDown101.BackColor.ToString
        ' The first row (101-109) is not stored under its own numbers. Its colours go to 100 + 10
        ' * column, so NumericUpDown104 is stored at 140 and 101-109 are never written. These
        ' multiples of ten cannot collide with the 111-199 cells, because those never end in 0.
        PreSetStrategySavedColor(120) = NumericUpDown102.BackColor.ToString
        ' BackColor is an ambient property. A cell with no colour of its own reports its
        ' container's colour, so an uncoloured cell records the parent's colour.
        PreSetStrategySavedColor(130) = NumericUpDown103.BackColor.ToString
        PreSetStrategySavedColor(140) = NumericUpDown104.BackColor.ToString
        PreSetStrategySavedColor(150) = NumericUpDown105.BackColor.ToString
        PreSetStrategySavedColor(160) = NumericUpDown106.BackColor.ToString
        PreSetStrategySavedColor(170) = NumericUpDown107.BackColor.ToString
        PreSetStrategySavedColor(180) = NumericUpDown108.BackColor.ToString
        ' NumericUpDown109 is the only row-0 cell stored in the 190s. It sits next to the row 9
        ' cells 191-199.
        PreSetStrategySavedColor(190) = NumericUpDown109.BackColor.ToString

        ' From row 11 onward the colour index equals the control's number.
        PreSetStrategySavedColor(111) = NumericUpDown111.BackColor.ToString
        ' Color.ToString gives text such as "Color [Red]" for a named colour or "Color [A=255,
        ' R=…, G=…, B=…]" otherwise. Anything reading these entries has to parse that form, not a
        ' bare name or number.
        PreSetStrategySavedColor(112) = NumericUpDown112.BackColor.ToString
        ' Slot 110 was filled above from NumericUpDown101, and 111 from NumericUpDown111. Row 1
        ' therefore lands at 111-119, while 110 holds a row-0 colour.
        PreSetStrategySavedColor(113) = NumericUpDown113.BackColor.ToString
        PreSetStrategySavedColor(114) = NumericUpDown114.BackColor.ToString
        PreSetStrategySavedColor(115) = NumericUpDown115.BackColor.ToString
        PreSetStrategySavedColor(116) = NumericUpDown116.BackColor.ToString
        PreSetStrategySavedColor(117) = NumericUpDown117.BackColor.ToString
        PreSetStrategySavedColor(118) = NumericUpDown118.BackColor.ToString
        PreSetStrategySavedColor(119) = NumericUpDown119.BackColor.ToString

        ' Row 2 fills 121-129, and 120 already holds NumericUpDown102's colour. Each slot 1c0
        ' holds row 0, column c.
        PreSetStrategySavedColor(121) = NumericUpDown121.BackColor.ToString
        PreSetStrategySavedColor(122) = NumericUpDown122.BackColor.ToString
        PreSetStrategySavedColor(123) = NumericUpDown123.BackColor.ToString
        PreSetStrategySavedColor(124) = NumericUpDown124.BackColor.ToString
        PreSetStrategySavedColor(125) = NumericUpDown125.BackColor.ToString
        PreSetStrategySavedColor(126) = NumericUpDown126.BackColor.ToString
        PreSetStrategySavedColor(127) = NumericUpDown127.BackColor.ToString
        PreSetStrategySavedColor(128) = NumericUpDown128.BackColor.ToString
        PreSetStrategySavedColor(129) = NumericUpDown129.BackColor.ToString

        PreSetStrategySavedColor(131) = NumericUpDown131.BackColor.ToString
        PreSetStrategySavedColor(132) = NumericUpDown132.BackColor.ToString
        PreSetStrategySavedColor(133) = NumericUpDown133.BackColor.ToString
        PreSetStrategySavedColor(134) = NumericUpDown134.BackColor.ToString
        PreSetStrategySavedColor(135) = NumericUpDown135.BackColor.ToString
        PreSetStrategySavedColor(136) = NumericUpDown136.BackColor.ToString
        PreSetStrategySavedColor(137) = NumericUpDown137.BackColor.ToString
        PreSetStrategySavedColor(138) = NumericUpDown138.BackColor.ToString
        PreSetStrategySavedColor(139) = NumericUpDown139.BackColor.ToString

        PreSetStrategySavedColor(141) = NumericUpDown141.BackColor.ToString
        PreSetStrategySavedColor(142) = NumericUpDown142.BackColor.ToString
        PreSetStrategySavedColor(143) = NumericUpDown143.BackColor.ToString
        PreSetStrategySavedColor(144) = NumericUpDown144.BackColor.ToString
        PreSetStrategySavedColor(145) = NumericUpDown145.BackColor.ToString
        PreSetStrategySavedColor(146) = NumericUpDown146.BackColor.ToString
        PreSetStrategySavedColor(147) = NumericUpDown147.BackColor.ToString
        PreSetStrategySavedColor(148) = NumericUpDown148.BackColor.ToString
        PreSetStrategySavedColor(149) = NumericUpDown149.BackColor.ToString

        PreSetStrategySavedColor(151) = NumericUpDown151.BackColor.ToString
        PreSetStrategySavedColor(152) = NumericUpDown152.BackColor.ToString
        PreSetStrategySavedColor(153) = NumericUpDown153.BackColor.ToString
        PreSetStrategySavedColor(154) = NumericUpDown154.BackColor.ToString
        PreSetStrategySavedColor(155) = NumericUpDown155.BackColor.ToString
        PreSetStrategySavedColor(156) = NumericUpDown156.BackColor.ToString
        PreSetStrategySavedColor(157) = NumericUpDown157.BackColor.ToString
        PreSetStrategySavedColor(158) = NumericUpDown158.BackColor.ToString
        PreSetStrategySavedColor(159) = NumericUpDown159.BackColor.ToString

        PreSetStrategySavedColor(161) = NumericUpDown161.BackColor.ToString
        PreSetStrategySavedColor(162) = NumericUpDown162.BackColor.ToString
        PreSetStrategySavedColor(163) = NumericUpDown163.BackColor.ToString
        PreSetStrategySavedColor(164) = NumericUpDown164.BackColor.ToString
        PreSetStrategySavedColor(165) = NumericUpDown165.BackColor.ToString
        PreSetStrategySavedColor(166) = NumericUpDown166.BackColor.ToString
        PreSetStrategySavedColor(167) = NumericUpDown167.BackColor.ToString
        PreSetStrategySavedColor(168) = NumericUpDown168.BackColor.ToString
        PreSetStrategySavedColor(169) = NumericUpDown169.BackColor.ToString

        PreSetStrategySavedColor(171) = NumericUpDown171.BackColor.ToString
        PreSetStrategySavedColor(172) = NumericUpDown172.BackColor.ToString
        PreSetStrategySavedColor(173) = NumericUpDown173.BackColor.ToString
        PreSetStrategySavedColor(174) = NumericUpDown174.BackColor.ToString
        PreSetStrategySavedColor(175) = NumericUpDown175.BackColor.ToString
        PreSetStrategySavedColor(176) = NumericUpDown176.BackColor.ToString
        PreSetStrategySavedColor(177) = NumericUpDown177.BackColor.ToString
        PreSetStrategySavedColor(178) = NumericUpDown178.BackColor.ToString
        PreSetStrategySavedColor(179) = NumericUpDown179.BackColor.ToString

        PreSetStrategySavedColor(181) = NumericUpDown181.BackColor.ToString
        PreSetStrategySavedColor(182) = NumericUpDown182.BackColor.ToString
        PreSetStrategySavedColor(183) = NumericUpDown183.BackColor.ToString
        PreSetStrategySavedColor(184) = NumericUpDown184.BackColor.ToString
        PreSetStrategySavedColor(185) = NumericUpDown185.BackColor.ToString
        PreSetStrategySavedColor(186) = NumericUpDown186.BackColor.ToString
        PreSetStrategySavedColor(187) = NumericUpDown187.BackColor.ToString
        PreSetStrategySavedColor(188) = NumericUpDown188.BackColor.ToString
        PreSetStrategySavedColor(189) = NumericUpDown189.BackColor.ToString

        ' Row 9 fills 191-199 and completes every slot from 110 to 199 in this array: 81 from rows
        ' 1-9 plus 9 from row 0 makes 90.
        PreSetStrategySavedColor(191) = NumericUpDown191.BackColor.ToString
        PreSetStrategySavedColor(192) = NumericUpDown192.BackColor.ToString
        PreSetStrategySavedColor(193) = NumericUpDown193.BackColor.ToString
        PreSetStrategySavedColor(194) = NumericUpDown194.BackColor.ToString
        PreSetStrategySavedColor(195) = NumericUpDown195.BackColor.ToString
        PreSetStrategySavedColor(196) = NumericUpDown196.BackColor.ToString
        PreSetStrategySavedColor(197) = NumericUpDown197.BackColor.ToString
        PreSetStrategySavedColor(198) = NumericUpDown198.BackColor.ToString
        PreSetStrategySavedColor(199) = NumericUpDown199.BackColor.ToString

        '=================================================================================

        ArrowBlackRightVis(101) = Arrow101.Visible.ToString
        ' Boolean.ToString stores "True" or "False". Control.Visible reads False for any control
        ' whose container, or the form itself, is hidden, so these entries record what is actually
        ' on screen. That is why all the snapshots below come before Me.Hide. Right-arrow
        ' visibility covers all 90 grid cells at the same index as the cell.
        ArrowBlackRightVis(102) = Arrow102.Visible.ToString
        ' Unlike the colours, row-0 arrows keep their own numbers, so slot 102 holds Arrow102 and
        ' the multiples of ten stay unwritten.
        ArrowBlackRightVis(103) = Arrow103.Visible.ToString
        ArrowBlackRightVis(104) = Arrow104.Visible.ToString
        ArrowBlackRightVis(105) = Arrow105.Visible.ToString
        ArrowBlackRightVis(106) = Arrow106.Visible.ToString
        ArrowBlackRightVis(107) = Arrow107.Visible.ToString
        ArrowBlackRightVis(108) = Arrow108.Visible.ToString
        ArrowBlackRightVis(109) = Arrow109.Visible.ToString

        ArrowBlackRightVis(111) = Arrow111.Visible.ToString
        ArrowBlackRightVis(112) = Arrow112.Visible.ToString
        ArrowBlackRightVis(113) = Arrow113.Visible.ToString
        ArrowBlackRightVis(114) = Arrow114.Visible.ToString
        ArrowBlackRightVis(115) = Arrow115.Visible.ToString
        ArrowBlackRightVis(116) = Arrow116.Visible.ToString
        ArrowBlackRightVis(117) = Arrow117.Visible.ToString
        ArrowBlackRightVis(118) = Arrow118.Visible.ToString
        ArrowBlackRightVis(119) = Arrow119.Visible.ToString

        ArrowBlackRightVis(121) = Arrow121.Visible.ToString
        ArrowBlackRightVis(122) = Arrow122.Visible.ToString
        ArrowBlackRightVis(123) = Arrow123.Visible.ToString
        ArrowBlackRightVis(124) = Arrow124.Visible.ToString
        ArrowBlackRightVis(125) = Arrow125.Visible.ToString
        ArrowBlackRightVis(126) = Arrow126.Visible.ToString
        ArrowBlackRightVis(127) = Arrow127.Visible.ToString
        ArrowBlackRightVis(128) = Arrow128.Visible.ToString
        ArrowBlackRightVis(129) = Arrow129.Visible.ToString

        ArrowBlackRightVis(131) = Arrow131.Visible.ToString
        ArrowBlackRightVis(132) = Arrow132.Visible.ToString
        ArrowBlackRightVis(133) = Arrow133.Visible.ToString
        ArrowBlackRightVis(134) = Arrow134.Visible.ToString
        ArrowBlackRightVis(135) = Arrow135.Visible.ToString
        ArrowBlackRightVis(136) = Arrow136.Visible.ToString
        ArrowBlackRightVis(137) = Arrow137.Visible.ToString
        ArrowBlackRightVis(138) = Arrow138.Visible.ToString
        ArrowBlackRightVis(139) = Arrow139.Visible.ToString

        ArrowBlackRightVis(141) = Arrow141.Visible.ToString
        ArrowBlackRightVis(142) = Arrow142.Visible.ToString
        ArrowBlackRightVis(143) = Arrow143.Visible.ToString
        ArrowBlackRightVis(144) = Arrow144.Visible.ToString
        ArrowBlackRightVis(145) = Arrow145.Visible.ToString
        ArrowBlackRightVis(146) = Arrow146.Visible.ToString
        ArrowBlackRightVis(147) = Arrow147.Visible.ToString
        ArrowBlackRightVis(148) = Arrow148.Visible.ToString
        ArrowBlackRightVis(149) = Arrow149.Visible.ToString

        ArrowBlackRightVis(151) = Arrow151.Visible.ToString
        ArrowBlackRightVis(152) = Arrow152.Visible.ToString
        ArrowBlackRightVis(153) = Arrow153.Visible.ToString
        ArrowBlackRightVis(154) = Arrow154.Visible.ToString
        ArrowBlackRightVis(155) = Arrow155.Visible.ToString
        ArrowBlackRightVis(156) = Arrow156.Visible.ToString
        ArrowBlackRightVis(157) = Arrow157.Visible.ToString
        ArrowBlackRightVis(158) = Arrow158.Visible.ToString
        ArrowBlackRightVis(159) = Arrow159.Visible.ToString

        ArrowBlackRightVis(161) = Arrow161.Visible.ToString
        ArrowBlackRightVis(162) = Arrow162.Visible.ToString
        ArrowBlackRightVis(163) = Arrow163.Visible.ToString
        ArrowBlackRightVis(164) = Arrow164.Visible.ToString
        ArrowBlackRightVis(165) = Arrow165.Visible.ToString
        ArrowBlackRightVis(166) = Arrow166.Visible.ToString
        ArrowBlackRightVis(167) = Arrow167.Visible.ToString
        ArrowBlackRightVis(168) = Arrow168.Visible.ToString
        ArrowBlackRightVis(169) = Arrow169.Visible.ToString

        ArrowBlackRightVis(171) = Arrow171.Visible.ToString
        ArrowBlackRightVis(172) = Arrow172.Visible.ToString
        ArrowBlackRightVis(173) = Arrow173.Visible.ToString
        ArrowBlackRightVis(174) = Arrow174.Visible.ToString
        ArrowBlackRightVis(175) = Arrow175.Visible.ToString
        ArrowBlackRightVis(176) = Arrow176.Visible.ToString
        ArrowBlackRightVis(177) = Arrow177.Visible.ToString
        ArrowBlackRightVis(178) = Arrow178.Visible.ToString
        ArrowBlackRightVis(179) = Arrow179.Visible.ToString

        ArrowBlackRightVis(181) = Arrow181.Visible.ToString
        ArrowBlackRightVis(182) = Arrow182.Visible.ToString
        ArrowBlackRightVis(183) = Arrow183.Visible.ToString
        ArrowBlackRightVis(184) = Arrow184.Visible.ToString
        ArrowBlackRightVis(185) = Arrow185.Visible.ToString
        ArrowBlackRightVis(186) = Arrow186.Visible.ToString
        ArrowBlackRightVis(187) = Arrow187.Visible.ToString
        ArrowBlackRightVis(188) = Arrow188.Visible.ToString
        ArrowBlackRightVis(189) = Arrow189.Visible.ToString

        ' Row 9 ends at 199. Together the nine rows plus row 0 fill 90 slots: every number from
        ' 101 to 199 that does not end in 0.
        ArrowBlackRightVis(191) = Arrow191.Visible.ToString
        ArrowBlackRightVis(192) = Arrow192.Visible.ToString
        ArrowBlackRightVis(193) = Arrow193.Visible.ToString
        ArrowBlackRightVis(194) = Arrow194.Visible.ToString
        ArrowBlackRightVis(195) = Arrow195.Visible.ToString
        ArrowBlackRightVis(196) = Arrow196.Visible.ToString
        ArrowBlackRightVis(197) = Arrow197.Visible.ToString
        ArrowBlackRightVis(198) = Arrow198.Visible.ToString
        ArrowBlackRightVis(199) = Arrow199.Visible.ToString

        '=================================================================================

        ArrowRedUpVis(112) = ArrowUp112.Visible.ToString
        ' Up-arrow visibility covers rows 11-18 for columns 2-9 only, and row 19 for columns 1-9.
        ' Row 10 has no entries, and 111, 121, … 181 are never written.
        ArrowRedUpVis(113) = ArrowUp113.Visible.ToString
        ' Eight entries per row for rows 1-8 plus nine for row 9 gives 73 up-arrow entries in all.
        ArrowRedUpVis(114) = ArrowUp114.Visible.ToString
        ArrowRedUpVis(115) = ArrowUp115.Visible.ToString
        ArrowRedUpVis(116) = ArrowUp116.Visible.ToString
        ArrowRedUpVis(117) = ArrowUp117.Visible.ToString
        ArrowRedUpVis(118) = ArrowUp118.Visible.ToString
        ArrowRedUpVis(119) = ArrowUp119.Visible.ToString

        ArrowRedUpVis(122) = ArrowUp122.Visible.ToString
        ArrowRedUpVis(123) = ArrowUp123.Visible.ToString
        ArrowRedUpVis(124) = ArrowUp124.Visible.ToString
        ArrowRedUpVis(125) = ArrowUp125.Visible.ToString
        ArrowRedUpVis(126) = ArrowUp126.Visible.ToString
        ArrowRedUpVis(127) = ArrowUp127.Visible.ToString
        ArrowRedUpVis(128) = ArrowUp128.Visible.ToString
        ArrowRedUpVis(129) = ArrowUp129.Visible.ToString

        ArrowRedUpVis(132) = ArrowUp132.Visible.ToString
        ArrowRedUpVis(133) = ArrowUp133.Visible.ToString
        ArrowRedUpVis(134) = ArrowUp134.Visible.ToString
        ArrowRedUpVis(135) = ArrowUp135.Visible.ToString
        ArrowRedUpVis(136) = ArrowUp136.Visible.ToString
        ArrowRedUpVis(137) = ArrowUp137.Visible.ToString
        ArrowRedUpVis(138) = ArrowUp138.Visible.ToString
        ArrowRedUpVis(139) = ArrowUp139.Visible.ToString

        ArrowRedUpVis(142) = ArrowUp142.Visible.ToString
        ArrowRedUpVis(143) = ArrowUp143.Visible.ToString
        ArrowRedUpVis(144) = ArrowUp144.Visible.ToString
        ArrowRedUpVis(145) = ArrowUp145.Visible.ToString
        ArrowRedUpVis(146) = ArrowUp146.Visible.ToString
        ArrowRedUpVis(147) = ArrowUp147.Visible.ToString
        ArrowRedUpVis(148) = ArrowUp148.Visible.ToString
        ArrowRedUpVis(149) = ArrowUp149.Visible.ToString

        ArrowRedUpVis(152) = ArrowUp152.Visible.ToString
        ArrowRedUpVis(153) = ArrowUp153.Visible.ToString
        ArrowRedUpVis(154) = ArrowUp154.Visible.ToString
        ArrowRedUpVis(155) = ArrowUp155.Visible.ToString
        ArrowRedUpVis(156) = ArrowUp156.Visible.ToString
        ArrowRedUpVis(157) = ArrowUp157.Visible.ToString
        ArrowRedUpVis(158) = ArrowUp158.Visible.ToString
        ArrowRedUpVis(159) = ArrowUp159.Visible.ToString

        ArrowRedUpVis(162) = ArrowUp162.Visible.ToString
        ArrowRedUpVis(163) = ArrowUp163.Visible.ToString
        ArrowRedUpVis(164) = ArrowUp164.Visible.ToString
        ArrowRedUpVis(165) = ArrowUp165.Visible.ToString
        ArrowRedUpVis(166) = ArrowUp166.Visible.ToString
        ArrowRedUpVis(167) = ArrowUp167.Visible.ToString
        ArrowRedUpVis(168) = ArrowUp168.Visible.ToString
        ArrowRedUpVis(169) = ArrowUp169.Visible.ToString

        ArrowRedUpVis(172) = ArrowUp172.Visible.ToString
        ArrowRedUpVis(173) = ArrowUp173.Visible.ToString
        ArrowRedUpVis(174) = ArrowUp174.Visible.ToString
        ArrowRedUpVis(175) = ArrowUp175.Visible.ToString
        ArrowRedUpVis(176) = ArrowUp176.Visible.ToString
        ArrowRedUpVis(177) = ArrowUp177.Visible.ToString
        ArrowRedUpVis(178) = ArrowUp178.Visible.ToString
        ArrowRedUpVis(179) = ArrowUp179.Visible.ToString

        ArrowRedUpVis(182) = ArrowUp182.Visible.ToString
        ArrowRedUpVis(183) = ArrowUp183.Visible.ToString
        ArrowRedUpVis(184) = ArrowUp184.Visible.ToString
        ArrowRedUpVis(185) = ArrowUp185.Visible.ToString
        ArrowRedUpVis(186) = ArrowUp186.Visible.ToString
        ArrowRedUpVis(187) = ArrowUp187.Visible.ToString
        ArrowRedUpVis(188) = ArrowUp188.Visible.ToString
        ArrowRedUpVis(189) = ArrowUp189.Visible.ToString

        ' ArrowRedUpVis(191) is the only slot ending in 1 that this block writes.
        ArrowRedUpVis(191) = ArrowUp191.Visible.ToString
        ArrowRedUpVis(192) = ArrowUp192.Visible.ToString
        ArrowRedUpVis(193) = ArrowUp193.Visible.ToString
        ArrowRedUpVis(194) = ArrowUp194.Visible.ToString
        ArrowRedUpVis(195) = ArrowUp195.Visible.ToString
        ArrowRedUpVis(196) = ArrowUp196.Visible.ToString
        ArrowRedUpVis(197) = ArrowUp197.Visible.ToString
        ArrowRedUpVis(198) = ArrowUp198.Visible.ToString
        ArrowRedUpVis(199) = ArrowUp199.Visible.ToString

        '=================================================================================

        LineDownVis(111) = Line111.Visible.ToString
        ' Downward lines exist for rows 11-19, columns 1-9, indexed by the control's number. Row
        ' 10 has no entries.
        LineDownVis(112) = Line112.Visible.ToString
        ' Nine rows of nine give 81 entries: 111-199 minus the numbers ending in 0. The row-0
        ' cells 101-109 have no down line.
        LineDownVis(113) = Line113.Visible.ToString
        LineDownVis(114) = Line114.Visible.ToString
        LineDownVis(115) = Line115.Visible.ToString
        LineDownVis(116) = Line116.Visible.ToString
        LineDownVis(117) = Line117.Visible.ToString
        LineDownVis(118) = Line118.Visible.ToString
        LineDownVis(119) = Line119.Visible.ToString

        LineDownVis(121) = Line121.Visible.ToString
        LineDownVis(122) = Line122.Visible.ToString
        LineDownVis(123) = Line123.Visible.ToString
        LineDownVis(124) = Line124.Visible.ToString
        LineDownVis(125) = Line125.Visible.ToString
        LineDownVis(126) = Line126.Visible.ToString
        LineDownVis(127) = Line127.Visible.ToString
        LineDownVis(128) = Line128.Visible.ToString
        LineDownVis(129) = Line129.Visible.ToString

        LineDownVis(131) = Line131.Visible.ToString
        LineDownVis(132) = Line132.Visible.ToString
        LineDownVis(133) = Line133.Visible.ToString
        LineDownVis(134) = Line134.Visible.ToString
        LineDownVis(135) = Line135.Visible.ToString
        LineDownVis(136) = Line136.Visible.ToString
        LineDownVis(137) = Line137.Visible.ToString
        LineDownVis(138) = Line138.Visible.ToString
        LineDownVis(139) = Line139.Visible.ToString

        LineDownVis(141) = Line141.Visible.ToString
        LineDownVis(142) = Line142.Visible.ToString
        LineDownVis(143) = Line143.Visible.ToString
        LineDownVis(144) = Line144.Visible.ToString
        LineDownVis(145) = Line145.Visible.ToString
        LineDownVis(146) = Line146.Visible.ToString
        LineDownVis(147) = Line147.Visible.ToString
        LineDownVis(148) = Line148.Visible.ToString
        LineDownVis(149) = Line149.Visible.ToString

        LineDownVis(151) = Line151.Visible.ToString
        LineDownVis(152) = Line152.Visible.ToString
        LineDownVis(153) = Line153.Visible.ToString
        LineDownVis(154) = Line154.Visible.ToString
        LineDownVis(155) = Line155.Visible.ToString
        LineDownVis(156) = Line156.Visible.ToString
        LineDownVis(157) = Line157.Visible.ToString
        LineDownVis(158) = Line158.Visible.ToString
        LineDownVis(159) = Line159.Visible.ToString

        LineDownVis(161) = Line161.Visible.ToString
        LineDownVis(162) = Line162.Visible.ToString
        LineDownVis(163) = Line163.Visible.ToString
        LineDownVis(164) = Line164.Visible.ToString
        LineDownVis(165) = Line165.Visible.ToString
        LineDownVis(166) = Line166.Visible.ToString
        LineDownVis(167) = Line167.Visible.ToString
        LineDownVis(168) = Line168.Visible.ToString
        LineDownVis(169) = Line169.Visible.ToString

        LineDownVis(171) = Line171.Visible.ToString
        LineDownVis(172) = Line172.Visible.ToString
        LineDownVis(173) = Line173.Visible.ToString
        LineDownVis(174) = Line174.Visible.ToString
        LineDownVis(175) = Line175.Visible.ToString
        LineDownVis(176) = Line176.Visible.ToString
        LineDownVis(177) = Line177.Visible.ToString
        LineDownVis(178) = Line178.Visible.ToString
        LineDownVis(179) = Line179.Visible.ToString

        LineDownVis(181) = Line181.Visible.ToString
        LineDownVis(182) = Line182.Visible.ToString
        LineDownVis(183) = Line183.Visible.ToString
        LineDownVis(184) = Line184.Visible.ToString
        LineDownVis(185) = Line185.Visible.ToString
        LineDownVis(186) = Line186.Visible.ToString
        LineDownVis(187) = Line187.Visible.ToString
        LineDownVis(188) = Line188.Visible.ToString
        LineDownVis(189) = Line189.Visible.ToString

        ' Row 9's lines, 191-199, are the last of the 81. The index again equals the number in the
        ' control's name.
        LineDownVis(191) = Line191.Visible.ToString
        LineDownVis(192) = Line192.Visible.ToString
        LineDownVis(193) = Line193.Visible.ToString
        LineDownVis(194) = Line194.Visible.ToString
        LineDownVis(195) = Line195.Visible.ToString
        LineDownVis(196) = Line196.Visible.ToString
        LineDownVis(197) = Line197.Visible.ToString
        LineDownVis(198) = Line198.Visible.ToString
        LineDownVis(199) = Line199.Visible.ToString

        '=================================================================================

        LineVerticalToStart(1) = LineLossDown1.Visible.ToString
        ' Slots 1-9 hold LineLossDown1-9 and slots 11-19 hold LineUpToStart1-9. The up line n is
        ' stored at 10 + n, so LineUpToStart4 goes to 14. Slot 10 is unused.
        LineVerticalToStart(2) = LineLossDown2.Visible.ToString
        LineVerticalToStart(3) = LineLossDown3.Visible.ToString
        LineVerticalToStart(4) = LineLossDown4.Visible.ToString
        LineVerticalToStart(5) = LineLossDown5.Visible.ToString
        LineVerticalToStart(6) = LineLossDown6.Visible.ToString
        LineVerticalToStart(7) = LineLossDown7.Visible.ToString
        LineVerticalToStart(8) = LineLossDown8.Visible.ToString
        LineVerticalToStart(9) = LineLossDown9.Visible.ToString

        ' LineUpToStart n goes to 10 + n, so slots 11-19 run parallel to 1-9. Slot 3 and slot 13
        ' both belong to position 3.
        LineVerticalToStart(11) = LineUpToStart1.Visible.ToString
        LineVerticalToStart(12) = LineUpToStart2.Visible.ToString
        LineVerticalToStart(13) = LineUpToStart3.Visible.ToString
        LineVerticalToStart(14) = LineUpToStart4.Visible.ToString
        LineVerticalToStart(15) = LineUpToStart5.Visible.ToString
        LineVerticalToStart(16) = LineUpToStart6.Visible.ToString
        LineVerticalToStart(17) = LineUpToStart7.Visible.ToString
        LineVerticalToStart(18) = LineUpToStart8.Visible.ToString
        LineVerticalToStart(19) = LineUpToStart9.Visible.ToString

        ' Same 1-9 / 11-19 split as above, but only eight down arrows exist. Slot 9 is never
        ' written, while slot 19 is.
        ArrowRedAtSides(1) = ArrowLossDown1.Visible.ToString
        ' The down arrows take slots 1-8 by number, so ArrowLossDown5 goes to 5.
        ArrowRedAtSides(2) = ArrowLossDown2.Visible.ToString
        ArrowRedAtSides(3) = ArrowLossDown3.Visible.ToString
        ArrowRedAtSides(4) = ArrowLossDown4.Visible.ToString
        ArrowRedAtSides(5) = ArrowLossDown5.Visible.ToString
        ArrowRedAtSides(6) = ArrowLossDown6.Visible.ToString
        ArrowRedAtSides(7) = ArrowLossDown7.Visible.ToString
        ArrowRedAtSides(8) = ArrowLossDown8.Visible.ToString

        ' ArrowLossUp n is stored at 10 + n, so ArrowLossUp1 goes to 11 and ArrowLossUp9 to 19,
        ' matching the LineUpToStart slots.
        ArrowRedAtSides(11) = ArrowLossUp1.Visible.ToString
        ArrowRedAtSides(12) = ArrowLossUp2.Visible.ToString
        ArrowRedAtSides(13) = ArrowLossUp3.Visible.ToString
        ArrowRedAtSides(14) = ArrowLossUp4.Visible.ToString
        ArrowRedAtSides(15) = ArrowLossUp5.Visible.ToString
        ArrowRedAtSides(16) = ArrowLossUp6.Visible.ToString
        ArrowRedAtSides(17) = ArrowLossUp7.Visible.ToString
        ArrowRedAtSides(18) = ArrowLossUp8.Visible.ToString
        ' Slot 19 is recorded, although no ArrowLossDown9 is read here. Code that reads slot 9
        ' gets whatever was stored there before this handler.
        ArrowRedAtSides(19) = ArrowLossUp9.Visible.ToString

        ' Nine horizontal red lines are recorded, although there are only eight loss panels.
        LineHorizontalRed(1) = LineLoss1.Visible.ToString
        ' Slots 1-9 hold LineLoss1-9 by number. The same slot indexes the StartX, StartY and EndX
        ' arrays below, so slot n in all four describes one line.
        LineHorizontalRed(2) = LineLoss2.Visible.ToString
        LineHorizontalRed(3) = LineLoss3.Visible.ToString
        LineHorizontalRed(4) = LineLoss4.Visible.ToString
        LineHorizontalRed(5) = LineLoss5.Visible.ToString
        LineHorizontalRed(6) = LineLoss6.Visible.ToString
        LineHorizontalRed(7) = LineLoss7.Visible.ToString
        LineHorizontalRed(8) = LineLoss8.Visible.ToString
        LineHorizontalRed(9) = LineLoss9.Visible.ToString

        ' Start position is kept as two integer strings, X and Y, taken from the control's
        ' Location relative to its container.
        LineHorizontalRedStartX(1) = LineLoss1.Location.X.ToString
        LineHorizontalRedStartX(2) = LineLoss2.Location.X.ToString
        LineHorizontalRedStartX(3) = LineLoss3.Location.X.ToString
        LineHorizontalRedStartX(4) = LineLoss4.Location.X.ToString
        LineHorizontalRedStartX(5) = LineLoss5.Location.X.ToString
        LineHorizontalRedStartX(6) = LineLoss6.Location.X.ToString
        LineHorizontalRedStartX(7) = LineLoss7.Location.X.ToString
        LineHorizontalRedStartX(8) = LineLoss8.Location.X.ToString
        LineHorizontalRedStartX(9) = LineLoss9.Location.X.ToString

        ' Y counts pixels downward from the container's top edge.
        LineHorizontalRedStartY(1) = LineLoss1.Location.Y.ToString
        LineHorizontalRedStartY(2) = LineLoss2.Location.Y.ToString
        LineHorizontalRedStartY(3) = LineLoss3.Location.Y.ToString
        LineHorizontalRedStartY(4) = LineLoss4.Location.Y.ToString
        LineHorizontalRedStartY(5) = LineLoss5.Location.Y.ToString
        LineHorizontalRedStartY(6) = LineLoss6.Location.Y.ToString
        LineHorizontalRedStartY(7) = LineLoss7.Location.Y.ToString
        LineHorizontalRedStartY(8) = LineLoss8.Location.Y.ToString
        LineHorizontalRedStartY(9) = LineLoss9.Location.Y.ToString

        ' This holds the line's Width, not an X coordinate. The far end is StartX + width, so a
        ' line at X 40 with width 120 ends at 160.
        LineHorizontalRedEndX(1) = LineLoss1.Width.ToString
        LineHorizontalRedEndX(2) = LineLoss2.Width.ToString
        LineHorizontalRedEndX(3) = LineLoss3.Width.ToString
        LineHorizontalRedEndX(4) = LineLoss4.Width.ToString
        LineHorizontalRedEndX(5) = LineLoss5.Width.ToString
        LineHorizontalRedEndX(6) = LineLoss6.Width.ToString
        LineHorizontalRedEndX(7) = LineLoss7.Width.ToString
        LineHorizontalRedEndX(8) = LineLoss8.Width.ToString
        LineHorizontalRedEndX(9) = LineLoss9.Width.ToString

        ' From here on the loss panels are visible whatever mode was chosen above. Because Visible
        ' reads False inside a hidden container, any of the following controls placed in these
        ' panels would otherwise record "False".
        PanelLoss1.Visible = True
        ' In StartBet mode each panel goes from hidden to shown here. In the other mode they were
        ' already visible, and this changes nothing.
        PanelLoss2.Visible = True
        PanelLoss3.Visible = True
        PanelLoss4.Visible = True
        PanelLoss5.Visible = True
        PanelLoss6.Visible = True
        PanelLoss7.Visible = True
        PanelLoss8.Visible = True

        ' Index = 100 * panel + 10 + k, with panel 1-8 and k 1-9, so it equals the control's
        ' number. For example, LineLoss514 is stored at 514. Slots x10 are unused.
        LineLossDownVis(111) = LineLoss111.Visible.ToString
        ' Panel 1's lines are 111-119. This array shares the numbers 111-199 with LineDownVis but
        ' is a separate array, so LineLoss115 and Line115 do not overwrite each other.
        LineLossDownVis(112) = LineLoss112.Visible.ToString
        LineLossDownVis(113) = LineLoss113.Visible.ToString
        LineLossDownVis(114) = LineLoss114.Visible.ToString
        LineLossDownVis(115) = LineLoss115.Visible.ToString
        LineLossDownVis(116) = LineLoss116.Visible.ToString
        LineLossDownVis(117) = LineLoss117.Visible.ToString
        LineLossDownVis(118) = LineLoss118.Visible.ToString
        LineLossDownVis(119) = LineLoss119.Visible.ToString

        ' Panel 2 starts at 211, and each panel adds 100, so LineLoss613 is panel 6, position 3.
        LineLossDownVis(211) = LineLoss211.Visible.ToString
        LineLossDownVis(212) = LineLoss212.Visible.ToString
        LineLossDownVis(213) = LineLoss213.Visible.ToString
        LineLossDownVis(214) = LineLoss214.Visible.ToString
        LineLossDownVis(215) = LineLoss215.Visible.ToString
        LineLossDownVis(216) = LineLoss216.Visible.ToString
        LineLossDownVis(217) = LineLoss217.Visible.ToString
        LineLossDownVis(218) = LineLoss218.Visible.ToString
        LineLossDownVis(219) = LineLoss219.Visible.ToString

        LineLossDownVis(311) = LineLoss311.Visible.ToString
        LineLossDownVis(312) = LineLoss312.Visible.ToString
        LineLossDownVis(313) = LineLoss313.Visible.ToString
        LineLossDownVis(314) = LineLoss314.Visible.ToString
        LineLossDownVis(315) = LineLoss315.Visible.ToString
        LineLossDownVis(316) = LineLoss316.Visible.ToString
        LineLossDownVis(317) = LineLoss317.Visible.ToString
        LineLossDownVis(318) = LineLoss318.Visible.ToString
        LineLossDownVis(319) = LineLoss319.Visible.ToString

        LineLossDownVis(411) = LineLoss411.Visible.ToString
        LineLossDownVis(412) = LineLoss412.Visible.ToString
        LineLossDownVis(413) = LineLoss413.Visible.ToString
        LineLossDownVis(414) = LineLoss414.Visible.ToString
        LineLossDownVis(415) = LineLoss415.Visible.ToString
        LineLossDownVis(416) = LineLoss416.Visible.ToString
        LineLossDownVis(417) = LineLoss417.Visible.ToString
        LineLossDownVis(418) = LineLoss418.Visible.ToString
        LineLossDownVis(419) = LineLoss419.Visible.ToString

        LineLossDownVis(511) = LineLoss511.Visible.ToString
        LineLossDownVis(512) = LineLoss512.Visible.ToString
        LineLossDownVis(513) = LineLoss513.Visible.ToString
        LineLossDownVis(514) = LineLoss514.Visible.ToString
        LineLossDownVis(515) = LineLoss515.Visible.ToString
        LineLossDownVis(516) = LineLoss516.Visible.ToString
        LineLossDownVis(517) = LineLoss517.Visible.ToString
        LineLossDownVis(518) = LineLoss518.Visible.ToString
        LineLossDownVis(519) = LineLoss519.Visible.ToString

        LineLossDownVis(611) = LineLoss611.Visible.ToString
        LineLossDownVis(612) = LineLoss612.Visible.ToString
        LineLossDownVis(613) = LineLoss613.Visible.ToString
        LineLossDownVis(614) = LineLoss614.Visible.ToString
        LineLossDownVis(615) = LineLoss615.Visible.ToString
        LineLossDownVis(616) = LineLoss616.Visible.ToString
        LineLossDownVis(617) = LineLoss617.Visible.ToString
        LineLossDownVis(618) = LineLoss618.Visible.ToString
        LineLossDownVis(619) = LineLoss619.Visible.ToString

        LineLossDownVis(711) = LineLoss711.Visible.ToString
        LineLossDownVis(712) = LineLoss712.Visible.ToString
        LineLossDownVis(713) = LineLoss713.Visible.ToString
        LineLossDownVis(714) = LineLoss714.Visible.ToString
        LineLossDownVis(715) = LineLoss715.Visible.ToString
        LineLossDownVis(716) = LineLoss716.Visible.ToString
        LineLossDownVis(717) = LineLoss717.Visible.ToString
        LineLossDownVis(718) = LineLoss718.Visible.ToString
        LineLossDownVis(719) = LineLoss719.Visible.ToString

        ' Panel 8 ends at 819, the highest slot written here. In all, 8 panels × 9 gives 72
        ' entries.
        LineLossDownVis(811) = LineLoss811.Visible.ToString
        LineLossDownVis(812) = LineLoss812.Visible.ToString
        LineLossDownVis(813) = LineLoss813.Visible.ToString
        LineLossDownVis(814) = LineLoss814.Visible.ToString
        LineLossDownVis(815) = LineLoss815.Visible.ToString
        LineLossDownVis(816) = LineLoss816.Visible.ToString
        LineLossDownVis(817) = LineLoss817.Visible.ToString
        LineLossDownVis(818) = LineLoss818.Visible.ToString
        LineLossDownVis(819) = LineLoss819.Visible.ToString

        ' Only eight left arrows exist, in slots 1-8.
        ArrowRedLeftVis(1) = ArrowLossLeft1.Visible.ToString
        ' Slot n belongs to panel row n for n 1-8. No slot 9 is written, unlike LineHorizontalRed.
        ArrowRedLeftVis(2) = ArrowLossLeft2.Visible.ToString
        ArrowRedLeftVis(3) = ArrowLossLeft3.Visible.ToString
        ArrowRedLeftVis(4) = ArrowLossLeft4.Visible.ToString
        ArrowRedLeftVis(5) = ArrowLossLeft5.Visible.ToString
        ArrowRedLeftVis(6) = ArrowLossLeft6.Visible.ToString
        ArrowRedLeftVis(7) = ArrowLossLeft7.Visible.ToString
        ArrowRedLeftVis(8) = ArrowLossLeft8.Visible.ToString

        ' The left-pointing loss lines share slots 1-8 with the arrows above, so slot n in both
        ' arrays refers to the same panel row.
        LineLossHorizVis(1) = LineLossLeft1.Visible.ToString
        LineLossHorizVis(2) = LineLossLeft2.Visible.ToString
        LineLossHorizVis(3) = LineLossLeft3.Visible.ToString
        LineLossHorizVis(4) = LineLossLeft4.Visible.ToString
        LineLossHorizVis(5) = LineLossLeft5.Visible.ToString
        LineLossHorizVis(6) = LineLossLeft6.Visible.ToString
        LineLossHorizVis(7) = LineLossLeft7.Visible.ToString
        LineLossHorizVis(8) = LineLossLeft8.Visible.ToString

        ' As with LineHorizontalRedEndX, this stores the line's Width, not an end coordinate.
        LineLossHorizEnd(1) = LineLossLeft1.Width.ToString
        LineLossHorizEnd(2) = LineLossLeft2.Width.ToString
        LineLossHorizEnd(3) = LineLossLeft3.Width.ToString
        LineLossHorizEnd(4) = LineLossLeft4.Width.ToString
        LineLossHorizEnd(5) = LineLossLeft5.Width.ToString
        LineLossHorizEnd(6) = LineLossLeft6.Width.ToString
        LineLossHorizEnd(7) = LineLossLeft7.Width.ToString
        LineLossHorizEnd(8) = LineLossLeft8.Width.ToString
        '==============================================================================

        Form14.Label57.Enabled = True

        ' Must stay last. Hiding makes every child's Visible read False, and the snapshots above
        ' depend on those reads. Hide keeps the instance and its controls, so the next Show
        ' presents them as restored here.
        Me.Hide()

    End Sub

End Class
