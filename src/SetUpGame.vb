''' <summary>
''' Collects the players, their aliases and types, and the strike rule, then stores them in shared
''' state on Init and places their pieces on MainFrm. On load, the earlier choices are restored from
''' Init.PlayerSequence when that array exists. OK rebuilds the array in the fixed order Blue, Red,
''' Green, Yellow, and gives base slots pb_speler1 upward in that same order. Cancel reloads
''' StrikeAction from the saved settings and closes the form, so the strike setting changes only
''' when OK succeeds.
''' </summary>
Public Class SetUpGame
    Private Sub btn_cancel_Click(sender As System.Object, e As System.EventArgs) Handles btn_cancel.Click
        ' The flag is set before Close, so it is already in place when the closing of the form
        ' runs.
        Init.CancelWasPressed = True
        ' The setting is stored as "0" or "1" by btn_ok_Click, so CInt turns it back into the
        ' strike value. A non-numeric stored string would make CInt throw.
        Init.StrikeAction = CInt(My.Settings.StrikeAction)
        ' Blink is written as "1" or "0", the same string form used for StrikeAction.
        If Init.Blink Then
            My.Settings.Blink = "1"
        Else
            My.Settings.Blink = "0"
        End If
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub SetUpGame_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A non-Nothing sequence means Start Game was confirmed before, so the earlier choices are
        ' shown again over the Human default. Otherwise every colour defaults to Human.
        If Not IsNothing(Init.PlayerSequence) Then
            ' Every combo is first reset to index 0. VulWaardenIn then overrides only the colours
            ' found in the saved sequence, so a colour missing from it stays at index 0.
            cmb_blue.SelectedIndex = 0
            cmb_green.SelectedIndex = 0
            cmb_red.SelectedIndex = 0
            cmb_yellow.SelectedIndex = 0
            VulWaardenIn()
            ' StrikeTypes.Normal selects the lose-turn option. Every other value, such as
            ' Aggressive, selects hit-opponent.
            Select Case Init.StrikeAction
                Case StrikeTypes.Normal
                    rb_loose_turn.Checked = True
                Case Else
                    rb_hit_opponent.Checked = True
            End Select
        Else
            cmb_blue.SelectedIndex = 0
            cmb_green.SelectedIndex = 0
            cmb_red.SelectedIndex = 0
            cmb_yellow.SelectedIndex = 0
            Select Case Init.StrikeAction
                Case StrikeTypes.Normal
                    rb_loose_turn.Checked = True
                Case Else
                    rb_hit_opponent.Checked = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' A record's type gives combo index 0 when it equals HumanOpponent and 1 otherwise. A colour
    ''' string other than the four listed is ignored. Checkboxes of colours absent from the sequence
    ''' are left as they are.
    ''' </summary>
    Private Sub VulWaardenIn()
        Dim rec As Init.PlayerSequenceRecord
        For Each rec In Init.PlayerSequence
            Select Case rec.MyColor
                Case "Blue"
                    chk_blue.Checked = True
                    If rec.MyTypeOfPlayer = HumanOpponent Then cmb_blue.SelectedIndex = 0 Else cmb_blue.SelectedIndex = 1
                    txt_alias_blue.Text = rec.myAlias
                Case "Red"
                    chk_red.Checked = True
                    If rec.MyTypeOfPlayer = HumanOpponent Then cmb_red.SelectedIndex = 0 Else cmb_red.SelectedIndex = 1
                    txt_alias_red.Text = rec.myAlias
                Case "Green"
                    chk_green.Checked = True
                    If rec.MyTypeOfPlayer = HumanOpponent Then cmb_green.SelectedIndex = 0 Else cmb_green.SelectedIndex = 1
                    txt_alias_green.Text = rec.myAlias
                Case "Yellow"
                    chk_yellow.Checked = True
                    If rec.MyTypeOfPlayer = HumanOpponent Then cmb_yellow.SelectedIndex = 0 Else cmb_yellow.SelectedIndex = 1
                    txt_alias_yellow.Text = rec.myAlias
            End Select
        Next
    End Sub
    ''' <summary>
    ''' The result is between 0 and 4, one for each ticked colour checkbox.
    ''' </summary>
    Private Function CountPlayers() As Integer
        CountPlayers = 0
        If chk_blue.Checked Then CountPlayers += 1
        If chk_green.Checked Then CountPlayers += 1
        If chk_red.Checked Then CountPlayers += 1
        If chk_yellow.Checked Then CountPlayers += 1
    End Function
    Private Sub btn_ok_Click(sender As System.Object, e As System.EventArgs) Handles btn_ok.Click
        Init.AantalSpelers = CountPlayers()
        ' A count of 0 or 1 leaves the form open with nothing changed. The MsgBox result is not
        ' read, so its OK and Cancel buttons both just return.
        If Init.AantalSpelers = 0 Then
            MsgBox("No participants in the Game!", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Game says:")
            Exit Sub
        End If
        If Init.AantalSpelers = 1 Then
            MsgBox("There must be at least two participants in the Game", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Game says:")
            Exit Sub
        End If
        'if a game was already played earlier then reset the playersequence
        If Not (IsNothing(Init.PlayerSequence)) Then
            Init.PlayerSequence = Nothing
        End If
        ' The array holds exactly one slot per ticked colour. For example, with Blue and Green
        ' ticked it has size 2, with Blue at index 0 and Green at index 1.
        ReDim Init.PlayerSequence(Init.AantalSpelers - 1)
        ' Starting at -1 makes the first increment land on index 0.
        Dim c As Integer = -1
        ' The base slot follows the participation order, not the colour. With only Red and Yellow
        ' ticked, Red gets pb_speler1 and Yellow gets pb_speler2.
        Dim BasePosition As Integer = 0
        Dim picCon As PictureBox = Nothing
        If chk_blue.Checked Then
            c += 1 'array-index within playersequence
            Init.PlayerSequence(c).MyColor = "Blue"
            Init.PlayerSequence(c).MyPicBoxName = "blue_54"
            Init.PlayerSequence(c).myAlias = NVL(txt_alias_blue.Text, "Blue")
            ' The combo's display text is stored as the type, and VulWaardenIn later compares it
            ' with HumanOpponent.
            Init.PlayerSequence(c).MyTypeOfPlayer = cmb_blue.Text
            Init.PlayerSequence(c).HasFinished = False
            Init.PlayerSequence(c).EndPosition = 0
            BasePosition += 1
            ' MainFrm must contain PictureBoxes named pb_speler1 up to pb_speler4. If it does not,
            ' TryCast returns Nothing and the Image assignment below throws.
            picCon = TryCast(MainFrm.Controls("pb_speler" & BasePosition.ToString), PictureBox)
            ' The current and base locations start equal, so every piece begins on its own base
            ' slot.
            Init.PlayerSequence(c).MyCurrentLocation = "pb_speler" & BasePosition.ToString
            Init.PlayerSequence(c).MyBaseLocation = "pb_speler" & BasePosition.ToString
            picCon.Image = graphics.blue_54.Image
            MainFrm.ToolTip1.SetToolTip(picCon, Init.PlayerSequence(c).myAlias)
            picCon.Visible = True
        End If
        If chk_red.Checked Then
            c += 1
            Init.PlayerSequence(c).MyColor = "Red"
            Init.PlayerSequence(c).MyPicBoxName = "red_54"
            Init.PlayerSequence(c).myAlias = NVL(txt_alias_red.Text, "Red")
            Init.PlayerSequence(c).MyTypeOfPlayer = cmb_red.Text
            Init.PlayerSequence(c).HasFinished = False
            Init.PlayerSequence(c).EndPosition = 0
            BasePosition += 1
            picCon = TryCast(MainFrm.Controls("pb_speler" & BasePosition.ToString), PictureBox)
            Init.PlayerSequence(c).MyCurrentLocation = "pb_speler" & BasePosition.ToString
            Init.PlayerSequence(c).MyBaseLocation = "pb_speler" & BasePosition.ToString
            picCon.Image = graphics.red_54.Image
            MainFrm.ToolTip1.SetToolTip(picCon, Init.PlayerSequence(c).myAlias)
            picCon.Visible = True
        End If
        If chk_green.Checked Then
            c += 1
            Init.PlayerSequence(c).MyColor = "Green"
            Init.PlayerSequence(c).MyPicBoxName = "green_54"
            Init.PlayerSequence(c).myAlias = NVL(txt_alias_green.Text, "Green")
            Init.PlayerSequence(c).MyTypeOfPlayer = cmb_green.Text
            Init.PlayerSequence(c).HasFinished = False
            Init.PlayerSequence(c).EndPosition = 0
            BasePosition += 1
            picCon = TryCast(MainFrm.Controls("pb_speler" & BasePosition.ToString), PictureBox)
            Init.PlayerSequence(c).MyCurrentLocation = "pb_speler" & BasePosition.ToString
            Init.PlayerSequence(c).MyBaseLocation = "pb_speler" & BasePosition.ToString
            picCon.Image = graphics.green_54.Image
            MainFrm.ToolTip1.SetToolTip(picCon, Init.PlayerSequence(c).myAlias)
            picCon.Visible = True
        End If
        If chk_yellow.Checked Then
            c += 1
            Init.PlayerSequence(c).MyColor = "Yellow"
            Init.PlayerSequence(c).MyPicBoxName = "yellow_54"
            Init.PlayerSequence(c).myAlias = NVL(txt_alias_yellow.Text, "Yellow")
            Init.PlayerSequence(c).MyTypeOfPlayer = cmb_yellow.Text
            Init.PlayerSequence(c).HasFinished = False
            Init.PlayerSequence(c).EndPosition = 0
            BasePosition += 1
            picCon = TryCast(MainFrm.Controls("pb_speler" & BasePosition.ToString), PictureBox)
            Init.PlayerSequence(c).MyCurrentLocation = "pb_speler" & BasePosition.ToString
            Init.PlayerSequence(c).MyBaseLocation = "pb_speler" & BasePosition.ToString
            picCon.Image = graphics.yellow_54.Image
            MainFrm.ToolTip1.SetToolTip(picCon, Init.PlayerSequence(c).myAlias)
            picCon.Visible = True
        End If
        ' The strike rule is both applied to Init and saved as "0" for Normal or "1" for
        ' Aggressive. Cancel reads that saved string back.
        If rb_loose_turn.Checked = True Then
            Init.StrikeAction = StrikeTypes.Normal
            My.Settings.StrikeAction = "0"

        Else
            Init.StrikeAction = StrikeTypes.Aggressive
            My.Settings.StrikeAction = "1"
        End If
        My.Settings.Save()
        ' Index 0 is the first ticked colour in the order Blue, Red, Green, Yellow, so that colour
        ' moves first.
        Init.CurrentPlayer = 0
        ' Setting DialogResult ends ShowDialog but keeps the form and its control values alive,
        ' while Cancel closes it instead.
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
