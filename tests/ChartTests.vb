Imports System.IO
Imports Blackjack_Simulation2.My

' The basic-strategy charts: the files, the cells the strategy subs read, and the rules on them.
Public Class ChartTests

    ' The program started anew with the game rules set, then File > Set Basic Strategy > OK.
    Private Shared Sub SetBasicStrategy(rule As Action(Of Form2))
        Dim main = MainWindow()
        ' The rule is set on the rules form without showing it; OK on Form11 then loads the chart
        ' for that rule.
        rule(MyProject.Forms.Form2)
        Answer("Form11", Sub(f) DirectCast(f, Form11).Button1.PerformClick())
        main.SetBasicStrategyMenu.PerformClick()
    End Sub

    <Fact>
    Public Sub EveryChartFileHolds1110Plays()
        ' The chart files are looked up by name pattern in the working directory, and exactly 24
        ' must exist.
        Dim files = Directory.GetFiles(".", "*Deck-*.txt")
        Assert.Equal(24, files.Length)
        For Each f In files
            Dim lines = System.IO.File.ReadAllLines(f)
            Assert.Equal(1110, lines.Length)
            ' Each of the 1110 lines must be exactly one of these letters, so a blank or lowercase
            ' line fails.
            Assert.All(lines, Sub(l) Assert.Contains(l, {"H", "S", "D", "P", "R"}))
        Next
    End Sub

    <Fact>
    Public Sub ForbiddenSoftDoubleStands()
        SetBasicStrategy(Sub(rules) rules.CheckBox7.Checked = True)
        Assert.Equal("S", Module1_General.PA7D3)
        Assert.Equal("H", Module1_General.PA2D5)
        ' PlayStrategy keeps the letter D at index 153 after the rule has been applied.
        Assert.Equal("D", Module1_General.PlayStrategy(150 + 3))
    End Sub

    <Fact>
    Public Sub WithBothHardDoubleLimitsTheHard9StillDoubles()
        SetBasicStrategy(Sub(rules)
                             rules.CheckBox8.Checked = True
                             rules.CheckBox9.Checked = True
                         End Sub)
        Assert.Equal("Double on Hard 9,10,11 Only", Module1_General.BasicRule4)
        Assert.True(MyProject.Forms.Form3.Option30.Enabled)
        Assert.Equal("D", Module1_General.P9D5)
    End Sub

    <Fact>
    Public Sub WithoutSplitsAPairPlaysItsTotal()
        ' With no splitting, pairs take the play of their total: 8-8 hits against an 8 and stands
        ' against a 2, A-A hits against a 5 and 9-9 stands against a 5.
        SetBasicStrategy(Sub(rules) rules.RadioButton8.Checked = True)
        Assert.Equal("H", Module1_General.P88D8)
        Assert.Equal("S", Module1_General.P88D2)
        Assert.Equal("H", Module1_General.PAAD5)
        Assert.Equal("S", Module1_General.P99D5)
    End Sub

    <Fact>
    Public Sub WithoutSurrenderTheSurrendersPlayAsTheChartWithoutSurrender()
        ' Without surrender, 8-8 splits against a ten and against an ace, hard 16 hits against a
        ' ten, hard 17 stands against an ace, and SP16DT reads H.
        SetBasicStrategy(Sub(rules) rules.RadioButton7.Checked = True)
        Assert.Equal("P", Module1_General.P88DT)
        Assert.Equal("P", Module1_General.P88DA)
        Assert.Equal("H", Module1_General.P16DT)
        Assert.Equal("S", Module1_General.P17DA)
        Assert.Equal("H", Module1_General.SP16DT)
    End Sub

    <Fact>
    Public Sub ClickOnAChartCellChangesThePlay()
        Dim cell As Control = Nothing
        Answer("Form3", Sub(chart)
                            cell = chart.Controls("Cell70")          'hard 12 against a 2
                            Assert.Equal("H", cell.Text)
                            ' Control.OnClick is protected and a plain Control has no
                            ' PerformClick, so the click is raised through reflection.
                            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cell, {EventArgs.Empty})
                            ' Hiding the chart ends its modal display and lets the menu click
                            ' return, while the cell object stays usable for the asserts.
                            chart.Hide()
                        End Sub)
        ' MainWindow does not clear Form3, so the chart answered above is the one this menu click
        ' opens.
        MainWindow().DealtHandMenu.PerformClick()
        Assert.Equal("S", cell.Text)
        Assert.Equal("S", Module1_General.P12D2)
        ' One click turns the cell from H to S, writes S to P12D2 and colours the cell crimson.
        Assert.Equal(Color.Crimson, cell.BackColor)
    End Sub
End Class
