Imports Snakes_and_Ladders
Imports App = Snakes_and_Ladders.My

''' <summary>
''' Drives the main game form through whole game flows and checks the shared game state after each
''' step. Each test first calls StartWith and then NewGame with the players wanted, so later steps
''' find a set-up form. Turns are played either by raising real clicks and waiting with PumpUntil
''' for the timer-driven throw, or by writing Die.Tag and calling BepalenVolgorde or ProcessThisTurn
''' directly, which fixes the thrown value.
''' </summary>
Public Class GameFlowTests

    <Fact>
    Public Sub StartGameBuildsThePlayersInColourOrderAndLeavesTheBoardEnabled()
        StartWith("0", "0")
        NewGame(True, "yellow", "red Computer", "blue")

        ' Players given in any order come out ordered blue, red, yellow, with aliases built from
        ' the colour.
        Assert.Equal({"Blue", "Red", "Yellow"}, PlayerSequence.Select(Function(p) p.MyColor))
        Assert.Equal({"Blue Player", "Red Player", "Yellow Player"}, PlayerSequence.Select(Function(p) p.myAlias))
        Assert.Equal({"Human", "Computer", "Human"}, PlayerSequence.Select(Function(p) p.MyTypeOfPlayer))
        Assert.Equal({"pb_speler1", "pb_speler2", "pb_speler3"}, PlayerSequence.Select(Function(p) p.MyBaseLocation))
        Assert.Equal(1, Init.StrikeAction)
        Assert.Equal("Bepalen Volgorde", GameStage)
        Assert.True(GameForm.Enabled)
        Assert.True(GameForm.pb_speler3.Visible)

        ' Setting the default instance to Nothing makes the next access build a fresh SetUpGame,
        ' so the Shown handler is attached to the dialog NieuwSpel will show.
        App.MyProject.Forms.SetUpGame = Nothing
        Dim again As SetUpGame = App.MyProject.Forms.SetUpGame
        AddHandler again.Shown, Sub()
                                    again.chk_green.Checked = True
                                    again.btn_ok.PerformClick()
                                End Sub
        GameForm.NewGameToolStripMenuItem.PerformClick()
        Assert.Equal("Human", PlayerSequence.Single(Function(p) p.MyColor = "Green").MyTypeOfPlayer)

        App.MyProject.Forms.SetUpGame = Nothing
        Dim cancelled As SetUpGame = App.MyProject.Forms.SetUpGame
        ' Cancel in setup must leave the stage Idle, as NieuwSpel does when CancelWasPressed is
        ' set.
        AddHandler cancelled.Shown, Sub() cancelled.btn_cancel.PerformClick()
        GameForm.NewGameToolStripMenuItem.PerformClick()
        Assert.Equal("Idle", GameStage)
    End Sub

    <Fact>
    Public Sub CastingDecidesThePlayingOrderAndATieAtTheTopCastsAgain()
        StartWith("0", "0")
        NewGame(False, "blue", "red")

        RaiseMouse(GameForm.pb_cast, "OnClick")
        ' The wait ends once the turn has passed to the second player and a new throw is expected.
        PumpUntil(Function() CurrentPlayer = 1 AndAlso Waiting4Dice)
        Assert.Equal(CInt(GameForm.Die.Tag), PlayerSequence(0).FirstDiceThrow)
        Assert.InRange(PlayerSequence(0).FirstDiceThrow, 1, 6)

        ' The second player throws the same value as the first, a tie at the top, so the round
        ' restarts with player 0.
        GameForm.Die.Tag = PlayerSequence(0).FirstDiceThrow
        BepalenVolgorde()
        Assert.Equal("Bepalen Volgorde", GameStage)
        Assert.Equal(0, CurrentPlayer)

        ' Blue throws 2 and red throws 5, so red goes first and both pawns start on the base
        ' pictures in that order.
        GameForm.Die.Tag = 2
        BepalenVolgorde()
        GameForm.Die.Tag = 5
        BepalenVolgorde()
        Assert.Equal("Running", GameStage)
        Assert.Equal({"Red", "Blue"}, PlayerSequence.Select(Function(p) p.MyColor))
        Assert.Equal({"pb_speler1", "pb_speler2"}, PlayerSequence.Select(Function(p) p.MyCurrentLocation))

        StartWith("0", "0")
        NewGame(False, "blue", "red", "green")
        ' Three players throwing 6, 6, 2 tie at the top, so the playing order is still being
        ' decided.
        For Each thrown In {6, 6, 2}
            GameForm.Die.Tag = thrown
            BepalenVolgorde()
        Next
        Assert.Equal("Bepalen Volgorde", GameStage)
    End Sub

    <Fact>
    Public Sub ACastMovesThePawnFromItsBaseAndHandsTheTurnOnUnlessItIsASix()
        StartWith("0", "0")
        NewGame(False, "blue", "red")
        GameStage = "Running"

        RaiseMouse(GameForm.pb_cast, "OnClick")
        PumpUntil(Function() Waiting4Dice AndAlso Not DiceClickBeingProcessed)
        Dim thrown As Integer = GameForm.Die.Tag
        Dim cell As String = PlayerSequence(0).MyCurrentLocation
        Assert.NotEqual("pb_speler1", cell)
        ' The square reached has its Tag set to the base name of the pawn standing on it.
        Assert.Equal("pb_speler1", GameForm.Controls(cell).Tag)
        ' A six keeps the turn with player 0; any other throw passes it to player 1.
        Assert.Equal(If(thrown = 6, 0, 1), CurrentPlayer)

        CurrentPlayer = 1
        ' From c10 a six lands on c16, keeps the turn with the same player and waits for another
        ' throw.
        PlayerSequence(1).MyCurrentLocation = "c10"
        GameForm.Die.Tag = 6
        ProcessThisTurn()
        Assert.Equal("c16", PlayerSequence(1).MyCurrentLocation)
        Assert.Equal(1, CurrentPlayer)
        Assert.True(Waiting4Dice)
    End Sub

    <Fact>
    Public Sub AComputerPlayerThrowsWithoutAClick()
        StartWith("0", "0")
        NewGame(False, "blue", "red Computer")
        GameStage = "Running"
        PlayerSequence(0).MyCurrentLocation = "c20"

        GameForm.Die.Tag = 3
        ProcessThisTurn()
        ' The computer player throws through the timer without a click, so the wait ends when the
        ' turn is back at player 0 and the timer is off.
        PumpUntil(Function() CurrentPlayer = 0 AndAlso Waiting4Dice AndAlso Not GameForm.Timer.Enabled)
        Assert.Contains(GameForm.lst_log.Items.Cast(Of String), Function(line) line.StartsWith("Red Player throws "))
        Assert.NotEqual("pb_speler2", PlayerSequence(1).MyCurrentLocation)
    End Sub

    <Fact>
    Public Sub NewGameAndCastPicturesLightUpUnderTheMouse()
        StartWith("0", "0")
        NewGame(False, "blue", "red")
        Dim graphics = App.MyProject.Forms.graphics
        RaiseMouse(GameForm.pb_new_game, "OnMouseEnter")
        Assert.Same(graphics.pb_new_game_gotfocus.Image, GameForm.pb_new_game.Image)
        RaiseMouse(GameForm.pb_cast, "OnMouseEnter")
        Assert.Same(graphics.pb_cast_gotfocus.Image, GameForm.pb_cast.Image)
        RaiseMouse(GameForm.pb_cast, "OnMouseLeave")
        ' Leaving restores the active image because a game is set up and no selection is pending.
        Assert.Same(graphics.pb_cast_active.Image, GameForm.pb_cast.Image)
    End Sub

    <Fact>
    Public Sub ExitGameClosesTheWindowWhenNoGameRuns()
        Dim frm As Form = StartWith("0", "0")
        GameForm.ExitGameToolStripMenuItem.PerformClick()
        ' With no running game the Closing handler asks nothing, so the form closes and is
        ' disposed.
        Assert.True(frm.IsDisposed)
    End Sub

End Class
