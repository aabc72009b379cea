Imports Blackjack_Simulation2.My

' The game rules as SETplayOPTIONSperRULES reads them from Form2 and applies them to the charts.
Public Class RulesTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance for each test and calls Dispose after it, so the rule reset below
    ''' follows every test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' A fresh Form2 with its defaults for the next test.
        MyProject.Forms.Form2 = Nothing
        ' Form2 was just cleared, so this call reads a freshly created Form2's default settings
        ' into the charts instead of the settings the test changed.
        Module1_General.SETplayOPTIONSperRULES()
    End Sub

    <Fact>
    Public Sub NoInsuranceDisablesTheInsuranceColumn()
        MyProject.Forms.Form2.CheckBox17.Checked = False
        ' The Form2 setting must be changed before this call, which reads Form2 and updates the
        ' charts.
        Module1_General.SETplayOPTIONSperRULES()
        Assert.False(MyProject.Forms.Form3.Option95.Enabled)
        Assert.False(MyProject.Forms.Form3.Insur1.Enabled)
        ' With insurance off, the insurance cell holds "-" in place of a value.
        Assert.Equal("-", MyProject.Forms.Form3.Insur34.Text)
    End Sub

    <Fact>
    Public Sub NoSplitsDisablesTheSplitOptions()
        MyProject.Forms.Form2.RadioButton8.Checked = True
        Module1_General.SETplayOPTIONSperRULES()
        ' Under the no-splits setting, BasicRule1 is emptied.
        Assert.Equal("", Module1_General.BasicRule1)
        With MyProject.Forms.Form3
            ' These ten Form3 options are the split choices, and each must end up disabled.
            For Each opt In { .Option22, .Option20, .Option18, .Option15, .Option12, .Option9, .Option5, .Option28, .Option3, .Option96}
                Assert.False(opt.Enabled)
            Next
        End With
    End Sub

    <Fact>
    Public Sub DoubleOn10And11OnlyDisablesTheOtherDoubles()
        MyProject.Forms.Form2.CheckBox10.Checked = True
        ' With both boxes set, the test expects Option32 on Form3 and Option8 on Form4 to stay
        ' enabled and the other doubles to be disabled.
        MyProject.Forms.Form2.CheckBox8.Checked = True
        Module1_General.SETplayOPTIONSperRULES()
        Assert.Equal("Double on Hard 10,11 Only", Module1_General.BasicRule4)
        Assert.False(MyProject.Forms.Form3.Option30.Enabled)
        Assert.False(MyProject.Forms.Form3.Option59.Enabled)
        Assert.False(MyProject.Forms.Form3.Option81.Enabled)
        Assert.True(MyProject.Forms.Form3.Option32.Enabled)
        Assert.False(MyProject.Forms.Form4.Option9.Enabled)
        Assert.False(MyProject.Forms.Form4.Option10.Enabled)
        Assert.True(MyProject.Forms.Form4.Option8.Enabled)
    End Sub

    <Fact>
    Public Sub NoSurrenderDisablesSurrenderOnAllCharts()
        ' Surrender options sit on four forms, so one from each is checked.
        MyProject.Forms.Form2.RadioButton7.Checked = True
        Module1_General.SETplayOPTIONSperRULES()
        Assert.False(MyProject.Forms.Form3.Option52.Enabled)
        Assert.False(MyProject.Forms.Form3.Option94.Enabled)
        Assert.False(MyProject.Forms.Form4.Option2.Enabled)
        Assert.False(MyProject.Forms.Form5.Option49.Enabled)
        Assert.False(MyProject.Forms.Form9.Option20.Enabled)
    End Sub
End Class
