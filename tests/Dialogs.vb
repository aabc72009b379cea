Imports System.Linq

' Answers a modal dialog from inside its own message loop, as a user would.
Friend Module Dialogs
    Sub Answer(name As String, action As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = name AndAlso f.Visible)
                                   If dialog IsNot Nothing Then
                                       timer.Stop()
                                       timer.Dispose()
                                       ' Queued behind the dialog's own Shown.
                                       dialog.BeginInvoke(Sub() action(dialog))
                                   End If
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Types a number into a box as a keyboard does: the box gets the focus and its text box the
    ''' text, which Mono takes in only when it has marked the change as the user's.
    ''' </summary>
    Sub TypeInto(box As NumericUpDown, text As String)
        box.Focus()
        box.Controls(1).Text = text
    End Sub

    ''' <summary>Clicks a button as the mouse does: the button takes the focus, then the click.</summary>
    Sub ClickOn(button As Button)
        button.Focus()
        button.PerformClick()
    End Sub

    ''' <summary>The program started anew, as it starts: Form1 shows Form14 with the default rules.</summary>
    Function MainWindow() As Form14
        With Blackjack_Simulation2.My.MyProject.Forms
            .Form14 = Nothing
            .Form1 = Nothing
            .Form2 = Nothing
            .Form6 = Nothing
            .Form13 = Nothing
            Module1_General.ShowForm6Sequence = 0
            Module1_General.ToStrategyPageFirstTime = "Yes"
            Blackjack_Simulation2.My.MySettings.Default.OptimizerOn = False
            .Form1.Show()
            Application.DoEvents()
            Return .Form14
        End With
    End Function
End Module
