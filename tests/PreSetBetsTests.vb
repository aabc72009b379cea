Imports System.Collections.Generic
Imports System.Linq
Imports Blackjack_Simulation2.My

' The Pre-Set Bets page (Form6) as the main window opens it.
Public Class PreSetBetsTests

    <Fact>
    Public Sub SettingAStepRevealsTheNextAndFinishedKeepsTheFlow()
        Dim main = MainWindow()
        Dim revealed, arrow, hiddenBefore As Boolean, color As Color
        Answer("Form6", Sub(f)
                            Dim page = DirectCast(f, Form6)
                            ' Only steps 111 and 112 are set. Step 113 is read before and after
                            ' 112 is set, showing that setting a step reveals the next one, with
                            ' its arrow and a green-yellow back colour.
                            page.NumericUpDown111.SelectedIndex = 287           'amount 3
                            hiddenBefore = page.NumericUpDown113.Visible
                            page.NumericUpDown112.SelectedIndex = 284           'amount 6
                            revealed = page.NumericUpDown113.Visible
                            arrow = page.Arrow112.Visible
                            color = page.NumericUpDown113.BackColor
                            page.RadioButton3.Checked = True
                            ' Finished turns the radio choices on the page into PrimaryProgression
                            ' "Loss" and AfterWinLoss "StartBet".
                            page.RadioButton1.Checked = True
                            ' The loss limit typed, then emptied; the goal typed, then 0.
                            TypeInto(page.NumericUpDown11, "40")
                            TypeInto(page.NumericUpDown10, "30")
                            ' Emptying the loss limit keeps the 40 typed before it, and a goal of
                            ' 0 ends up as 1, as the asserts after the main window reads the page
                            ' show.
                            TypeInto(page.NumericUpDown11, "")
                            TypeInto(page.NumericUpDown10, "0")
                            ClickOn(page.ButtonFinished)
                        End Sub)
        main.PreSetWagersMenu.PerformClick()
        Assert.False(hiddenBefore)
        Assert.True(revealed)
        Assert.True(arrow)
        Assert.Equal(Drawing.Color.GreenYellow, color)
        ' The step is stored as its selected index in text, "284", not as the amount the list
        ' shows.
        Assert.Equal("284", Module1_General.PreSetStrategy(112))
        Assert.Equal("Loss", Module1_General.PrimaryProgression)
        Assert.Equal("StartBet", Module1_General.AfterWinLoss)
        ' Finished also marks the simulation for a reset.
        Assert.Equal("Yes", Module1_General.ResetSimulation)
        Assert.True(main.Enabled)

        ' The main window reads the start bet, bankroll, loss limit and goal from the page.
        main.RadioButton4.Checked = True
        Answer("Form11", Sub(f) DirectCast(f, Form11).Button1.PerformClick())
        main.SetBasicStrategyMenu.PerformClick()
        ' The start bet of 1 and the bankroll of 100 were never changed on the page, so they are
        ' its opening values.
        Assert.Equal(1.0, Module1_General.BETINITL)
        Assert.Equal(40.0, Module1_General.LOSSLIMITINCR)
        Assert.Equal(1.0, Module1_General.INCRGOAL)
        Assert.Equal(100.0, Module1_General.BALANCE)
    End Sub

    <Fact>
    Public Sub ResetGivesThePageAsItFirstOpens()
        Dim main = MainWindow()
        ' Each map goes from a DomainUpDown's name to its text, and only the page's direct child
        ' controls are visited.
        Dim opened As New Dictionary(Of String, String), reset As New Dictionary(Of String, String), revealed As Boolean
        Answer("Form6", Sub(f)
                            Dim page = DirectCast(f, Form6)
                            For Each c As Control In page.Controls
                                If TypeOf c Is DomainUpDown Then opened(c.Name) = c.Text
                            Next
                            page.NumericUpDown111.UpButton()                   'from "To Start" to 1
                            page.NumericUpDown112.SelectedIndex = 280
                            ' Reset follows two changed steps. The opening and reset maps must be
                            ' equal, and neither step 114 nor step 103 may be left visible.
                            page.ButtonReset.PerformClick()
                            For Each c As Control In page.Controls
                                If TypeOf c Is DomainUpDown Then reset(c.Name) = c.Text
                            Next
                            revealed = page.NumericUpDown114.Visible Or page.NumericUpDown103.Visible
                            page.ButtonCancel.PerformClick()
                        End Sub)
        main.PreSetWagersMenu.PerformClick()
        Assert.Equal("1", opened("NumericUpDown101"))
        ' At opening, the first step reads 1 and 89 of the steps read "To Start".
        Assert.Equal(89, opened.Values.Where(Function(t) t = "To Start").Count())
        Assert.Equal(opened, reset)
        Assert.False(revealed)
    End Sub

    <Fact>
    Public Sub CancelRestoresTheSteps()
        Dim main = MainWindow()
        Dim before As Integer
        main.RadioButton4.Checked = True                                'a reset pending
        Answer("Form6", Sub(f)
                            Dim page = DirectCast(f, Form6)
                            before = page.NumericUpDown111.SelectedIndex
                            page.NumericUpDown111.SelectedIndex = 200
                            ' The page's RadioButton4 is flipped, so Cancel must also restore the
                            ' progression choice; this is checked by PrimaryProgression matching
                            ' InPrimaryProgression.
                            page.RadioButton4.Checked = Not page.RadioButton4.Checked
                            page.ButtonCancel.PerformClick()
                        End Sub)
        main.PreSetWagersToolStrip.PerformClick()
        Assert.Equal(before, MyProject.Forms.Form6.NumericUpDown111.SelectedIndex)
        Assert.Equal(Module1_General.InPrimaryProgression, Module1_General.PrimaryProgression)
        ' Cancel leaves the main window's pending reset in place.
        Assert.Equal("Yes", Module1_General.ResetSimulation)
        Assert.True(main.Enabled)
    End Sub
End Class
