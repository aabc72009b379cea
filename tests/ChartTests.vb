Imports System.IO
Imports Blackjack_Simulation2.My

' The basic-strategy charts: the files, the cells the strategy subs read, and the rules on them.
Public Class ChartTests
    Implements IDisposable

    Private Shared Sub LoadChart(file As String)
        Dim lines = System.IO.File.ReadAllLines(file)
        For i = 0 To 1109
            ChartGrid.SetStrategy(i, lines(i))
        Next
        For i = 1110 To 1143 : Module1_General.PlayStrategy(i) = "-" : Next
        Module1_General.SETplayOPTIONSperRULES()
        Module1_General.PLAYstrategyTOarray()
        Module1_General.SETplaySTRATEGYperRULES()
    End Sub

    Public Sub New()
        LoadChart("4Deck-DS17-Peek-EarlySurr.txt")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Form2 = Nothing
    End Sub

    <Fact>
    Public Sub EveryChartFileHolds1110Plays()
        Dim files = Directory.GetFiles(".", "*Deck-*.txt")
        Assert.Equal(24, files.Length)
        For Each f In files
            Dim lines = System.IO.File.ReadAllLines(f)
            Assert.Equal(1110, lines.Length)
            Assert.All(lines, Sub(l) Assert.Contains(l, {"H", "S", "D", "P", "R"}))
        Next
    End Sub

    <Fact>
    Public Sub DefaultChartGivesBasicStrategy()
        Assert.Equal("R", Module1_General.P16DT)
        Assert.Equal("P", Module1_General.P88D8)
        Assert.Equal("D", Module1_General.PA7D3)
        Assert.Equal("S", Module1_General.P12D4)
        Assert.Equal("D", Module1_General.SP11D6)
        Assert.Equal("H", Module1_General.SpPH11D6)   'no double after a hit by default
    End Sub

    <Fact>
    Public Sub ForbiddenSoftDoubleStands()
        MyProject.Forms.Form2.CheckBox7.Checked = True
        LoadChart("4Deck-DS17-Peek-EarlySurr.txt")
        Assert.Equal("S", Module1_General.PA7D3)
        Assert.Equal("H", Module1_General.PA2D5)
        Assert.Equal("D", Module1_General.PlayStrategy(150 + 3))
    End Sub

    <Fact>
    Public Sub WithoutSplitsAPairPlaysItsTotal()
        MyProject.Forms.Form2.RadioButton8.Checked = True
        LoadChart("4Deck-DS17-Peek-EarlySurr.txt")
        Assert.Equal("H", Module1_General.P88D8)
        Assert.Equal("S", Module1_General.P88D2)
        Assert.Equal("H", Module1_General.PAAD5)
        Assert.Equal("S", Module1_General.P99D5)
    End Sub

    <Fact>
    Public Sub WithoutSurrenderTheSurrendersPlayAsTheChartWithoutSurrender()
        MyProject.Forms.Form2.RadioButton7.Checked = True
        LoadChart("4Deck-DS17-Peek-EarlySurr.txt")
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
                            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cell, {EventArgs.Empty})
                            chart.Hide()
                        End Sub)
        MainWindow().DealtHandMenu.PerformClick()
        Assert.Equal("S", cell.Text)
        Assert.Equal("S", Module1_General.P12D2)
        Assert.Equal(Color.Crimson, cell.BackColor)
    End Sub
End Class
