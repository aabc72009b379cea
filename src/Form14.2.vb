' Loads the default blackjack rules and basic play strategy, reports the rule descriptions on
' several forms, and later ends a running simulation while handing the controls back to the user.
' The shared state lives in Module1_General: the BasicRule strings, the rule flags and the
' simulation counters. The load routine copies the rule text into the same label set on Form3,
' Form4, Form5, Form9 and this form. It then reads 1110 strategy codes from a text file into
' PlayStrategy, with a matching colour in StrategyColor, before the strategy routines run. The
' shown routine sets the start-up flags and the help panel and may open Form7 modally. The closing
' routine stops the simulation and re-enables the menus and buttons.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    Friend WithEvents GameRulesMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BettingStrategyMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustBettingToolStrip As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CalcWagersToolStrip As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Stops the simulation and re-enables the menus, tool strips and buttons so the user can
    ''' change rules and strategy again.
    ''' </summary>
    Private Sub Form14_FormClosing(sender As Object, e As FormClosingEventArgs)
        BetStrategyQuestion.Enabled = True
        DelayQuestion.Enabled = True
        ModeQuestion.Enabled = True
        Module1_General.BetStrategyUsing = Module1_General.BetStrategyToUse
        ' Any HandStepThru value other than "No", including an empty one, sets CardSimulation to
        ' "Yes".
        If HandStepThru = "No" Then Module1_General.CardSimulation = "No" Else Module1_General.CardSimulation = "Yes"
        TrackBar1.Focus()
        ' RadioButton1 picks which counter drives the run. The count reached is saved in
        ' SimStopCount before that counter is overwritten with SimulationLimit. For example, if
        ' SimulationCount is 250 and the limit is 1000, SimStopCount becomes 250 and
        ' SimulationCount becomes 1000.
        If RadioButton1.Checked = True Then
            Module1_General.SimStopCount = Module1_General.SimulationCount
            Module1_General.SimulationCount = Module1_General.SimulationLimit
        Else
            Module1_General.SimStopCount = Module1_General.HandCount
            Module1_General.HandCount = Module1_General.SimulationLimit
        End If
        Module1_General.SimStop = "Yes"
        GameRulesMenu.Enabled = True
        GameRulesToolStrip.Enabled = True
        DealtHandMenu.Enabled = True
        DealtHandToolStrip1.Enabled = True
        DealtHandAfterHitMenu.Enabled = True
        DealtHandAfterHitToolStrip1.Enabled = True
        ' The split-hand menu items stay disabled while Form2.RadioButton8 is checked, and are
        ' enabled otherwise.
        If Form2.RadioButton8.Checked = True Then
            SplitHandMenu.Enabled = False
            SplitHandToolStrip1.Enabled = False
            SplitHandAfterHitMenu.Enabled = False
            SplitHandAfterHitToolStrip1.Enabled = False
        Else
            SplitHandMenu.Enabled = True
            SplitHandToolStrip1.Enabled = True
            SplitHandAfterHitMenu.Enabled = True
            SplitHandAfterHitToolStrip1.Enabled = True
        End If
        ExitMenu.Enabled = True
        AdjustBettingToolStrip.Enabled = True
        BettingStrategyMenu.Enabled = True
        CalcWagersToolStrip.Enabled = True
        AdjustPlayToolStrip1.Enabled = True
        BasicStrategyToolStrip1.Enabled = True
        BettingStrategyMenu.Enabled = True
        SetBasicStrategyMenu.Enabled = True
        PlayStrategyMenu.Enabled = True
        ' Button9 is the one control turned off here, and it is recoloured to show it.
        Button9.Enabled = False : Button9.BackColor = Color.PaleGoldenrod
        Button6.Enabled = True
        NumericUpDown2.Enabled = True
        Button1.Enabled = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        ' Form1 is closed only after every flag and control above has been set.
        Form1.Close()
    End Sub
    Private Sub Form14_Load(sender As Object, e As EventArgs)
        ' CheckBox1 always holds the opposite of the GenInstruction setting; the shown routine
        ' keeps the same pairing.
        If My.Settings.GenInstruction = False Then CheckBox1.Checked = True Else CheckBox1.Checked = False
        InsuranceAll = "No"
        ' These fixed indices need at least six and five items in the combo boxes, or Items throws
        ' ArgumentOutOfRangeException.
        Form2.ComboBox1.Text = Form2.ComboBox1.Items(5).ToString
        Form2.ComboBox2.Text = Form2.ComboBox2.Items(4).ToString
        ' Runs before the BasicRule strings are read into the labels below.
        Call Module1_General.SETplayOPTIONSperRULES()
        Form3.InfoLab71.Text = Module1_General.BasicRule6
        Form3.InfoLab72.Text = Module1_General.BasicRule7
        Form3.InfoLab73.Text = Module1_General.BasicRule5
        ' The surrender text appears only when Surrender is exactly "Yes"; otherwise the label is
        ' blanked.
        If Surrender = "Yes" Then Form3.InfoLab74.Text = Module1_General.BasicRule11 Else Form3.InfoLab74.Text = ""
        Form3.InfoLab75.Text = Module1_General.BasicRule1
        Form3.InfoLab76.Text = Module1_General.BasicRule3
        Form3.InfoLab77.Text = Module1_General.BasicRule2
        Form3.InfoLab78.Text = Module1_General.BasicRule4
        Form3.InfoLab79.Text = Module1_General.BasicRule8
        ' In a single-line If, both statements joined by a colon after Then belong to Then, and
        ' both after Else belong to Else. The two split labels are therefore blanked or filled
        ' together, and blanked when MaxNumberSplits is 0.
        If MaxNumberSplits = 0 Then Form3.InfoLab80.Text = "" : Form3.InfoLab91.Text = "" Else Form3.InfoLab80.Text = Module1_General.BasicRule9 : Form3.InfoLab91.Text = Module1_General.BasicRule10
        Form3.InfoLab92.Text = Module1_General.BasicRule12

        Form4.InfoLab71.Text = Module1_General.BasicRule6
        Form4.InfoLab72.Text = Module1_General.BasicRule7
        Form4.InfoLab73.Text = Module1_General.BasicRule5
        If Surrender = "Yes" Then Form4.InfoLab74.Text = Module1_General.BasicRule11 Else Form4.InfoLab74.Text = ""
        Form4.InfoLab75.Text = Module1_General.BasicRule1
        Form4.InfoLab76.Text = Module1_General.BasicRule3
        Form4.InfoLab77.Text = Module1_General.BasicRule2
        Form4.InfoLab78.Text = Module1_General.BasicRule4
        Form4.InfoLab79.Text = Module1_General.BasicRule8
        If MaxNumberSplits = 0 Then Form4.InfoLab80.Text = "" : Form4.InfoLab91.Text = "" Else Form4.InfoLab80.Text = Module1_General.BasicRule9 : Form4.InfoLab91.Text = Module1_General.BasicRule10
        Form4.InfoLab92.Text = Module1_General.BasicRule12

        Form5.InfoLab71.Text = Module1_General.BasicRule6
        Form5.InfoLab72.Text = Module1_General.BasicRule7
        Form5.InfoLab73.Text = Module1_General.BasicRule5
        If Surrender = "Yes" Then Form5.InfoLab74.Text = Module1_General.BasicRule11 Else Form5.InfoLab74.Text = ""
        Form5.InfoLab75.Text = Module1_General.BasicRule1
        Form5.InfoLab76.Text = Module1_General.BasicRule3
        Form5.InfoLab77.Text = Module1_General.BasicRule2
        Form5.InfoLab78.Text = Module1_General.BasicRule4
        Form5.InfoLab79.Text = Module1_General.BasicRule8
        If MaxNumberSplits = 0 Then Form5.InfoLab80.Text = "" : Form5.InfoLab91.Text = "" Else Form5.InfoLab80.Text = Module1_General.BasicRule9 : Form5.InfoLab91.Text = Module1_General.BasicRule10
        Form5.InfoLab92.Text = Module1_General.BasicRule12

        InfoLab71.Text = Module1_General.BasicRule6
        InfoLab72.Text = Module1_General.BasicRule7
        InfoLab73.Text = Module1_General.BasicRule5
        If Surrender = "Yes" Then InfoLab74.Text = Module1_General.BasicRule11 Else InfoLab74.Text = ""
        InfoLab75.Text = Module1_General.BasicRule1
        InfoLab76.Text = Module1_General.BasicRule3
        InfoLab77.Text = Module1_General.BasicRule2
        InfoLab78.Text = Module1_General.BasicRule4
        InfoLab79.Text = Module1_General.BasicRule8
        If MaxNumberSplits = 0 Then InfoLab80.Text = "" : InfoLab91.Text = "" Else InfoLab80.Text = Module1_General.BasicRule9 : InfoLab91.Text = Module1_General.BasicRule10
        ' On this form BasicRule12 goes to InfoLab95, while the other forms use InfoLab92.
        InfoLab95.Text = Module1_General.BasicRule12

        Form9.InfoLab71.Text = Module1_General.BasicRule6
        Form9.InfoLab72.Text = Module1_General.BasicRule7
        Form9.InfoLab73.Text = Module1_General.BasicRule5
        If Surrender = "Yes" Then Form9.InfoLab74.Text = Module1_General.BasicRule11 Else Form9.InfoLab74.Text = ""
        Form9.InfoLab75.Text = Module1_General.BasicRule1
        Form9.InfoLab76.Text = Module1_General.BasicRule3
        Form9.InfoLab77.Text = Module1_General.BasicRule2
        Form9.InfoLab78.Text = Module1_General.BasicRule4
        Form9.InfoLab79.Text = Module1_General.BasicRule8
        If MaxNumberSplits = 0 Then Form9.InfoLab80.Text = "" : Form9.InfoLab91.Text = "" Else Form9.InfoLab80.Text = Module1_General.BasicRule9 : Form9.InfoLab91.Text = Module1_General.BasicRule10
        Form9.InfoLab92.Text = Module1_General.BasicRule12
        ' The relative file name is resolved against the process's current directory, and a
        ' missing file makes the constructor throw.
        Dim objReader As New System.IO.StreamReader("4Deck-DS17-Peek-EarlySurr.txt")
        Dim j As Int32
        ' Exactly 1110 lines are read into indices 0 to 1109. If the file is shorter, ReadLine
        ' returns Nothing, which matches none of the codes and gets Wheat.
        For j = 0 To 1109
            PlayStrategy(j) = objReader.ReadLine()
            ' Each code maps to a colour: H to LimeGreen, D to LightBlue, S to Crimson and P to
            ' Orchid. GoTo Jump1 skips the Wheat fallback used for every other value.
            If PlayStrategy(j) = "H" Then StrategyColor(j) = Color.LimeGreen : GoTo Jump1
            If PlayStrategy(j) = "D" Then StrategyColor(j) = Color.LightBlue : GoTo Jump1
            If PlayStrategy(j) = "S" Then StrategyColor(j) = Color.Crimson : GoTo Jump1
            If PlayStrategy(j) = "P" Then StrategyColor(j) = Color.Orchid : GoTo Jump1
            StrategyColor(j) = Color.Wheat
Jump1:
        Next
        objReader.Close()
        ' Both strategy routines run only after all 1110 entries and colours are filled.
        Call PLAYstrategyTOarray()
        Call SETplaySTRATEGYperRULES()
    End Sub
    Private Sub Form14_Shown(sender As Object, e As EventArgs)
        Location = Module1_General.NextFormLocation
        ' Marks the strategy page as visited for the first time and leaves SimStop at "Yes" so no
        ' simulation is running yet.
        Module1_General.ToStrategyPageFirstTime = "Yes"
        Module1_General.SimStop = "Yes"
        Module1_General.PlayStrategyCurrent = "Default Rules and Basic Play Strategy"
        Label37.Text = "CURRENT SETUP: " & Module1_General.PlayStrategyCurrent
        TrackBar1.Focus()
        If My.Settings.GenInstruction = True Then
            HelpOnStartPanel.Visible = True
            CheckBox1.Checked = False
        Else
            HelpOnStartPanel.Visible = False
            CheckBox1.Checked = True
        End If
        ' With OptimizerOn, Form7 opens modally and this routine waits until it closes. Otherwise
        ' Form7 is not shown, and only its CheckBox1 is ticked.
        If My.Settings.OptimizerOn = True Then
            Form7.ShowDialog()
        Else
            Form7.CheckBox1.Checked = True
        End If
    End Sub
End Class
