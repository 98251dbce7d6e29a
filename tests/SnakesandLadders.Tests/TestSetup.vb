Imports App = Snakes_and_Ladders.My

' The game keeps its state in modules and in default form instances: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the program and plays it through its own forms, as a user would.</summary>
Friend Module TestGame

    ''' <summary>Opens the main form the way the program does, through My.Application.</summary>
    Private Class StartedApplication
        Inherits App.MyApplication

        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Function StartWith(strike As String, blink As String) As Form
        App.MySettings.Default.StrikeAction = strike
        App.MySettings.Default.Blink = blink
        Snakes_and_Ladders.Init.GameStage = "Idle"
        Snakes_and_Ladders.Init.PlayerSequence = Nothing
        App.MyProject.Forms.MainFrm = Nothing
        Dim frm As Form = New StartedApplication().CreateMainForm()
        frm.Show()
        Return frm
    End Function

    Function GameForm() As Snakes_and_Ladders.MainFrm
        Return App.MyProject.Forms.MainFrm
    End Function

    ''' <summary>File > NewGame..., then in the dialog: the players given as "colour" or
    ''' "colour Computer", the landing rule, and Start Game.</summary>
    Sub NewGame(knockOff As Boolean, ParamArray players() As String)
        App.MyProject.Forms.SetUpGame = Nothing
        Dim dlg As Snakes_and_Ladders.SetUpGame = App.MyProject.Forms.SetUpGame
        AddHandler dlg.Shown,
            Sub()
                For Each colour In {"blue", "green", "red", "yellow"}
                    Dim chosen = players.FirstOrDefault(Function(p) p.ToLower.StartsWith(colour))
                    CType(dlg.Controls.Find("chk_" & colour, True)(0), CheckBox).Checked = chosen IsNot Nothing
                    CType(dlg.Controls.Find("cmb_" & colour, True)(0), ComboBox).SelectedIndex =
                        If(chosen IsNot Nothing AndAlso chosen.EndsWith("Computer"), 1, 0)
                Next
                dlg.rb_hit_opponent.Checked = knockOff
                dlg.rb_loose_turn.Checked = Not knockOff
                dlg.btn_ok.PerformClick()
            End Sub
        GameForm.NewGameToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>What the mouse does to a control, such as a PictureBox: "OnClick", "OnMouseEnter".</summary>
    Sub RaiseMouse(c As Control, method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs the message loop, so that the game's timers tick, until the condition holds.</summary>
    Sub PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 30)
        Dim deadline = Now.AddSeconds(seconds)
        Do Until condition() OrElse Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
