Imports Blackjack_Simulation2.My

' The Calculated Bets page (Form13) as the main window opens it.
Public Class CalculatedBetsTests

    ''' <summary>
    ''' Answer only queues the page's actions on a timer, so each Answer is called before the click
    ''' that opens Form13. That click does not return until the queued actions close the page.
    ''' </summary>
    <Fact>
    Public Sub TypedEntriesCountInTheirOrderAndCancelKeepsThePendingReset()
        ' MainWindow clears the kept forms and shared flags and starts Form1 anew, so the page
        ' opens with its first-time values and not with those left by another test.
        Dim main = MainWindow()
        main.TrackBar1.Value = 10
        main.NumericUpDown2.Value = 1
        ' Button1 is clicked here, before any bets are set, and again at the end. The asserts
        ' after the second click read the globals as it leaves them.
        main.Button1.PerformClick()
        Dim lossMult, lossAdd, winMult, winAdd As Decimal
        Answer("Form13", Sub(f)
                             Dim page = DirectCast(f, Form13)
                             page.RadioButton1.Checked = True
                             ' ClickOn gives Finished the focus before clicking, so each box loses
                             ' the focus after its text is typed, as it would with a keyboard
                             ' user, before Finished reads the boxes.
                             TypeInto(page.NumericUpDown9, "20")
                             TypeInto(page.NumericUpDown8, "150")
                             ClickOn(page.ButtonFinished)
                         End Sub)
        main.CalcWagersMenu.PerformClick()
        ' Typed later: a start bet under the saved one, then a maximum under the saved start bet.
        Answer("Form13", Sub(f)
                             Dim page = DirectCast(f, Form13)
                             TypeInto(page.NumericUpDown9, "5")
                             TypeInto(page.NumericUpDown8, "8")
                             ClickOn(page.ButtonFinished)
                             ' These four boxes are read after Finished, so they hold what
                             ' Finished left in them: a loss multiplier of 2, no loss add, no win
                             ' multiplier and a win add of 5.
                             lossMult = page.NumericUpDown12.Value : lossAdd = page.NumericUpDown5.Value
                             winMult = page.NumericUpDown4.Value : winAdd = page.NumericUpDown6.Value
                         End Sub)
        main.CalcWagersMenu.PerformClick()
        Assert.Equal({2D, 0D, 0D, 5D}, {lossMult, lossAdd, winMult, winAdd})
        Assert.True(Module1_General.Martingale)
        Assert.True(main.Label57.Enabled)
        ' The main window has to be enabled again once the page has closed.
        Assert.True(main.Enabled)

        ' A Cancel after the Finished leaves its reset pending: Continue starts from the new bets.
        Answer("Form13", Sub(f) DirectCast(f, Form13).ButtonCancel.PerformClick())
        main.CalcWagersToolStrip.PerformClick()
        main.Button1.PerformClick()
        ' 5 and 8 are the second visit's typed values, not the first visit's 20 and 150. Neither
        ' the order they were typed in nor the third visit's Cancel undid them.
        Assert.Equal(5.0, Module1_General.BETINITL)
        Assert.Equal(8.0, Module1_General.MAXBET)
        Assert.Equal("BETxA+B", Module1_General.LossStrategy)
        Assert.Equal(2.0, Module1_General.LossPreWagerMult)
        Assert.Equal(0.0, Module1_General.WinPreWagerMult)
        Assert.Equal(5.0, Module1_General.WinPreWagerAdd)
        ' STARTBAL matches the bankroll box on the Form13 instance the program keeps, which can
        ' still be read after the page has closed.
        Assert.Equal(CDbl(MyProject.Forms.Form13.NumericUpDown7c.Value), Module1_General.STARTBAL)
    End Sub

    <Fact>
    Public Sub CancelRestoresWhatThePageOpenedWith()
        Dim main = MainWindow()
        ' Nothing is changed on the main window first. This visit sets a start bet and
        ' NumericUpDown62, ticks CheckBox1 and saves with Finished, which gives the second visit
        ' its opening values.
        Answer("Form13", Sub(f)
                             Dim page = DirectCast(f, Form13)
                             page.NumericUpDown9.Value = 5
                             page.NumericUpDown62.Value = 2
                             page.CheckBox1.Checked = True
                             page.ButtonFinished.PerformClick()
                         End Sub)
        main.CalcWagersToolStrip.PerformClick()
        Dim bankroll, maximum As Decimal, paroli As Boolean
        Answer("Form13", Sub(f)
                             Dim page = DirectCast(f, Form13)
                             ' The opening values are recorded before anything changes, because
                             ' the asserts after Cancel compare the page with them.
                             bankroll = page.NumericUpDown7c.Value
                             maximum = page.NumericUpDown8.Value
                             paroli = page.RadioButton2.Checked
                             ' Flipping the radio button and raising the start bet past the
                             ' maximum change both the progression choice and the maximum. Cancel
                             ' therefore has to undo changes made by the page's own handlers as
                             ' well.
                             page.RadioButton2.Checked = Not paroli
                             page.NumericUpDown9.Value = maximum + 100           'pushes the maximum up
                             ' Typed and still in the box, as when Esc presses Cancel.
                             page.NumericUpDown7c.Controls(1).Text = CStr(bankroll + 100)
                             page.ButtonCancel.PerformClick()
                         End Sub)
        main.CalcWagersToolStrip.PerformClick()
        ' Both Value and Text are checked, so bankroll text that was typed but never committed
        ' must not survive in either.
        Assert.Equal(bankroll, MyProject.Forms.Form13.NumericUpDown7c.Value)
        Assert.Equal(CStr(bankroll), MyProject.Forms.Form13.NumericUpDown7c.Text)
        Assert.Equal(maximum, MyProject.Forms.Form13.NumericUpDown8.Value)
        Assert.Equal(paroli, MyProject.Forms.Form13.RadioButton2.Checked)
        ' The progression's handler and the loss add amount's clamp leave the saved values alone.
        Assert.Equal({0D, 2D}, {MyProject.Forms.Form13.NumericUpDown5.Value, MyProject.Forms.Form13.NumericUpDown62.Value})
        Assert.True(MyProject.Forms.Form13.CheckBox1.Checked)
        Assert.True(main.Enabled)
    End Sub

    <Fact>
    Public Sub ResetSetsTheDefaultsAndUserSetup()
        Dim main = MainWindow()
        Dim values As Decimal() = Nothing, userSetup As Boolean
        Answer("Form13", Sub(f)
                             Dim page = DirectCast(f, Form13)
                             ' RadioButton3 and a start bet above the default maximum are set
                             ' first. The expected values then show Reset overriding both: the
                             ' start bet returns to 1 and the maximum stays at 10.
                             page.RadioButton3.Checked = True
                             page.NumericUpDown9.Value = 20                      'above the default maximum
                             page.ButtonReset.PerformClick()
                             ' In this order the values are bankroll, start bet, maximum,
                             ' NumericUpDown10c and NumericUpDown12, matching 100, 1, 10, 10 and 1
                             ' below.
                             values = {page.NumericUpDown7c.Value, page.NumericUpDown9.Value, page.NumericUpDown8.Value, page.NumericUpDown10c.Value, page.NumericUpDown12.Value}
                             userSetup = page.RadioButton5.Checked
                             page.ButtonFinished.PerformClick()
                         End Sub)
        main.CalcWagersMenu.PerformClick()
        Assert.Equal({100D, 1D, 10D, 10D, 1D}, values)
        Assert.True(userSetup)
        ' Finished carries the page's RadioButton5 into the shared UserSetUp flag.
        Assert.True(Module1_General.UserSetUp)
    End Sub
End Class
