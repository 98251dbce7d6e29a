Imports System

Module Init
    ''' <summary>
    ''' One player's entry in PlayerSequence: throw order, base and current locations, colour,
    ''' picture box, alias, player type and finishing state.
    ''' </summary>
    Structure PlayerSequenceRecord
        Dim FirstDiceThrow As Integer
        Dim NextInLinePosition As Integer
        Dim MyBaseLocation As String
        Dim MyCurrentLocation As String
        Dim MyColor As String
        Dim MyPicBoxName As String
        Dim myAlias As String
        Dim MyTypeOfPlayer As String
        Dim HasFinished As Boolean
        Dim EndPosition As Integer
    End Structure

    ''' <summary>
    ''' Stays Nothing until it is sized; ResetGame leaves it, CurrentPlayer and GameStage untouched.
    ''' </summary>
    Public PlayerSequence As PlayerSequenceRecord()
    Public Const HumanOpponent As String = "Human"
    Public Const ComputerOpponent As String = "Computer"

    Public Blinking As Integer = 0
    Public Blink As Boolean = False
    Public AantalSpelers As Integer = 0
    Public GameStage As String = "Idle"
    Public Debugrun As Boolean = False
    Public LogDir As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "log")
    ''' <summary>
    ''' Built once, when the module is first used, so a run writes to a single file named with a
    ''' year-to-second stamp.
    ''' </summary>
    Public DebugLogFile As String = IO.Path.Combine(LogDir,
                       "Debugrun_" & Now.ToString("yyyyMMddHHmmss") & ".log")
    Public CurrentPlayer As Integer = 0
    Public CancelWasPressed As Boolean = False
    Public Waiting4Selection As Boolean = False
    Public Waiting4Dice As Boolean = False
    Public DiceClickBeingProcessed As Boolean = False
    Public StrikeAction As Integer = 0
    Public Enum StrikeTypes
        Normal = 0
        Aggressive = 1
    End Enum
    Public AllPlayersFinisished As Boolean = False

    Public Sub ResetGame()
        AllPlayersFinisished = False
        DiceClickBeingProcessed = False
        'clear all custom display boxes
        For CustomBox As Integer = 1 To 96
            ' Expects controls c1 to c96 to exist as PictureBoxes; a missing one makes TryCast
            ' give Nothing, and this line then throws outside any Try.
            TryCast(MainFrm.Controls("c" & CustomBox.ToString), System.Windows.Forms.PictureBox).Image = Nothing
            ' The Tag names the pawn that stood there; cleared so every cell is free in the new game.
            MainFrm.Controls("c" & CustomBox.ToString).Tag = ""
        Next
        'place crown control back to start position
        Try
            MainFrm.pb_crown.Visible = False
            ' The crown may sit inside another control, so the form is made its parent first,
            ' which makes the point below form-relative. Errors in this block are ignored.
            MainFrm.pb_crown.Parent = MainFrm
            MainFrm.pb_crown.Location = New Point(100, 100)
        Catch ex As Exception

        End Try

        'hide player finishing place boxes
        MainFrm.pb_first.Visible = False
        MainFrm.pb_second.Visible = False
        MainFrm.pb_third.Visible = False
        MainFrm.pb_fourth.Visible = False

        'Enable diceclick
        MainFrm.pb_cast.Enabled = True
        ' Turns the dice back on and shows its active image, so the first throw can be made.
        MainFrm.pb_cast.Image = graphics.pb_cast_active.Image
    End Sub
End Module
