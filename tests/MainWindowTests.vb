Imports System.IO
Imports Blackjack_Simulation2.My

' The main window as the program starts it, its menus and the screens they open.
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new instance for each test and disposes it afterwards, so each test ends by
    ''' clearing Form2 and the next test gets a fresh rules form.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Form2 = Nothing
    End Sub

    <Fact>
    Public Sub StartShowsTheDefaultRulesAndChart()
        Dim main = MainWindow()
        Assert.True(main.Visible)
        Assert.Equal("Dealer Peeks with A or 10", MyProject.Forms.Form3.InfoLab71.Text)
        Assert.Equal("Dealer Stands on Soft 17", main.InfoLab72.Text)
        ' Only the first 1110 entries, the length of one chart file, are compared with the file
        ' loaded at start.
        Assert.Equal(File.ReadAllLines("4Deck-DS17-Peek-EarlySurr.txt"), Module1_General.PlayStrategy.Take(1110).ToArray())
        Assert.Equal("Early Surrender Permitted", Module1_General.BasicRule5)
        Assert.Equal(" 3 Splits Permitted", Module1_General.BasicRule8)
        Assert.Equal("Double After Split Permitted", Module1_General.BasicRule1)
        Assert.Equal("Insurance Available", Module1_General.BasicRule12)
        Assert.Equal(6, Module1_General.DECKS)
        Assert.Equal(60, Module1_General.DeckPenetration)
        Assert.Equal(1.5, Module1_General.BlackjackPay)
        Assert.Equal("Push", Module1_General.BJTie)
        Assert.True(MyProject.Forms.Form3.Option95.Enabled)
        ' The cells the strategy subs read hold the chart.
        Assert.Equal("R", Module1_General.P16DT)
        Assert.Equal("P", Module1_General.P88D8)
        Assert.Equal("D", Module1_General.PA7D3)
        Assert.Equal("S", Module1_General.P12D4)
        Assert.Equal("D", Module1_General.SP11D6)
        Assert.Equal("H", Module1_General.SpPH11D6)   'no double after a hit by default
    End Sub

    <Fact>
    Public Sub SetBasicStrategyLoadsTheChartForTheRulesOnlyOnOK()
        Dim main = MainWindow()
        ' The rules are set on Form2 without showing it, so only Form11's buttons decide whether
        ' the chart is loaded.
        MyProject.Forms.Form2.ComboBox1.Text = "1"
        MyProject.Forms.Form2.RadioButton18.Checked = True
        ' ToArray takes a copy, because comparing against the same array object would pass even if
        ' Cancel had changed it.
        Dim before = Module1_General.PlayStrategy.ToArray()
        Answer("Form11", Sub(f) DirectCast(f, Form11).Button2.PerformClick())
        main.SetBasicStrategyMenu.PerformClick()
        Assert.Equal(before, Module1_General.PlayStrategy)

        Answer("Form11", Sub(f) DirectCast(f, Form11).Button1.PerformClick())
        main.SetBasicStrategyMenu.PerformClick()
        ' OK loads the one-deck, draw-on-soft-17 file that the two rule settings select, and the
        ' main window's rule line follows.
        Assert.Equal("1Deck-DH17-Peek-EarlySurr.txt", Module1_General.FILE_NAME)
        Assert.Equal(File.ReadAllLines("1Deck-DH17-Peek-EarlySurr.txt"), Module1_General.PlayStrategy.Take(1110).ToArray())
        Assert.Equal("Dealer Draws on Soft 17", main.InfoLab72.Text)

    End Sub

    <Fact>
    Public Sub GameRulesChangeTheRuleLinesAndSplitMenus()
        Dim main = MainWindow()
        Answer("Form2", Sub(f)
                            Dim rules = DirectCast(f, Form2)
                            rules.RadioButton8.Checked = True
                            rules.RadioButton7.Checked = True
                            rules.ButtonClose.PerformClick()
                        End Sub)
        ' Closing Form2 with these rules applies them at once: the surrender and split lines
        ' change, the split-hand menu is disabled, and hard 16 against a ten turns from R to H.
        main.GameRulesMenu.PerformClick()
        Assert.Equal("Surrender Not Permitted", MyProject.Forms.Form9.InfoLab73.Text)
        Assert.Equal("No Splitting Pairs", main.InfoLab79.Text)
        Assert.False(main.SplitHandMenu.Enabled)
        Assert.Equal("H", Module1_General.P16DT)

        ' Form2 is cleared so the tool strip opens a new rules form with the default rules;
        ' closing it brings back the split menu and the R cell.
        MyProject.Forms.Form2 = Nothing
        Answer("Form2", Sub(f) DirectCast(f, Form2).ButtonClose.PerformClick())
        main.GameRulesToolStrip.PerformClick()
        Assert.True(main.SplitHandMenu.Enabled)
        Assert.Equal("R", Module1_General.P16DT)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsScreen()
        Dim main = MainWindow()
        ' Each item is paired with the form type name that Answer waits for, and Answer closes
        ' that screen once it is visible.
        For Each item In {New With {.Menu = main.DealtHandMenu, .Screen = "Form3"}, New With {.Menu = main.DealtHandAfterHitToolStrip1, .Screen = "Form4"},
                          New With {.Menu = main.SplitHandMenu, .Screen = "Form5"}, New With {.Menu = main.SplitHandAfterHitMenu, .Screen = "Form9"},
                          New With {.Menu = main.CalcWagersMenu, .Screen = "Form13"}, New With {.Menu = main.PreSetWagersToolStrip, .Screen = "Form6"},
                          New With {.Menu = main.UpgradeInfoToolStripMenu, .Screen = "Form7"}}
            Dim opened = False
            Answer(item.Screen, Sub(f)
                                    opened = True
                                    f.Close()
                                End Sub)
            item.Menu.PerformClick()
            Assert.True(opened, item.Screen)
            ' The main window has to be enabled again after every screen closes, and the screen
            ' name serves as the failure message.
            Assert.True(main.Enabled, item.Screen)
        Next
        ' The user guide is shown without blocking, so no Answer is needed; the test hides it
        ' afterwards.
        main.UserGuide.PerformClick()
        Assert.True(MyProject.Forms.Form10.Visible)
        MyProject.Forms.Form10.Hide()
        ' File > Exit closes the main window and Form1, which ends the program.
        Dim start = MyProject.Forms.Form1
        main.ExitMenu.PerformClick()
        ' DoEvents lets the closing run before the disposed checks.
        Application.DoEvents()
        Assert.True(main.IsDisposed)
        Assert.True(start.IsDisposed)
    End Sub
End Class
