Imports Snakes_and_Ladders

Public Class RulesTests

    ''' <summary>A running game of Blue (pb_speler1), Red (pb_speler2) and the players given,
    ''' all Human, with the landing rule given.</summary>
    Private Shared Sub RunningGame(strike As Integer, ParamArray more() As String)
        StartWith("0", "0")
        NewGame(False, {"blue", "red"}.Concat(more).ToArray)
        ' The rule is set straight on Init after the dialog, and GameStage is forced to "Running",
        ' so that Move acts on a game already under way; 0 is the lose-turn rule and 1 the
        ' knock-off rule in these tests.
        Init.StrikeAction = strike
        GameStage = "Running"
    End Sub

    ''' <summary>
    ''' Puts a pawn on a cell without moving it: the player's location becomes the cell, and the
    ''' cell's Tag becomes the player's base name (such as "pb_speler1"), which is how a cell
    ''' records its holder; the old cell's Tag is left as it was.
    ''' </summary>
    Private Shared Sub Place(player As Integer, cell As String)
        PlayerSequence(player).MyCurrentLocation = cell
        GameForm.Controls(cell).Tag = PlayerSequence(player).MyBaseLocation
    End Sub

    ''' <summary>
    ''' PerformMove reads the throw from Die.Tag and the mover from CurrentPlayer, so both are set
    ''' before the call.
    ''' </summary>
    Private Shared Sub Move(player As Integer, from As String, die As Integer)
        Place(player, from)
        CurrentPlayer = player
        GameForm.Die.Tag = die
        PerformMove()
    End Sub

    <Fact>
    Public Sub PerformMoveCountsTheDieAndFollowsSnakesAndLadders()
        RunningGame(0)

        ' 10 + 3 = 13 is a plain move: c13 takes Blue's tag and c10 is emptied.
        Move(0, "c10", 3)
        Assert.Equal("c13", PlayerSequence(0).MyCurrentLocation)
        Assert.Equal("pb_speler1", GameForm.c13.Tag)
        Assert.Equal("", GameForm.c10.Tag)

        ' 25 + 4 = 29 lands on a snake down to c7, so c29 keeps no tag.
        Move(0, "c25", 4)
        Assert.Equal("c7", PlayerSequence(0).MyCurrentLocation)
        Assert.Equal("", GameForm.c29.Tag)

        ' 7 + 4 = 11 lands on a ladder that ends on c59.
        Move(0, "c7", 4)
        Assert.Equal("c59", PlayerSequence(0).MyCurrentLocation)
        Assert.Equal("pb_speler1", GameForm.c59.Tag)
    End Sub

    <Fact>
    Public Sub OnlyAnExactThrowReachesThePodiumAndTheRestCountsBack()
        RunningGame(0)

        ' 90 + 6 = 96 is the exact throw to the podium; c96 keeps no tag, and the first finisher
        ' shows pb_first.
        Move(0, "c90", 6)
        Assert.True(PlayerSequence(0).HasFinished)
        Assert.True(GameForm.pb_first.Visible)
        Assert.Equal("", GameForm.c96.Tag)
        ' The second finisher, 93 + 3 = 96, shows pb_second.
        Move(1, "c93", 3)
        Assert.True(PlayerSequence(1).HasFinished)
        Assert.True(GameForm.pb_second.Visible)

        RunningGame(0)
        ' 93 + 5 overshoots 96 by 2, so Blue counts back to 94.
        Move(0, "c93", 5)
        Assert.Equal("c94", PlayerSequence(0).MyCurrentLocation)
        Assert.False(PlayerSequence(0).HasFinished)
        ' 94 + 3 overshoots by 1 and ends on c95, a snake down to c69, so c95 is left empty.
        Move(1, "c94", 3)
        Assert.Equal("c69", PlayerSequence(1).MyCurrentLocation)
        Assert.Equal("pb_speler2", GameForm.c69.Tag)
        Assert.Equal("", GameForm.c95.Tag)
    End Sub

    <Fact>
    Public Sub LoseTurnKeepsTheMoverOffAHeldCell()
        RunningGame(0)
        Place(1, "c13")
        ' Red holds c13, so Blue's 10 + 3 is refused and Red keeps the cell.
        Move(0, "c10", 3)
        Assert.Equal("c10", PlayerSequence(0).MyCurrentLocation)
        Assert.Equal("pb_speler2", GameForm.c13.Tag)

        Place(1, "c7")
        ' The 4 from c25 reaches the snake on c29, whose end c7 is held, so Blue stays on c25: the
        ' check applies to where the move ends, not to the cell thrown.
        Move(0, "c25", 4)
        Assert.Equal("c25", PlayerSequence(0).MyCurrentLocation)
        Assert.Equal("pb_speler1", GameForm.c25.Tag)
        Assert.Equal("", GameForm.c29.Tag)
        Assert.Equal("c7", PlayerSequence(1).MyCurrentLocation)

        Place(1, "c94")
        ' The throw that counts back to c94 is refused in the same way.
        Move(0, "c93", 5)
        Assert.Equal("c93", PlayerSequence(0).MyCurrentLocation)
        Assert.Equal("pb_speler1", GameForm.c93.Tag)
        Assert.Equal("", GameForm.c96.Tag)
    End Sub

    <Fact>
    Public Sub KnockOffSendsTheHolderToItsBase()
        RunningGame(1)
        Place(1, "c13")
        ' Under rule 1 Blue takes c13, and Red's location becomes its base name "pb_speler2".
        Move(0, "c10", 3)
        Assert.Equal("c13", PlayerSequence(0).MyCurrentLocation)
        Assert.Equal("pb_speler1", GameForm.c13.Tag)
        Assert.Equal("pb_speler2", PlayerSequence(1).MyCurrentLocation)
    End Sub

    <Fact>
    Public Sub SortPlaySequencePutsTheHighestThrowFirstAndTheRestInColourCycle()
        ' With these throws Blue (6) leads; the others follow in the cycle Blue, Green, Red,
        ' Yellow whatever they threw, so Green with 1 comes second.
        Dim throws As New Dictionary(Of String, Integer) From {{"Blue", 6}, {"Red", 5}, {"Green", 1}, {"Yellow", 4}}
        For Each players In {({"Blue", "Red"}), ({"Red", "Green", "Yellow", "Blue"})}
            ReDim PlayerSequence(players.Length - 1)
            For i = 0 To players.Length - 1
                PlayerSequence(i).MyColor = players(i)
                PlayerSequence(i).FirstDiceThrow = throws(players(i))
            Next
            SortPlaySequence()
            Dim expected = If(players.Length = 2, {"Blue", "Red"}, {"Blue", "Green", "Red", "Yellow"})
            Assert.Equal(expected, PlayerSequence.Select(Function(p) p.MyColor))
        Next
    End Sub

    <Fact>
    Public Sub SwapPlayersSkipsPlayersWhoFinished()
        RunningGame(0, "green")
        ' From player 0 the next turn skips finished Red and goes to Green (2), then wraps round
        ' to 0.
        PlayerSequence(1).HasFinished = True
        CurrentPlayer = 0
        SwapPlayers()
        Assert.Equal(2, CurrentPlayer)
        SwapPlayers()
        Assert.Equal(0, CurrentPlayer)
    End Sub

    <Fact>
    Public Sub ANewGameStartsWithEveryCellFree()
        StartWith("0", "0")
        ' A stale holder left on c50 must be cleared by NewGame, like every cell c1 to c96.
        GameForm.c50.Tag = "pb_speler2"
        NewGame(False, "blue", "red")
        Assert.All(Enumerable.Range(1, 96), Sub(n) Assert.Equal("", GameForm.Controls("c" & n).Tag))
    End Sub

    <Fact>
    Public Sub AFinisherWhoThrewSixDoesNotThrowAgain()
        RunningGame(0)
        Place(0, "c90")
        CurrentPlayer = 0
        ' A six from c90 reaches c96 exactly, and the turn still passes to Red (1).
        GameForm.Die.Tag = 6
        ProcessThisTurn()
        Assert.True(PlayerSequence(0).HasFinished)
        Assert.Equal(1, CurrentPlayer)
    End Sub

    <Fact>
    Public Sub ThePawnBlinksOnItsCell()
        RunningGame(0)
        Place(0, "c20")
        CurrentPlayer = 0
        Dim pawn As Control = GameForm.c20
        ' Clicking the pawn picture makes the current player's cell blink on tm_blink; the
        ' messages are pumped, up to 3 seconds each, until the cell hides and then until the timer
        ' stops, and the cell must be visible at the end.
        RaiseMouse(GameForm.pb_pawn, "OnClick")
        PumpUntil(Function() Not pawn.Visible, 3)
        Assert.False(pawn.Visible)
        PumpUntil(Function() Not GameForm.tm_blink.Enabled, 3)
        Assert.True(pawn.Visible)
    End Sub

End Class
