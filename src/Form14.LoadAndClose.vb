' Sets up and tears down the main simulation form by moving shared, module-level state between
' forms. On load it picks default choices in two of Form2's combo boxes and derives the rule
' options. It copies the rule texts to Form3, Form4, Form5, Form9 and this form, then reads 1110
' play codes from a text file into PlayStrategy with a matching StrategyColor for each, and hands
' the full array to the strategy routines. On show it places the form, resets flags and may open
' Form7 as a modal dialog. On closing it raises SimStop, moves the running counter to
' SimulationLimit, re-enables the menus and controls, and closes Form1.
Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters here: the flags and counters are set first, the controls are re-enabled
    ''' next, and Form1.Close runs last, once the shared state is final.
    ''' </summary>
    Private Sub Form14_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Here to turn on important steps in betting strategy
        BetStrategyQuestion.Enabled = True
        DelayQuestion.Enabled = True
        ModeQuestion.Enabled = True
        BetStrategyUsing = BetStrategyToUse

        ' Only the exact value "No" gives "No"; any other HandStepThru value, including an empty
        ' one, sets CardSimulation to "Yes".
        If HandStepThru = "No" Then
            CardSimulation = "No"
        Else
            CardSimulation = "Yes"
        End If
        TrackBar1.Focus()

        ' RadioButton1 picks which counter is live. That counter's current value is kept in
        ' SimStopCount, then the counter is set to SimulationLimit. For example, with
        ' SimulationCount 250 and a limit of 1000, SimStopCount becomes 250 and SimulationCount
        ' becomes 1000. The other counter is left unchanged.
        If RadioButton1.Checked = True Then
            SimStopCount = SimulationCount
            SimulationCount = SimulationLimit
        Else
            SimStopCount = HandCount
            HandCount = SimulationLimit
        End If
        SimStop = "Yes"

        ' Enable Game Rules Menu
        GameRulesMenu.Enabled = True
        GameRulesToolStrip.Enabled = True

        ' Enable Dealt Hands Menus
        DealtHandMenu.Enabled = True
        DealtHandToolStrip1.Enabled = True
        DealtHandAfterHitMenu.Enabled = True
        DealtHandAfterHitToolStrip1.Enabled = True
        ' Enable Split Hands Menus
        ' Disable Splits Menu if no hand splits are allowed (Form 2)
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

        ' Enable Adjust Play Strategy
        CalcWagersMenu.Enabled = True
        CalcWagersToolStrip.Enabled = True
        AdjustPlayToolStrip1.Enabled = True
        BasicStrategyToolStrip1.Enabled = True
        SetBasicStrategyMenu.Enabled = True
        PlayStrategyMenu.Enabled = True

        ' Disable the Stop Button
        Button9.Enabled = False
        Button9.BackColor = Color.PaleGoldenrod
        ' Enable Start and Main Menu/Cancel Button
        Button6.Enabled = True
        NumericUpDown2.Enabled = True
        Button1.Enabled = True

        ' Radio Buttons
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True

        Form1.Close()

    End Sub
    ''' <summary>
    ''' Copies the rule texts that SETplayOPTIONSperRULES made to the four charts and this form.
    ''' </summary>
    Sub SHOWgameRULES()
        ' Update Info Forms with Basic Game Rules
        ' Form 3
        Form3.InfoLab71.Text = BasicRule6
        Form3.InfoLab72.Text = BasicRule7
        Form3.InfoLab73.Text = BasicRule5
        ' The surrender label has text only when Surrender is exactly "Yes"; otherwise it is
        ' blanked rather than left with an earlier value.
        If Surrender = "Yes" Then
            Form3.InfoLab74.Text = BasicRule11
        Else
            Form3.InfoLab74.Text = ""
        End If
        Form3.InfoLab75.Text = BasicRule1
        Form3.InfoLab76.Text = BasicRule3
        Form3.InfoLab77.Text = BasicRule2
        Form3.InfoLab78.Text = BasicRule4
        Form3.InfoLab79.Text = BasicRule8
        ' When MaxNumberSplits is 0, both split-rule labels are cleared. Any other value,
        ' including a negative one, shows BasicRule9 and BasicRule10.
        If MaxNumberSplits = 0 Then
            Form3.InfoLab80.Text = ""
            Form3.InfoLab91.Text = ""
        Else
            Form3.InfoLab80.Text = BasicRule9
            Form3.InfoLab91.Text = BasicRule10
        End If
        Form3.InfoLab92.Text = BasicRule12
        ' Form4
        Form4.InfoLab71.Text = BasicRule6
        Form4.InfoLab72.Text = BasicRule7
        Form4.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form4.InfoLab74.Text = BasicRule11
        Else
            Form4.InfoLab74.Text = ""
        End If
        Form4.InfoLab75.Text = BasicRule1
        Form4.InfoLab76.Text = BasicRule3
        Form4.InfoLab77.Text = BasicRule2
        Form4.InfoLab78.Text = BasicRule4
        Form4.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form4.InfoLab80.Text = ""
            Form4.InfoLab91.Text = ""
        Else
            Form4.InfoLab80.Text = BasicRule9
            Form4.InfoLab91.Text = BasicRule10
        End If
        Form4.InfoLab92.Text = BasicRule12
        ' Form 5
        Form5.InfoLab71.Text = BasicRule6
        Form5.InfoLab72.Text = BasicRule7
        Form5.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form5.InfoLab74.Text = BasicRule11
        Else
            Form5.InfoLab74.Text = ""
        End If
        Form5.InfoLab75.Text = BasicRule1
        Form5.InfoLab76.Text = BasicRule3
        Form5.InfoLab77.Text = BasicRule2
        Form5.InfoLab78.Text = BasicRule4
        Form5.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form5.InfoLab80.Text = ""
            Form5.InfoLab91.Text = ""
        Else
            Form5.InfoLab80.Text = BasicRule9
            Form5.InfoLab91.Text = BasicRule10
        End If
        Form5.InfoLab92.Text = BasicRule12
        ' Form 14 (Local to this code)
        InfoLab71.Text = BasicRule6
        InfoLab72.Text = BasicRule7
        InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            InfoLab74.Text = BasicRule11
        Else
            InfoLab74.Text = ""
        End If
        InfoLab75.Text = BasicRule1
        InfoLab76.Text = BasicRule3
        InfoLab77.Text = BasicRule2
        InfoLab78.Text = BasicRule4
        InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            InfoLab80.Text = ""
            InfoLab91.Text = ""
        Else
            InfoLab80.Text = BasicRule9
            InfoLab91.Text = BasicRule10
        End If
        ' On this form the last rule goes to InfoLab95, whereas the other four forms use
        ' InfoLab92.
        InfoLab95.Text = BasicRule12
        ' Form9
        Form9.InfoLab71.Text = BasicRule6
        Form9.InfoLab72.Text = BasicRule7
        Form9.InfoLab73.Text = BasicRule5
        If Surrender = "Yes" Then
            Form9.InfoLab74.Text = BasicRule11
        Else
            Form9.InfoLab74.Text = ""
        End If
        Form9.InfoLab75.Text = BasicRule1
        Form9.InfoLab76.Text = BasicRule3
        Form9.InfoLab77.Text = BasicRule2
        Form9.InfoLab78.Text = BasicRule4
        Form9.InfoLab79.Text = BasicRule8
        If MaxNumberSplits = 0 Then
            Form9.InfoLab80.Text = ""
            Form9.InfoLab91.Text = ""
        Else
            Form9.InfoLab80.Text = BasicRule9
            Form9.InfoLab91.Text = BasicRule10
        End If
        Form9.InfoLab92.Text = BasicRule12
    End Sub

    Private Sub Form14_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' CheckBox1 is the opposite of the saved GenInstruction setting: if the setting is False,
        ' the box is checked.
        If My.Settings.GenInstruction = False Then CheckBox1.Checked = True Else CheckBox1.Checked = False
        InsuranceAll = "No"

        ' Form 2
        Form2.ComboBox1.Text = Form2.ComboBox1.Items.Item(5).ToString
        Form2.ComboBox2.Text = Form2.ComboBox2.Items.Item(4).ToString
        SETplayOPTIONSperRULES()

        SHOWgameRULES()

        ' Intialize Action Arrays for Game Play
        ' All Possible Starting Hand Combinations (4-deck version)
        Dim srStrategy As System.IO.StreamReader = New System.IO.StreamReader("4Deck-DS17-Peek-EarlySurr.txt")
        Dim intx As Integer = 0
        ' Indices 0 through 1109 give 1110 reads, one per line.
        While intx <= 1109
            PlayStrategy(intx) = srStrategy.ReadLine
            ' If the file runs out, ReadLine returns Nothing. In VB a Nothing string compares
            ' equal to "", so none of the tests match and the slot gets Wheat, like any code other
            ' than H, D, S or P.
            If PlayStrategy(intx) = "H" Then
                StrategyColor(intx) = Color.LimeGreen
            ElseIf PlayStrategy(intx) = "D" Then
                StrategyColor(intx) = Color.LightBlue
            ElseIf PlayStrategy(intx) = "S" Then
                StrategyColor(intx) = Color.Crimson
            ElseIf PlayStrategy(intx) = "P" Then
                StrategyColor(intx) = Color.Orchid
            Else
                StrategyColor(intx) = Color.Wheat
            End If
            intx = intx + 1
        End While
        srStrategy.Close()
        ' The file holds no insurance codes (PlayStrategy(1110 ... 1143)): none is taken.
        For intx = 1110 To 1143 : PlayStrategy(intx) = "-" : Next
        ' PLAYstrategyTOarray is called only after all 1144 slots, 0 through 1143, hold a value,
        ' and SETplaySTRATEGYperRULES runs after it.
        PLAYstrategyTOarray()

        ' Set Play Strategy per Game Rules
        SETplaySTRATEGYperRULES()

    End Sub
    Private Sub Form14_Shown(sender As System.Object, e As System.EventArgs) Handles Me.Shown
        ' Info Panel Displayed
        ' Controls Visibility of Information Panel
        If My.Settings.GenInstruction = True Then ShowOnStartUp.Checked = True Else ShowOnStartUp.Checked = False


        ' Always show form in the same place
        Me.Location = NextFormLocation

        ' Turns on module to capture game play under current strategy
        ToStrategyPageFirstTime = "Yes"

        ' Turn off simulation
        SimStop = "Yes"

        ' Set Current Player Strategy Setup
        PlayStrategyCurrent = "Default Rules and Basic Play Strategy"

        ' The label shows the default setup name assigned just above, prefixed with "CURRENT
        ' SETUP: ".
        Me.Label37.Text = "CURRENT SETUP: " + PlayStrategyCurrent

        ' Transfer focus to the trackbar
        TrackBar1.Focus()

        ' Activate General Instructions if requested
        If My.Settings.GenInstruction = True Then
            HelpOnStartPanel.Visible = True
            CheckBox1.Checked = False
        Else
            HelpOnStartPanel.Visible = False
            CheckBox1.Checked = True
        End If
        ' With OptimizerOn set, Form7 opens modally and this handler waits until it closes.
        ' Otherwise Form7 is never shown here, and only its CheckBox1 is checked.
        If My.Settings.OptimizerOn = True Then
            Form7.ShowDialog()
        Else
            Form7.CheckBox1.Checked = True
        End If


    End Sub
End Class
