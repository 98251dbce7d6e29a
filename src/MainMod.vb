''' <summary>
''' Runs the turn cycle of a snakes-and-ladders board game on MainFrm. After each die throw,
''' ProcessThisTurn does one of two things: it records the throw toward the order of play
''' (BepalenVolgorde, which sorts PlayerSequence once everyone has thrown), or it moves the current
''' pawn (PerformMove, then KnockOffOrLoseTurn, then MoveFromA2B, with Shoot and Move2Platform for
''' knock-offs and finishing) and hands over through SwapPlayers. Module-level state ties this
''' together: CurrentPlayer indexes PlayerSequence, GameStage selects the phase, Waiting4Dice and
''' DiceClickBeingProcessed gate the die, and each board cell's Tag holds the MyBaseLocation of the
''' pawn on it, or "" once emptied. Cells are PictureBoxes named "c" plus a number up to 96, looked
''' up by name, and a pawn's MyCurrentLocation stores such a name. Computer turns are started by
''' enabling MainFrm.Timer or by calling the cast button's click handler, and messages go to the
''' on-screen log and, in debug runs, to a text file.
''' </summary>
Module MainMod

    ''' <summary>
    ''' Handles a completed die throw for CurrentPlayer; the methods it calls read the thrown face
    ''' from MainFrm.Die.Tag.
    ''' </summary>
    Sub ProcessThisTurn()
        ' Switches off MainFrm.Timer, which PerformClick4ComputerPlayer turns on to schedule a
        ' computer throw; the second assignment after DoEvents keeps it off even if an event
        ' handled during DoEvents enabled it again.
        MainFrm.Timer.Enabled = False
        Application.DoEvents()
        MainFrm.Timer.Enabled = False

        ' GameStage decides what a throw means: during "Bepalen Volgorde" it only counts toward
        ' the order of play, and during "Running" it moves a pawn; in any other stage, such as
        ' "Idle", nothing happens.
        Select Case GameStage
            Case "Bepalen Volgorde"
                BepalenVolgorde()
            Case "Running"
                PerformMove()

                ' Cleared only once PerformMove has returned, so the flag stays set for the whole
                ' move including all its animations.
                DiceClickBeingProcessed = False

                ' Die.Tag holds the face just thrown. A 6 leaves CurrentPlayer unchanged, so the
                ' same player throws again, unless that move took the player to the podium.
                If MainFrm.Die.Tag = 6 AndAlso Not PlayerSequence(CurrentPlayer).HasFinished Then
                    Log(PlayerSequence(CurrentPlayer).myAlias & " threw 6 and plays again.")
                    ' Waiting4Dice must be True before PerformClick4ComputerPlayer runs, since
                    ' that method starts the timer only when the flag is set.
                    Waiting4Dice = True
                    Select Case PlayerSequence(CurrentPlayer).MyTypeOfPlayer
                        Case HumanOpponent
                            Info(PlayerSequence(CurrentPlayer).myAlias & " cast the die.")
                            Log(PlayerSequence(CurrentPlayer).myAlias & " cast the die.")
                        Case ComputerOpponent
                            Info("Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " casts the die.")
                            Log("Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " casts the die.")
                            PerformClick4ComputerPlayer()
                    End Select
                Else
                    ' Any other face, or a 6 that took the player to the podium, passes the turn
                    ' on; SwapPlayers skips finished players and may end the game instead.
                    SwapPlayers()
                    Waiting4Dice = True
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Advances CurrentPlayer round-robin to the next player who has not finished, wrapping from
    ''' the last index to 0, then prompts that player and, for a computer player, starts its throw
    ''' at once. It does nothing while GameStage is "Idle".
    ''' </summary>
    Sub SwapPlayers()
        If GameStage <> "Idle" Then
            MainFrm.pb_cast.Image = graphics.pb_cast_active.Image
            If Debugrun Then WriteLog("[SwapPlayers] start")

            Dim PlayerCount As Integer
            ' PlayerCount holds the highest valid index, not the number of players.
            PlayerCount = PlayerSequence.Length - 1

            Dim foundOne As Boolean
            ' Example with four players, CurrentPlayer = 3 and player 0 finished: the index wraps
            ' to 0, is skipped, and the loop stops at 1. The loop ends only by finding an
            ' unfinished player or through the game-over exit below, so when only the current
            ' player is left unfinished it comes round to that same player.
            Do
                CurrentPlayer = CurrentPlayer + 1
                If CurrentPlayer > PlayerCount Then
                    CurrentPlayer = 0
                End If
                'skip over players that have already finised
                If PlayerSequence(CurrentPlayer).HasFinished = False Then
                    'no need to look further
                    Exit Do
                End If

                'check if there is at least one active player left
                foundOne = False
                ' Reached only when the player just stepped onto has finished; scanning every
                ' player stops the loop from cycling forever once all have finished.
                For Each p In PlayerSequence
                    If Not p.HasFinished Then
                        foundOne = True
                        Exit For
                    End If
                Next

                If Not foundOne Then
                    'if not then end the game
                    MsgBox("No more active players in the Game. Game ends.")
                    Log("No more active players in the Game. Game ends.")
                    ' "Idle" makes later SwapPlayers and DoMouseDown calls do nothing, and matches
                    ' no case in ProcessThisTurn.
                    GameStage = "Idle"
                    MainFrm.pb_cast.Image = graphics.pb_cast_inactive.Image
                    LeegStatus()
                    Exit Sub
                End If

            Loop While foundOne

            'show active player pawn
            SetCurrentPlayerPawnImage()

            Select Case PlayerSequence(CurrentPlayer).MyTypeOfPlayer
                Case HumanOpponent
                    Info(PlayerSequence(CurrentPlayer).myAlias & " cast the die.")
                    Log(PlayerSequence(CurrentPlayer).myAlias & " cast the die.")
                Case ComputerOpponent
                    Info("Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " casts the die.")
                    Log("Computer Opponent " & PlayerSequence(CurrentPlayer).myAlias & " casts the die.")
                    ' A computer player's throw is started by calling the cast button's click
                    ' handler directly instead of waiting for a user click.
                    MainFrm.pb_cast_Click(vbNull, Nothing)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Handles one throw of the opening round, in which every player throws once to decide who
    ''' starts. When the last player has thrown, SortPlaySequence reorders the players. A tie for
    ''' the top throw then restarts the round from index 0; otherwise the game moves to "Running"
    ''' and the pawns are placed in their starting boxes in the new order.
    ''' </summary>
    Sub BepalenVolgorde()
        Dim prev As Integer

        ' The throw is stored on the player before CurrentPlayer moves on; in a repeated round it
        ' overwrites the earlier value.
        PlayerSequence(CurrentPlayer).FirstDiceThrow = MainFrm.Die.Tag
        CurrentPlayer = CurrentPlayer + 1
        ' Passing the last index means every player has thrown in this round.
        If CurrentPlayer > PlayerSequence.Length - 1 Then
            SortPlaySequence()
            CurrentPlayer = 0
            ' With three or more players index 1 follows the colour cycle, not the throw, so any
            ' later player with the leader's throw is a tie at the top.
            prev = Array.FindIndex(PlayerSequence, 1, Function(p) p.FirstDiceThrow = PlayerSequence(0).FirstDiceThrow)
            ' FindIndex returns -1 when no other player matched the leader, so any positive index
            ' is a tie; for example, throws of 6, 6 and 3 give prev = 1 and the round is repeated.
            If prev > 0 Then
                Log(PlayerSequence(0).myAlias & " en " & PlayerSequence(prev).myAlias & " both threw " & PlayerSequence(0).FirstDiceThrow & ".")
                Log("Trying again to determine order of play.")
                ' CurrentPlayer is 0 again, so the repeated round starts with the current leader
                ' and follows the new order.
                SetCurrentPlayerPawnImage()
                If PlayerSequence(CurrentPlayer).MyTypeOfPlayer = ComputerOpponent Then
                    Info("Computerplayer " & PlayerSequence(CurrentPlayer).myAlias & " throws the Die.")
                    ' Both flags are set before PerformClick4ComputerPlayer, which starts the
                    ' timer only when Waiting4Dice is True.
                    DiceClickBeingProcessed = False
                    Waiting4Dice = True
                    PerformClick4ComputerPlayer()
                Else
                    Info(PlayerSequence(CurrentPlayer).myAlias & " throw the Die.")
                    DiceClickBeingProcessed = False
                    Waiting4Dice = True
                End If
            Else
                GameStage = "Running"
                Log("Player " & PlayerSequence(CurrentPlayer).myAlias & " starts the Game.")
                SetCurrentPlayerPawnImage()

                'transfer player pawns
                MainFrm.pb_speler1.Visible = False
                MainFrm.pb_speler2.Visible = False
                MainFrm.pb_speler3.Visible = False
                MainFrm.pb_speler4.Visible = False

                Dim newpic As System.Windows.Forms.PictureBox = Nothing
                Dim oldpic As System.Windows.Forms.PictureBox = Nothing
                Dim pc2 As Integer

                ' Each player gets the starting box matching its position in the play order: index
                ' 0 gets pb_speler1, index 1 gets pb_speler2 and so on. The pawn picture is taken
                ' from the graphics form's control named by MyPicBoxName.
                For pc2 = 0 To PlayerSequence.Length - 1
                    newpic = TryCast(MainFrm.Controls("pb_speler" & pc2 + 1), System.Windows.Forms.PictureBox)
                    oldpic = TryCast(graphics.Controls(PlayerSequence(pc2).MyPicBoxName), System.Windows.Forms.PictureBox)

                    newpic.Image = oldpic.Image
                    newpic.Tag = "pb_speler" & pc2 + 1
                    newpic.Visible = True
                    ' MyBaseLocation becomes the player's identity on the board: every cell the
                    ' pawn occupies gets this name in its Tag, and GetPlayerInxbyTag maps a Tag
                    ' back to the player. Both base and current location start at the box, which
                    ' PerformMove reads as position 0.
                    PlayerSequence(pc2).MyBaseLocation = "pb_speler" & pc2 + 1
                    PlayerSequence(pc2).MyCurrentLocation = "pb_speler" & pc2 + 1

                    MainFrm.ToolTip1.SetToolTip(newpic, PlayerSequence(pc2).myAlias)

                Next
                ' Lets the form repaint the placed pawns before a computer leader's first throw is
                ' scheduled.
                Application.DoEvents()
                If PlayerSequence(CurrentPlayer).MyTypeOfPlayer = ComputerOpponent Then
                    Info("Computerplayer" & PlayerSequence(0).myAlias & " casts the Die.")
                    Waiting4Dice = True
                    PerformClick4ComputerPlayer()
                Else
                    Info(PlayerSequence(0).myAlias & " cast the Die.")
                    Waiting4Dice = True
                End If

            End If

        Else
            ' Not everyone has thrown yet, so the next player is prompted, and a computer player's
            ' throw is started at once.
            Select Case PlayerSequence(CurrentPlayer).MyTypeOfPlayer
                Case HumanOpponent
                    SetCurrentPlayerPawnImage()
                    Info(PlayerSequence(CurrentPlayer).myAlias & " cast the Die.")
                    Waiting4Dice = True
                Case ComputerOpponent
                    SetCurrentPlayerPawnImage()
                    Log("Computer player " & PlayerSequence(CurrentPlayer).myAlias & " throws the Die.")
                    Waiting4Dice = True
                    PerformClick4ComputerPlayer()
            End Select

        End If
        DiceClickBeingProcessed = False
    End Sub

    ''' <summary>
    ''' Moves the pawn standing on c96 to the first empty podium box, where a box counts as taken
    ''' once it is visible: first, then second, then third, and otherwise fourth. It marks the
    ''' current player finished with that EndPosition and logs who is still playing. PerformMove
    ''' calls it after the pawn has been animated onto c96.
    ''' </summary>
    Sub Move2Platform()
        Dim mydestbox As System.Windows.Forms.PictureBox = Nothing
        Dim s As String = ""
        Dim db As System.Windows.Forms.PictureBox
        'deze procedure verplaatst  speler naar Finish.
        db = MainFrm.c96
        ' c96 is emptied for the next pawn; the finished player then owns no cell Tag on the
        ' board, since PerformMove already cleared the cell it left.
        db.Tag = ""

        If Not MainFrm.pb_first.Visible Then
            mydestbox = MainFrm.pb_first
            MoveFromA2B(db, mydestbox) 'verplaats van cel naar finish
            MainFrm.pb_first.Visible = True
            MainFrm.pb_first.BringToFront()
            PlayerSequence(CurrentPlayer).EndPosition = 1
            PlayerSequence(CurrentPlayer).HasFinished = True
            Log(PlayerSequence(CurrentPlayer).myAlias & " reaches first place.")
        ElseIf Not MainFrm.pb_second.Visible Then
            mydestbox = MainFrm.pb_second
            MoveFromA2B(db, mydestbox) 'verplaats van cel naar finish
            MainFrm.pb_second.Visible = True
            MainFrm.pb_second.BringToFront()
            PlayerSequence(CurrentPlayer).EndPosition = 2
            PlayerSequence(CurrentPlayer).HasFinished = True
            Log(PlayerSequence(CurrentPlayer).myAlias & " reaches second place.")
        ElseIf Not MainFrm.pb_third.Visible Then
            mydestbox = MainFrm.pb_third
            MoveFromA2B(db, mydestbox) 'verplaats van cel naar finish
            MainFrm.pb_third.Visible = True
            MainFrm.pb_third.BringToFront()
            PlayerSequence(CurrentPlayer).EndPosition = 3
            PlayerSequence(CurrentPlayer).HasFinished = True
            Log(PlayerSequence(CurrentPlayer).myAlias & " reaches third place.")
        Else
            ' Reached when first, second and third are all visible already.
            mydestbox = MainFrm.pb_fourth
            MoveFromA2B(db, mydestbox) 'verplaats van cel naar finish
            MainFrm.pb_fourth.Visible = True
            MainFrm.pb_fourth.BringToFront()
            PlayerSequence(CurrentPlayer).EndPosition = 4
            PlayerSequence(CurrentPlayer).HasFinished = True
            Log(PlayerSequence(CurrentPlayer).myAlias & " reaches fourth place.")
        End If


        ' Every branch above sets mydestbox, so the tooltip goes on the podium box just filled.
        MainFrm.ToolTip1.SetToolTip(mydestbox, PlayerSequence(CurrentPlayer).myAlias)

        For Each p As PlayerSequenceRecord In PlayerSequence
            If Not p.HasFinished Then
                s = s & p.myAlias & ", "
            End If
        Next
        'show which players are still playing
        If s.Length > 0 Then
            s = Left(s, s.Length - 2)
            Log("Game continues for " & s)
        End If
        Log("------------------")
    End Sub

    ''' <summary>
    ''' Moves the current player's pawn by the face in MainFrm.Die.Tag. The start number comes from
    ''' MyCurrentLocation, and the target is handled in one of four ways: exactly 96 finishes, above
    ''' 96 bounces back from c96, a snake head or ladder foot first shows the pawn there and then
    ''' sends it on, and any other number is a plain move. KnockOffOrLoseTurn resolves an occupied
    ''' target.
    ''' </summary>
    Sub PerformMove()
        Dim sourcebox As System.Windows.Forms.PictureBox
        Dim intDest As Integer
        Dim InxLast As Integer
        Dim fnd As Boolean

        If Debugrun Then WriteLog("[PerformMove] start voor " & PlayerSequence(CurrentPlayer).myAlias)

        ' MyCurrentLocation is a control name on MainFrm: either a starting box "pb_speler" plus
        ' n, or a cell "c" plus n.
        sourcebox = TryCast(MainFrm.Controls(PlayerSequence(CurrentPlayer).MyCurrentLocation), System.Windows.Forms.PictureBox)
        If Debugrun Then
            WriteLog("[PerformMove] Bron = " & sourcebox.Name)
        End If

        Dim pb_oude_positie As System.Windows.Forms.PictureBox
        ' pb_oude_positie keeps the cell the turn started from, while sourcebox is later moved on
        ' to a snake head, ladder foot or c96; KnockOffOrLoseTurn returns the pawn here when it
        ' cannot complete the move.
        pb_oude_positie = sourcebox

        Dim mydestbox As System.Windows.Forms.PictureBox = Nothing
        intDest = -1
        InxLast = -1
        fnd = False
        ' A starting box counts as position 0; otherwise removing "c" from the cell name leaves
        ' its number, which VB converts to Integer, so "c57" gives 57 and a throw of 4 targets 61.
        If InStr(PlayerSequence(CurrentPlayer).MyCurrentLocation, "pb_speler") = 1 Then
            InxLast = 0
        Else
            InxLast = Replace(PlayerSequence(CurrentPlayer).MyCurrentLocation, "c", "")
        End If
        intDest = InxLast + CInt(MainFrm.Die.Tag)
        ' An exact throw onto 96 finishes the game for this player: the pawn is animated onto c96,
        ' holds its Tag briefly, and Move2Platform moves it to the podium and clears c96 again.
        If intDest = 96 Then
            'heeft veld bereikt
            mydestbox = MainFrm.c96
            MoveFromA2B(sourcebox, mydestbox) 'verplaats van cel naar finish
            mydestbox.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
            sourcebox.Tag = ""
            Log(PlayerSequence(CurrentPlayer).myAlias & " reaches the Finish!")
            Move2Platform()
            fnd = True
            Exit Sub
        End If

        ' Overshooting 96 bounces back: the pawn first travels to c96, then counts the surplus
        ' back. Example: on c93 a throw of 5 gives ThrewTooMany = 5 - (96 - 93) = 2, so the target
        ' is c94.
        If intDest > 96 Then
            'Bereik het punt niet
            Dim ThrewTooMany As Integer
            ThrewTooMany = CInt(MainFrm.Die.Tag) - (96 - InxLast)
            mydestbox = MainFrm.c96
            MoveFromA2B(sourcebox, mydestbox) 'verplaats van cel naar finish
            mydestbox.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
            sourcebox.Tag = ""
            Log(PlayerSequence(CurrentPlayer).myAlias & " reached Cell 96 but threw " & ThrewTooMany.ToString & " point(s) to many.")

            ' The pawn now stands on c96, so c96 becomes the source of the count-back move and
            ' carries the player's Tag until KnockOffOrLoseTurn moves the pawn on.
            sourcebox = MainFrm.c96
            sourcebox.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
            mydestbox = TryCast(MainFrm.Controls("c" & (96 - ThrewTooMany).ToString), System.Windows.Forms.PictureBox)
            Log(PlayerSequence(CurrentPlayer).myAlias & " player must count back to Cell " & (96 - ThrewTooMany).ToString)
            ' Called with the default "Normal" action, so in Normal strike mode an occupied target
            ' only costs the turn, which is handled just below.
            KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie) '(Bron, Bestemming, oude positie
            ' A lost turn leaves the pawn and its Tag on c96, so it goes back to the cell the turn
            ' started from, where MyCurrentLocation still points.
            If sourcebox.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation Then
                MoveFromA2B(sourcebox, pb_oude_positie)
                pb_oude_positie.Tag = sourcebox.Tag
                sourcebox.Tag = ""
            End If

            ' A count-back can end on c95, the head of the snake down to c69; for example, a throw
            ' of 3 from c94 overshoots by 1. Because "Down a snake" is passed, a held c69 in
            ' Normal strike mode sends the pawn back to the cell the turn started from.
            If PlayerSequence(CurrentPlayer).MyCurrentLocation = "c95" Then
                sourcebox = MainFrm.c95
                mydestbox = MainFrm.c69
                Log(PlayerSequence(CurrentPlayer).myAlias & " moves landed on the head of a Snake!")
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                sourcebox.Tag = ""
            End If

            fnd = True
            Exit Sub
        End If

        'hoofd slangen
        Select Case intDest
            ' Snake heads. The pawn is first shown on the head cell, with the start cell's Tag
            ' moved along, and paused for half a second; sourcebox then points at the head so the
            ' slide down starts there. These numbers must match the cases of the next Select,
            ' which give each tail.
            Case 29, 40, 43, 45, 73, 80, 86, 95
                mydestbox = TryCast(MainFrm.Controls("c" & intDest.ToString), System.Windows.Forms.PictureBox)
                Log(PlayerSequence(CurrentPlayer).myAlias & " moves to " & intDest & ", the head of a Snake!")
                MoveFromA2B(sourcebox, mydestbox) 'verplaats van cel naar cel
                mydestbox.Tag = sourcebox.Tag
                sourcebox.Tag = ""
                ' DoEvents paints the pawn on the head before the pause, since Sleep blocks the UI
                ' thread and nothing would be drawn during it.
                Application.DoEvents()
                Threading.Thread.Sleep(500)
                sourcebox = mydestbox

        End Select

        ' Tail for each head; for example, landing on 86 ends on c54. Each case passes "Down a
        ' snake", so if the tail is held in Normal strike mode the pawn goes back to
        ' pb_oude_positie instead of staying on the head.
        Select Case intDest
            Case 29
                'schietslang, onderkomen bij 7
                mydestbox = MainFrm.c7
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
            Case 40
                'schietslang, onderkomen bij 12
                mydestbox = MainFrm.c12
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
            Case 43
                'schietslang, onderkomen bij 3 
                mydestbox = MainFrm.c3
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
            Case 45
                'schietslang, onderkomen bij 1 
                mydestbox = MainFrm.c1
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
            Case 73
                mydestbox = MainFrm.c33
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
            Case 80
                mydestbox = MainFrm.c17
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
            Case 86
                mydestbox = MainFrm.c54
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
            Case 95
                mydestbox = MainFrm.c69
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Down a snake") '(Bron, Bestemming, oude positie
                fnd = True
        End Select

        'Ladders
        If Not fnd Then
            Select Case intDest
                Case 2, 4, 11, 18, 48, 58, 68
                    mydestbox = TryCast(MainFrm.Controls("c" & intDest.ToString), System.Windows.Forms.PictureBox)
                    Log(PlayerSequence(CurrentPlayer).myAlias & " moves to " & intDest & ", the bottom of a Ladder!")
                    MoveFromA2B(sourcebox, mydestbox) 'verplaats van cel naar cel
                    mydestbox.Tag = sourcebox.Tag
                    sourcebox.Tag = ""
                    Application.DoEvents()
                    Threading.Thread.Sleep(500)
                    sourcebox = mydestbox

            End Select

            ' Top for each foot; for example, landing on 18 climbs to c79. "Up a Ladder" makes a
            ' blocked top send the pawn back to pb_oude_positie.
            Select Case intDest
                Case 2
                    mydestbox = MainFrm.c25
                    KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Up a Ladder") '(Bron, Bestemming, oude positie)
                    fnd = True
                Case 4
                    mydestbox = MainFrm.c44
                    KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Up a Ladder") '(Bron, Bestemming, oude positie)
                    fnd = True
                Case 11
                    mydestbox = MainFrm.c59
                    KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Up a Ladder") '(Bron, Bestemming, oude positie)
                    fnd = True
                Case 18
                    mydestbox = MainFrm.c79
                    KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Up a Ladder") '(Bron, Bestemming, oude positie)
                    fnd = True
                Case 48
                    mydestbox = MainFrm.c71
                    KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Up a Ladder") '(Bron, Bestemming, oude positie)
                    fnd = True
                Case 58
                    mydestbox = MainFrm.c84
                    KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Up a Ladder") '(Bron, Bestemming, oude positie)
                    fnd = True
                Case 68
                    mydestbox = MainFrm.c93
                    KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Up a Ladder") '(Bron, Bestemming, oude positie)
                    fnd = True
            End Select

            ' Plain move onto "c" plus intDest. sourcebox is still the start cell, so if the
            ' target is held in Normal strike mode the pawn has not moved and only loses the turn.
            If Not fnd Then
                mydestbox = TryCast(MainFrm.Controls("c" & intDest.ToString), System.Windows.Forms.PictureBox)
                KnockOffOrLoseTurn(sourcebox, mydestbox, pb_oude_positie, "Normal") '(Bron, Bestemming, oude positie)
            End If

        End If 'fnd Then

    End Sub ' PerformMove()

    ''' <summary>
    ''' Completes a move from Bron to Bestemming and resolves any pawn already on Bestemming, found
    ''' through its Tag. The global StrikeAction picks the rule: in Normal mode an occupied target
    ''' blocks the move, and a pawn already shown on a snake head or ladder foot is put back on
    ''' pb_oude_positie. In Aggressive mode the occupant is shot back to its starting box and the
    ''' mover takes the cell, whatever ActionType is. Every completed move passes the Tag, tooltip
    ''' and MyCurrentLocation to the target.
    ''' </summary>
    Sub KnockOffOrLoseTurn(ByRef Bron As System.Windows.Forms.PictureBox, ByRef Bestemming As System.Windows.Forms.PictureBox, ByRef pb_oude_positie As System.Windows.Forms.PictureBox, Optional ActionType As String = "Normal")
        Dim DestinationPlayerInx As Integer

        ' -1 means no player's MyBaseLocation equals Bestemming's Tag, so the cell is treated as
        ' free.
        DestinationPlayerInx = GetPlayerInxbyTag(Bestemming.Tag)

        Select Case StrikeAction
            Case StrikeTypes.Normal
                If DestinationPlayerInx <> -1 Then
                    'destinatie heeft al een opponent
                    Log("Destination cell " & Replace(Bestemming.Name, "c", "") & " held by " & PlayerSequence(DestinationPlayerInx).myAlias)

                    Select Case ActionType
                        ' For a plain move the pawn has not left its start cell yet, so losing the
                        ' turn needs no undo.
                        Case "Normal"
                            Log(PlayerSequence(CurrentPlayer).myAlias & " loses his turn.")
                        Case "Down a snake"
                            Log(PlayerSequence(CurrentPlayer).myAlias & " cannot go down the Snake.")
                            Log(PlayerSequence(CurrentPlayer).myAlias & " returns to old position on cell " & Replace(pb_oude_positie.Name, "c", ""))
                            MoveFromA2B(Bron, pb_oude_positie) 'verplaats van cel naar cel
                            ' The returned pawn reclaims its start cell's Tag, and
                            ' MyCurrentLocation is set back to that cell's name.
                            pb_oude_positie.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
                            Bron.Tag = ""
                            MainFrm.ToolTip1.SetToolTip(Bron, "")
                            MainFrm.ToolTip1.SetToolTip(pb_oude_positie, PlayerSequence(CurrentPlayer).myAlias)
                            PlayerSequence(CurrentPlayer).MyCurrentLocation = pb_oude_positie.Name
                        Case "Up a Ladder"
                            Log(PlayerSequence(CurrentPlayer).myAlias & " cannot go up the Ladder.")
                            Log(PlayerSequence(CurrentPlayer).myAlias & " returns to old position on cell " & Replace(pb_oude_positie.Name, "c", ""))
                            MoveFromA2B(Bron, pb_oude_positie) 'verplaats van cel naar cel
                            pb_oude_positie.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
                            Bron.Tag = ""
                            MainFrm.ToolTip1.SetToolTip(Bron, "")
                            MainFrm.ToolTip1.SetToolTip(pb_oude_positie, PlayerSequence(CurrentPlayer).myAlias)
                            PlayerSequence(CurrentPlayer).MyCurrentLocation = pb_oude_positie.Name
                    End Select

                Else
                    'destinatie is vrij
                    Select Case ActionType
                        Case "Normal"
                            Log(PlayerSequence(CurrentPlayer).myAlias & " moves to cell " & Replace(Bestemming.Name, "c", ""))
                            MoveFromA2B(Bron, Bestemming) 'verplaats van cel naar cel
                            Bestemming.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
                            Bron.Tag = ""
                            MainFrm.ToolTip1.SetToolTip(Bron, "")
                            MainFrm.ToolTip1.SetToolTip(Bestemming, PlayerSequence(CurrentPlayer).myAlias)
                            PlayerSequence(CurrentPlayer).MyCurrentLocation = Bestemming.Name
                        Case "Down a snake"
                            Log(PlayerSequence(CurrentPlayer).myAlias & " goes down the Snake to cell " & Replace(Bestemming.Name, "c", ""))
                            MoveFromA2B(Bron, Bestemming) 'verplaats van cel naar cel
                            Bestemming.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
                            Bron.Tag = ""
                            MainFrm.ToolTip1.SetToolTip(Bron, "")
                            MainFrm.ToolTip1.SetToolTip(Bestemming, PlayerSequence(CurrentPlayer).myAlias)
                            PlayerSequence(CurrentPlayer).MyCurrentLocation = Bestemming.Name
                        Case "Up a Ladder"
                            Log(PlayerSequence(CurrentPlayer).myAlias & " goes up the Ladder to cell " & Replace(Bestemming.Name, "c", ""))
                            MoveFromA2B(Bron, Bestemming) 'verplaats van cel naar cel
                            Bestemming.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
                            Bron.Tag = ""
                            MainFrm.ToolTip1.SetToolTip(Bron, "")
                            MainFrm.ToolTip1.SetToolTip(Bestemming, PlayerSequence(CurrentPlayer).myAlias)
                            PlayerSequence(CurrentPlayer).MyCurrentLocation = Bestemming.Name
                    End Select

                End If
            Case StrikeTypes.Aggressive
                If DestinationPlayerInx <> -1 Then
                    'destinatie heeft al een opponent
                    Log("Destination cell " & Replace(Bestemming.Name, "c", "") & " held by " & PlayerSequence(DestinationPlayerInx).myAlias)
                    Log("Destination cell " & PlayerSequence(DestinationPlayerInx).myAlias & " is knocked off board.")

                    ' Shoot must run before Bestemming.Tag is overwritten: it finds the occupant
                    ' through that Tag and animates the occupant's image home, emptying the cell
                    ' before the mover's image lands on it.
                    Shoot(Bron, Bestemming)
                    MoveFromA2B(Bron, Bestemming) 'verplaats van cel naar cel
                    Bestemming.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
                    Bron.Tag = ""
                    MainFrm.ToolTip1.SetToolTip(Bron, "")
                    MainFrm.ToolTip1.SetToolTip(Bestemming, PlayerSequence(CurrentPlayer).myAlias)
                    PlayerSequence(CurrentPlayer).MyCurrentLocation = Bestemming.Name
                Else
                    'destinatie is vrij
                    MoveFromA2B(Bron, Bestemming) 'verplaats van cel naar cel
                    Bestemming.Tag = PlayerSequence(CurrentPlayer).MyBaseLocation
                    Bron.Tag = ""
                    MainFrm.ToolTip1.SetToolTip(Bron, "")
                    MainFrm.ToolTip1.SetToolTip(Bestemming, PlayerSequence(CurrentPlayer).myAlias)
                    PlayerSequence(CurrentPlayer).MyCurrentLocation = Bestemming.Name
                End If
        End Select

        Log("------------------")

    End Sub
    ''' <summary>
    ''' Returns the alias of the first player, in PlayerSequence order, whose MyBaseLocation equals
    ''' the given cell Tag, or "" when none matches.
    ''' </summary>
    Function GetAliasbyTag(ByRef Kaartje As String) As String
        Dim Antw As String

        Antw = ""

        For Each p As PlayerSequenceRecord In PlayerSequence
            If p.MyBaseLocation = Kaartje Then
                Antw = p.myAlias
                Exit For
            End If
        Next

        Return Antw

    End Function

    ''' <summary>
    ''' Returns the player's index, -1 when there is no match.
    ''' </summary>
    Function GetPlayerInxbyTag(ByRef Kaartje As String) As Integer
        Dim i As Integer
        Dim Antw As Integer

        Antw = -1

        ' Linear scan in play order; once the game is running, BepalenVolgorde has given index n
        ' the box pb_speler n+1, so the base locations are distinct and at most one index matches.
        For i = 0 To PlayerSequence.Length - 1
            If PlayerSequence(i).MyBaseLocation = Kaartje Then
                Antw = i
                Exit For
            End If
        Next

        Return Antw

    End Function

    ''' <summary>
    ''' Mouse handler for a board cell: only in debug runs, only for a right click and only while a
    ''' game is on, it shows the owner's alias, colour and cell name, or reports that the cell is
    ''' empty.
    ''' </summary>
    Sub DoMouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs)
        Dim xp As Integer
        Dim mymsg As String
        Dim db As System.Windows.Forms.PictureBox

        If GameStage <> "Idle" Then
            db = CType(sender, System.Windows.Forms.PictureBox)
            xp = GetPlayerInxbyTag(db.Tag)
            mymsg = "Cell " & db.Name & vbCrLf
            If e.Button = Windows.Forms.MouseButtons.Right And Debugrun = True Then
                ' Owner details are read only when xp is a valid index, since PlayerSequence(-1)
                ' would throw.
                If xp <> -1 Then
                    mymsg = mymsg & "Owner    :" & GetAliasbyTag(db.Tag) & vbCrLf
                    mymsg = mymsg & "Color    :" & PlayerSequence(xp).MyColor & vbCrLf
                    mymsg = mymsg & "Location :" & db.Name & vbCrLf
                    MsgBox(mymsg, vbInformation + vbOKOnly, "Cell Info:")
                Else
                    MsgBox("No Player present on cell " & db.Name)
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Schedules a computer throw by showing the die image and enabling MainFrm.Timer, which
    ''' ProcessThisTurn switches off first thing. Nothing happens unless Waiting4Dice is already
    ''' True, which is why callers set that flag first.
    ''' </summary>
    Sub PerformClick4ComputerPlayer()
        If Waiting4Dice Then
            MainFrm.Die.Image = graphics.Die.Image
            MainFrm.Timer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Animates a bullet from Bron toward Bestemming, then moves the pawn found on Bestemming, by
    ''' its Tag, back to that player's MyBaseLocation box and empties Bestemming's Tag. It only
    ''' moves the victim; KnockOffOrLoseTurn moves the attacker afterwards. Any exception is
    ''' swallowed and logged only in debug runs.
    ''' </summary>
    Sub Shoot(ByVal Bron As System.Windows.Forms.PictureBox, ByVal Bestemming As System.Windows.Forms.PictureBox)
        If Debugrun Then WriteLog("[Shoot] top Bron=" & Bron.Name & " en dest=" & Bestemming.Name)
        Try
            Dim xcoord As Single, ycoord As Single, slp As Single
            Dim addfact As Long
            Dim SleepMs As Integer
            Dim x1 As Long, y1 As Long, x2 As Long, y2 As Long

            SleepMs = 18

            ' The +20 offsets start and aim the bullet inside the pawn boxes rather than at their
            ' top-left corners; using the same offset at both ends leaves the slope unchanged.
            xcoord = Bron.Location.X + 20
            ycoord = Bron.Location.Y + 20
            MainFrm.pb_bullet.Location = New Point(xcoord, ycoord)
            MainFrm.pb_bullet.Visible = True
            MainFrm.pb_bullet.BringToFront()

            x1 = MainFrm.pb_bullet.Location.X
            y1 = MainFrm.pb_bullet.Location.Y

            x2 = Bestemming.Location.X + 20
            y2 = Bestemming.Location.Y + 20

            ' Same row: the bullet steps 8 pixels along x with an 18 ms pause per frame. The For
            ' loop stops at the last step not past x2, so Left is snapped to the target
            ' afterwards.
            If y1 = y2 Then
                'kogel vliegt in lijn
                slp = 1
                If x2 > x1 Then
                    addfact = +8
                Else
                    addfact = -8
                End If

                ycoord = y1
                For xcoord = x1 To x2 Step addfact * slp
                    MainFrm.pb_bullet.Location = New Point(xcoord, ycoord)
                    Application.DoEvents()
                    Threading.Thread.Sleep(SleepMs)
                Next
                MainFrm.pb_bullet.Left = Bestemming.Left

            Else
                'kogel vliegt diagonaal enz
                If y2 > y1 Then
                    addfact = +8
                Else
                    addfact = -8
                End If

                slp = CSng((x2 - x1) / Math.Abs(y1 - y2))
                xcoord = x1
                For ycoord = y1 To y2 Step addfact
                    xcoord = xcoord + (slp * Math.Abs(addfact))
                    MainFrm.pb_bullet.Location = New Point(xcoord, ycoord)
                    Application.DoEvents()
                    Threading.Thread.Sleep(SleepMs)
                Next
                MainFrm.pb_bullet.Left = Bestemming.Left
                MainFrm.pb_bullet.Top = Bestemming.Top
            End If
            ' The bullet is hidden as soon as it reaches the target; it plays no part beyond the
            ' animation.
            MainFrm.pb_bullet.Visible = False

            'now move directly from bestemming to the base
            Dim sourcebox As System.Windows.Forms.PictureBox = Bestemming
            Dim destbox As System.Windows.Forms.PictureBox
            Dim DestinationPlayerInx As Integer

            ' Bestemming.Tag still holds the victim's base location here. If no player matches,
            ' PlayerSequence(-1) throws and the Catch below swallows it, so nobody is moved.
            DestinationPlayerInx = GetPlayerInxbyTag(Bestemming.Tag) 'bestemming is huidige locatie tegenstander

            destbox = TryCast(MainFrm.Controls(PlayerSequence(DestinationPlayerInx).MyBaseLocation), System.Windows.Forms.PictureBox)

            MoveFromA2B(sourcebox, destbox) 'verplaats van cel naar cel
            ' Only the victim's old cell is cleared; its MyCurrentLocation now names its starting
            ' box, so its next PerformMove counts from position 0.
            sourcebox.Tag = ""
            MainFrm.ToolTip1.SetToolTip(sourcebox, "")
            MainFrm.ToolTip1.SetToolTip(destbox, PlayerSequence(DestinationPlayerInx).myAlias)
            PlayerSequence(DestinationPlayerInx).MyCurrentLocation = destbox.Name

            Application.DoEvents()
            If Debugrun Then WriteLog("[Shoot] end")

        Catch ex As Exception
            If Debugrun Then WriteLog("[Shoot] error ignored:" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Orders PlayerSequence for play after the opening round. A comb sort puts the highest
    ''' FirstDiceThrow first: the gap shrinks by 1.3 down to 1, and passes repeat at gap 1 until
    ''' none swaps. With three or more players, the rest are then reordered to follow the fixed
    ''' colour cycle Blue, Green, Red, Yellow, starting after the leader's colour, whatever they
    ''' threw.
    ''' </summary>
    Sub SortPlaySequence()
        Dim gap As Long = PlayerSequence.Length - 1
        Dim switch As Boolean
        Dim temp As PlayerSequenceRecord
        Dim i, j As Long

        Do

            ' Example with four players: the gap goes 3, then Int(2.31) = 2, then 1; with two
            ' players Int(0.77) = 0 is raised to 1. The gap shrinks before the first pass, so the
            ' starting value Length - 1 is never used as a gap.
            gap = Int(gap / 1.3)
            If gap < 1 Then
                gap = 1
            End If
            switch = False
            For i = 0 To PlayerSequence.Length - 1 - gap
                j = i + gap
                ' Swapping on < gives descending throws; equal throws are never swapped, and
                ' BepalenVolgorde then checks for a tie at the top.
                If PlayerSequence(i).FirstDiceThrow < PlayerSequence(j).FirstDiceThrow Then
                    temp = PlayerSequence(i)
                    PlayerSequence(i) = PlayerSequence(j)
                    PlayerSequence(j) = temp
                    switch = True
                End If
            Next
        Loop While (switch = True) Or (gap <> 1)

        'now in PlaySequence() are the players in correct sequence of playing
        'based on their dicethrow.
        'now determine the ranking on throwing die in case an overtake might occur
        'high end of list members should maintain their position in the PlaySequence
        'lower end members might get a chance to overtake
        PlayerSequence(0).NextInLinePosition = 0 'highest throw
        ' Each other colour gets its distance from the leader around the cycle Blue, Green, Red,
        ' Yellow and back to Blue. Example: Yellow leads with 6, Green threw 4 and Blue 3; Blue
        ' gets 1 and Green 2, so the order becomes Yellow, Blue, Green. With two players this step
        ' is skipped and the order stays by throw.
        If PlayerSequence.Length >= 3 Then
            Select Case PlayerSequence(0).MyColor
                Case "Blue" 'first has a blue pawn
                    For i = 1 To PlayerSequence.Length - 1
                        Select Case PlayerSequence(i).MyColor
                            Case "Green"
                                PlayerSequence(i).NextInLinePosition = 1
                            Case "Red"
                                PlayerSequence(i).NextInLinePosition = 2
                            Case "Yellow"
                                PlayerSequence(i).NextInLinePosition = 3
                        End Select
                    Next
                Case "Green" 'first has a green pawn
                    For i = 1 To PlayerSequence.Length - 1
                        Select Case PlayerSequence(i).MyColor
                            Case "Red"
                                PlayerSequence(i).NextInLinePosition = 1
                            Case "Yellow"
                                PlayerSequence(i).NextInLinePosition = 2
                            Case "Blue"
                                PlayerSequence(i).NextInLinePosition = 3
                        End Select
                    Next
                Case "Red" 'first has a red pawn
                    For i = 1 To PlayerSequence.Length - 1
                        Select Case PlayerSequence(i).MyColor
                            Case "Yellow"
                                PlayerSequence(i).NextInLinePosition = 1
                            Case "Blue"
                                PlayerSequence(i).NextInLinePosition = 2
                            Case "Green"
                                PlayerSequence(i).NextInLinePosition = 3
                        End Select
                    Next
                Case "Yellow" 'first has a yellow pawn
                    For i = 1 To PlayerSequence.Length - 1
                        Select Case PlayerSequence(i).MyColor
                            Case "Blue"
                                PlayerSequence(i).NextInLinePosition = 1
                            Case "Green"
                                PlayerSequence(i).NextInLinePosition = 2
                            Case "Red"
                                PlayerSequence(i).NextInLinePosition = 3
                        End Select
                    Next
            End Select

            ' Same comb sort, ascending on NextInLinePosition; the leader's 0 is lower than the 1
            ' to 3 given to the listed colours, so the leader stays at index 0.
            gap = PlayerSequence.Length - 1
            Do

                gap = Int(gap / 1.3)
                If gap < 1 Then
                    gap = 1
                End If
                switch = False
                For i = 0 To PlayerSequence.Length - 1 - gap
                    j = i + gap
                    If PlayerSequence(i).NextInLinePosition > PlayerSequence(j).NextInLinePosition Then
                        temp = PlayerSequence(i)
                        PlayerSequence(i) = PlayerSequence(j)
                        PlayerSequence(j) = temp
                        switch = True
                    End If
                Next
            Loop While (switch = True) Or (gap <> 1)

        End If
    End Sub

    ''' <summary>
    ''' Shows the current player's colour in the pb_pawn indicator; a colour not listed leaves the
    ''' previous image. When Blink is True, tm_blink is enabled as well.
    ''' </summary>
    Sub SetCurrentPlayerPawnImage()
        Select Case PlayerSequence(CurrentPlayer).MyColor
            Case "Blue"
                MainFrm.pb_pawn.Image = graphics.blue_54.Image
            Case "Red"
                MainFrm.pb_pawn.Image = graphics.red_54.Image
            Case "Green"
                MainFrm.pb_pawn.Image = graphics.green_54.Image
            Case "Yellow"
                MainFrm.pb_pawn.Image = graphics.yellow_54.Image
        End Select
        If Blink Then
            MainFrm.tm_blink.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Animates a pawn image from Bron to Bestemming using MainFrm.pb_temp as a moving copy: the
    ''' image is copied to pb_temp, removed from Bron, slid across in steps and finally placed on
    ''' Bestemming. Only images move; callers keep Tag, tooltips and MyCurrentLocation in step.
    ''' Because of Sleep and DoEvents, each call blocks until the animation ends.
    ''' </summary>
    Sub MoveFromA2B(ByRef Bron As System.Windows.Forms.PictureBox, ByRef Bestemming As System.Windows.Forms.PictureBox)
        'Routine that moves piece Bron tot plek Bestemming.
        Try

            Dim xcoord As Single, ycoord As Single, slp As Single
            Dim addfact As Long
            Dim SleepMs As Integer
            Dim DiagonalSleepMs As Integer
            Dim x1 As Long, y1 As Long, x2 As Long, y2 As Long

            MainFrm.pb_temp.Image = Bron.Image
            ' pb_temp is parented to the form itself, so it floats over the board and shares the
            ' coordinate space of the cells found through MainFrm.Controls.
            MainFrm.pb_temp.Parent = MainFrm
            MainFrm.pb_temp.Location = Bron.Location
            Application.DoEvents()
            MainFrm.pb_temp.Visible = True
            SleepMs = 10
            DiagonalSleepMs = 50
            MainFrm.pb_temp.BringToFront()
            ' The source loses its image before the slide starts, so while travelling the pawn is
            ' seen only on pb_temp.
            Bron.Image = Nothing
            x1 = MainFrm.pb_temp.Location.X
            y1 = MainFrm.pb_temp.Location.Y
            x2 = Bestemming.Location.X
            y2 = Bestemming.Location.Y
            ' Same row: 4 pixels per frame every 10 ms; for example, 100 to 160 takes 16 frames. A
            ' distance that is not a multiple of 4 stops short and is snapped by setting Left.
            If y1 = y2 Then
                'move is in a straight horizontal line
                slp = 1
                If x2 > x1 Then
                    addfact = +4
                Else
                    addfact = -4
                End If
                ycoord = y1

                For xcoord = x1 To x2 Step addfact * slp
                    MainFrm.pb_temp.Location = New Point(xcoord, ycoord)
                    Application.DoEvents()
                    Threading.Thread.Sleep(SleepMs)
                    MainFrm.pb_temp.BringToFront()
                Next
                MainFrm.pb_temp.Left = Bestemming.Left
            Else
                'move is not in a straight line
                If y2 > y1 Then
                    addfact = +10
                Else
                    addfact = -10
                End If
                slp = CSng((x2 - x1) / Math.Abs(y1 - y2))
                xcoord = x1
                For ycoord = y1 To y2 Step addfact
                    xcoord = xcoord + (slp * Math.Abs(addfact))
                    MainFrm.pb_temp.Location = New Point(xcoord, ycoord)
                    Application.DoEvents()
                    Threading.Thread.Sleep(DiagonalSleepMs)
                    MainFrm.pb_temp.BringToFront()
                Next
                MainFrm.pb_temp.Left = Bestemming.Left
                MainFrm.pb_temp.Top = Bestemming.Top
            End If
            MainFrm.pb_temp.BringToFront()
            Bestemming.BringToFront()
            ' The image lands on Bestemming only now, after the slide; pb_temp is then hidden and
            ' parked at (0, 0) for the next call.
            Bestemming.Image = MainFrm.pb_temp.Image
            MainFrm.pb_temp.Visible = False
            MainFrm.pb_temp.Location = New Point(0, 0)
        Catch ex As Exception
            If Debugrun Then WriteLog("------ERROR DUMP------")
            If Debugrun Then WriteLog("[MoveFromA2B] Error")
            If Debugrun Then WriteLog(GetErrorLineNumber(ex))
            If Debugrun Then WriteLog(ex.Message)
            If Debugrun Then WriteLog(ex.StackTrace)
            If Debugrun Then WriteLog("----------------------")
            ' On failure the move is abandoned with a message box; in debug runs the error, its
            ' line number and its stack trace are written to the log file first.
            MsgBox("[MoveFromA2B] Error: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Shows a prompt both in txt_info and in the "status" item of lbl_status, and gives focus to
    ''' the cast button.
    ''' </summary>
    Sub Info(ByVal Tekst As String)
        MainFrm.txt_info.Text = Tekst
        MainFrm.pb_cast.Select()
        MainFrm.lbl_status.Items("status").Text = Tekst
    End Sub

    ''' <summary>
    ''' DoEvents lets the cleared status repaint before the caller continues with blocking work such
    ''' as the animations.
    ''' </summary>
    Sub LeegStatus()
        MainFrm.lbl_status.Items("status").Text = ""
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Sets the status item to a message and repaints it at once through DoEvents.
    ''' </summary>
    Sub MeldStatus(ByVal Bericht As String)
        MainFrm.lbl_status.Items("status").Text = Bericht
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Inserting at index 0 keeps the newest entry at the top of lst_log.
    ''' </summary>
    Sub Log(ByVal Txt As String)
        MainFrm.lst_log.Items.Insert(0, Txt)
    End Sub

    ''' <summary>
    ''' Appends one CRLF-terminated line to DebugLogFile, creating LogDir first if it does not
    ''' exist. The file is opened and closed on every call, so each line is on disk when the call
    ''' returns; every call in this module is guarded by Debugrun.
    ''' </summary>
    Sub WriteLog(ByVal Msg As String)
        'incidentele tekst persit wegschrijven naar logfile ten behoeve van debugging
        'het logfile wordt geopend, beschreven en gesloten
        If Not System.IO.Directory.Exists(LogDir) Then
            System.IO.Directory.CreateDirectory(LogDir)
        End If
        Using sw As System.IO.StreamWriter = System.IO.File.AppendText(DebugLogFile)
            sw.Write(Msg & vbCr & vbLf)
            sw.Flush()
        End Using
    End Sub

    ''' <summary>
    ''' Returns the source line of the first frame of the exception's stack trace, where it was
    ''' thrown; without debug symbols the line number comes out as 0.
    ''' </summary>
    Public Function GetErrorLineNumber(ByRef ex As Exception) As String
        Dim stackTrace As New System.Diagnostics.StackTrace(ex, True)
        Return "Error at Line: " & stackTrace.GetFrame(0).GetFileLineNumber().ToString
    End Function

    ''' <summary>
    ''' Returns Txt2 when Txt is Nothing or empty, otherwise Txt. Or evaluates both tests, which
    ''' does not throw on Nothing because VB compares Nothing as equal to "".
    ''' </summary>
    Public Function NVL(ByRef Txt As String, ByRef Txt2 As String) As String
        If Txt Is Nothing Or Txt = "" Then
            Return Txt2
        End If
        Return Txt
    End Function
End Module
