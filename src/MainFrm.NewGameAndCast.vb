' Starts a new game and handles the die-cast button on the main form. NieuwSpel asks before
' interrupting a running game, resets state and shows SetUpGame. Unless the setup is cancelled, it
' leaves GameStage at "Bepalen Volgorde" and prompts the first player to cast the die to decide
' the playing order. pb_cast_Click then starts Timer, and ignores further clicks while
' DiceClickBeingProcessed is set. The hover handlers swap the button images.
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    Private Sub pb_new_game_Click(sender As Object, e As EventArgs) Handles pb_new_game.Click

        NieuwSpel()

    End Sub

    Private Sub NieuwSpel()
        If GameStage = "Running" Then
            Select Case MsgBox("Stop current Game?", MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "User interrupt:")
                ' Only OK or Yes goes on to stop the running game; any other answer leaves it as it
                ' was.
                Case MsgBoxResult.Ok, MsgBoxResult.Yes

                Case Else
                    'Nothing to do
                    Exit Sub
            End Select
            'reset lst_log
            lst_log.Items.Clear()
            ResetGame()
            CancelWasPressed = False
            txt_info.Text = ""
            SetUpGame.ShowDialog()
        Else
            'reset game
            ResetGame()
            CancelWasPressed = False
            AantalSpelers = 0
            lst_log.Items.Clear()
            SetUpGame.ShowDialog()
        End If

        BringToFront()

        ' CancelWasPressed was set to False just before ShowDialog, so a True value here arises
        ' during this setup dialog and returns the game to Idle.
        If CancelWasPressed = True Then
            Log("Geen selectie gemaakt.")
            CancelWasPressed = False
            'Cancel means Terminate Game
            GameStage = "Idle"
            Exit Sub
        End If
        'Game starten

        ResetGame()

        GameStage = "Running"

        'Initialisatie
        CurrentPlayer = 0
        SetCurrentPlayerPawnImage()

        ' "Running" holds only briefly; the game waits here in the order-deciding stage.
        GameStage = "Bepalen Volgorde"

        Log("Game started, first determine the playing order")
        txt_info.Text = PlayerSequence(0).myAlias & " cast the Die to determine the playing order."

        ' Clearing the click guard and arming Waiting4Dice lets the next pb_cast click start a
        ' cast.
        DiceClickBeingProcessed = False
        Waiting4Dice = True

    End Sub

    Private Sub NewGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewGameToolStripMenuItem.Click

        NieuwSpel()

    End Sub

    Private Sub ExitGameToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitGameToolStripMenuItem.Click

        Me.Close()

    End Sub

    Private Sub pb_new_game_MouseEnter(sender As Object, e As EventArgs) Handles pb_new_game.MouseEnter

        pb_new_game.Image = graphics.pb_new_game_gotfocus.Image

    End Sub

    Private Sub pb_new_game_MouseLeave(sender As Object, e As EventArgs) Handles pb_new_game.MouseLeave

        pb_new_game.Image = graphics.pb_new_game_active.Image

    End Sub

    Private Sub pb_cast_MouseEnter(sender As Object, e As EventArgs) Handles pb_cast.MouseEnter
        ' No highlight appears when idle or while a pawn choice is pending, which are the cases
        ' where a click starts no cast.
        If GameStage = "Idle" Then Exit Sub
        If Waiting4Selection = True Then Exit Sub

        pb_cast.Image = graphics.pb_cast_gotfocus.Image

    End Sub

    Public Sub pb_cast_Click(sender As Object, e As EventArgs) Handles pb_cast.Click
        If DiceClickBeingProcessed Then Exit Sub


        If Waiting4Selection = True Then
            Log(PlayerSequence(CurrentPlayer).myAlias & " do not throw the Die, please choose a Pawn to move.")
            Exit Sub
        End If

        If GameStage = "Idle" Then
            'Nothing to do
        Else

            ' Set before the timer starts, so repeat clicks exit at the first check while this
            ' cast is processed.
            DiceClickBeingProcessed = True

            Die.Image = graphics.Die.Image
            ' Lets the form repaint the die image before Timer is enabled.
            Application.DoEvents()

            Timer.Enabled = True

        End If

    End Sub

End Class
