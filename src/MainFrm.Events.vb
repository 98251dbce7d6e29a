' Handles the main form's events: loading settings at start-up, rolling the die on a timer tick,
' passing mouse presses on the playing field and player pictures to DoMouseDown, blinking a pawn,
' opening help, and asking before the form closes. These handlers share form-level state with the
' rest of the partial class: GameStage, Waiting4Dice, Waiting4Selection, CurrentPlayer,
' PlayerSequence and Blinking. A die roll goes ahead only while Waiting4Dice is set. The roll
' clears that flag before it hands control to ProcessThisTurn. Blinking is one counter used by
' both tm_blink and Tm_settings, so if both timers ran at once they would advance the same count.
Partial Public Class MainFrm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Puts the active image back on pb_cast when the pointer leaves it, but only while the game is
	''' not Idle and no selection is pending; in every other case the image stays as it is.
	''' </summary>
	Private Sub pb_cast_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pb_cast.MouseLeave
		If GameStage <> "Idle" AndAlso Not Waiting4Selection Then

			pb_cast.Image = graphics.pb_cast_active.Image
		End If

	End Sub

	''' <summary>
	''' Runs once when the form loads. FormisLoading is set at the top and reset only at the very
	''' end, so other code can see that the form is still being set up while these settings are
	''' read.
	''' </summary>
	Private Sub MainFrm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		KeyPreview = True		'Form will receive Keypresses
		FormisLoading = True    'Forminit in progress 

		' Only the file name is built here; nothing is written. The timestamp goes down to the
		' second, so runs started in different seconds get different files inside LogDir.
		DebugLogFile = IO.Path.Combine(LogDir, "Debugrun_" & Now.ToString("yyyyMMddHHmmss") & ".log")

		' The stored setting goes through MainMod.NVL with "0" as its second argument before CInt
		' converts it; CInt throws if the text it gets is not a number.
		StrikeAction = CInt(MainMod.NVL(My.Settings.StrikeAction, "0"))

		' Only the exact string "0" turns blinking off; every other stored value turns it on.
		If My.Settings.Blink = "0" Then
			Blink = False
		Else
			Blink = True
		End If

		' Selecting pb_cast here gives it the keyboard focus as the form opens, and KeyPreview
		' above lets the form see key presses first.
		pb_cast.Select() 'removes the focus from the listbox at startup of this form.

		FormisLoading = False   'Forminit ended
	End Sub

	''' <summary>
	''' Rolls the die once for each time the timer is enabled. If Waiting4Dice is already False, the
	''' timer switches itself off without rolling, so a stray tick cannot produce a second throw.
	''' </summary>
	Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer.Tick
		Dim x As Integer

		If Not Waiting4Dice Then
			Timer.Enabled = False
			Exit Sub
		End If

		' The flag is set before the roll is shown and handed to ProcessThisTurn below.
		DiceClickBeingProcessed = True	 'this prevents the player to spoil the party by doing a throw while this throw is still being processed
		Randomize()
		' Rnd returns a value in [0, 1), so 6 * Rnd() lies in [0, 6), Floor gives 0 to 5 and
		' adding 1 gives 1 to 6. For example, Rnd() = 0.52 gives 3.12, which floors to 3, so x =
		' 4. Randomize reseeds the generator from the system timer on every tick.
		x = CInt(Math.Floor(6 * Rnd())) + 1

		' The timer is turned off before the result is processed, so each time it is enabled it
		' yields at most one throw.
		Timer.Enabled = False
		' Each case sets both the picture and the Tag. Tag holds the rolled number as an Integer
		' boxed in Object, and the log line below reads it from there.
		Select Case x
			Case 1
				Die.Image = graphics.Een.Image
				Die.Tag = 1
			Case 2
				Die.Image = graphics.Twee.Image
				Die.Tag = 2
			Case 3
				Die.Image = graphics.Drie.Image
				Die.Tag = 3
			Case 4
				Die.Image = graphics.Vier.Image
				Die.Tag = 4
			Case 5
				Die.Image = graphics.Vijf.Image
				Die.Tag = 5
			Case 6
				Die.Image = graphics.Zes.Image
				Die.Tag = 6
		End Select

		' Cleared before ProcessThisTurn runs, so the turn logic sees that no throw is pending any
		' more, and a late tick leaves through the check at the top.
		Waiting4Dice = False

		' The name comes from the player at index CurrentPlayer in PlayerSequence, so
		' CurrentPlayer must be a valid index when the timer fires.
		Log(PlayerSequence(CurrentPlayer).myAlias & " throws " & Die.Tag)

		ProcessThisTurn()

	End Sub

	''' <summary>
	''' Empties only the log list shown on the form; DebugLogFile is not touched.
	''' </summary>
	Private Sub btn_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clear.Click
		lst_log.Items.Clear()
	End Sub

	''' <summary>
	''' The confirmation is asked only while GameStage is "Running"; in any other stage the method
	''' goes straight to the final message box.
	''' </summary>
	Private Sub pb_reset_game_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
		Dim msgboxresult As MsgBoxResult

		' The style gives the Yes/No/Cancel button set. That is why the reply is tested against
		' No and Yes.
		If GameStage = "Running" Then
			'back to start
			msgboxresult = MsgBox("Do you whish to abandon the current game?", vbQuestion _
										+ vbYesNoCancel _
										, "Reset wanted by User:")

			' Closing the dialog with its window button returns Cancel, so it is handled like No.
			' A Yes reply falls through to the message below.
			Select Case msgboxresult
				Case vbCancel, vbNo

					Exit Sub
			End Select

		End If

		'back to start
		MsgBox("not build yet")

	End Sub

#Region "PlayingField Mousedowns"
	''' <summary>
	''' Every handler in this region passes its sender and mouse arguments unchanged to DoMouseDown.
	''' The behaviour for all 96 controls, c1 to c96, therefore lives in one place, and a new
	''' control needs a matching handler of the same shape.
	''' </summary>
	Private Sub c1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c1.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c2.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c3.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c4.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c5.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c6.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c7_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c7.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c8_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c8.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c9.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c10.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c11_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c11.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c12_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c12.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c13.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c14.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c15_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c15.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c16_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c16.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c17_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c17.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c18_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c18.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c19_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c19.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c20.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c21_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c21.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c22.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c23_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c23.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c24_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c24.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c25_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c25.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c26_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c26.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c27_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c27.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c28_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c28.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c29_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c29.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c30_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c30.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c31_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c31.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c32_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c32.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c33_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c33.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c34_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c34.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c35_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c35.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c36_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c36.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c37_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c37.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c38_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c38.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c39_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c39.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c40_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c40.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c41_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c41.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c42_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c42.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c43_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c43.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c44_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c44.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c45_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c45.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c46_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c46.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c47_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c47.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c48_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c48.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c49_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c49.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c50_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c50.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c51_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c51.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c52_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c52.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c53_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c53.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c54_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c54.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c55_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c55.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c56_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c56.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c57_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c57.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c58_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c58.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c59_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c59.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c60_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c60.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c61_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c61.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c62_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c62.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c63_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c63.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c64_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c64.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c65_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c65.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c66_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c66.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c67_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c67.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c68_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c68.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c69_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c69.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c70_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c70.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c71_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c71.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c72_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c72.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c73_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c73.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c74_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c74.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c75_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c75.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c76_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c76.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c77_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c77.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c78_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c78.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c79_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c79.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c80_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c80.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c81_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c81.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c82_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c82.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c83_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c83.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c84_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c84.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c85_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c85.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c86_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c86.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c87_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c87.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c88_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c88.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c89_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c89.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c90_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c90.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c91_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c91.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c92_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c92.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c93_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c93.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c94_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c94.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c95_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c95.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub c96_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles c96.MouseDown
		DoMouseDown(sender, e)
	End Sub

#End Region

	''' <summary>
	''' The four player pictures take the same DoMouseDown path as the controls above, so
	''' DoMouseDown tells them apart by the sender.
	''' </summary>
	Private Sub pb_speler1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_speler1.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub pb_speler2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_speler2.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub pb_speler3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_speler3.MouseDown
		DoMouseDown(sender, e)
	End Sub
	Private Sub pb_speler4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_speler4.MouseDown
		DoMouseDown(sender, e)
	End Sub


	''' <summary>
	''' Blinks the current player's pawn picture once. Controls is indexed by the string in
	''' MyCurrentLocation, so that string must be the Name of a control on this form. Only a control
	''' whose name starts with "c" blinks; for any other control the timer switches itself off at
	''' once.
	''' </summary>
	Private Sub tm_blink_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tm_blink.Tick
		Dim peonpb As PictureBox

		peonpb = TryCast(Controls(PlayerSequence(CurrentPlayer).MyCurrentLocation), PictureBox)

		If Microsoft.VisualBasic.Left(peonpb.Name, 1) <> "c" Then
			tm_blink.Enabled = False
			Exit Sub
		End If

		' The counter is raised before the toggle. With Blinking at 0 and the pawn visible, tick 1
		' sets Blinking to 1 and hides it, and tick 2 sets it to 2 and shows it again.
		Blinking += 1

		peonpb.Visible = Not (peonpb.Visible)   'toggle

		' The first tick hides the pawn and the second shows it again and ends the blink.
		If Blinking = 2 Then
			' Resetting to 0 lets the next click on pb_pawn start a full two-tick cycle.
			Blinking = 0

			'And make sure the pawn is visible !!! 
			tm_blink.Stop()
			' Stop and Enabled = False both leave the timer off; it runs again only when
			' pb_pawn_Click enables it.
			tm_blink.Enabled = False
			' Makes sure the pawn is left visible when the timer stops.
			peonpb.Visible = True

		End If

	End Sub

	''' <summary>
	''' Starts one blink of the current player's pawn unless the game is Idle. A click while the
	''' timer is already running only sets Enabled to True again, and the Blinking count carries on
	''' from where it was.
	''' </summary>
	Private Sub pb_pawn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_pawn.Click
		If GameStage <> "Idle" Then
			tm_blink.Enabled = True
		End If

	End Sub

	''' <summary>
	''' Settings is shown modally, so this form's handlers do not receive user input until that
	''' dialog closes.
	''' </summary>
	Private Sub SettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SettingsToolStripMenuItem.Click
		Settings.ShowDialog()
	End Sub


	''' <summary>
	''' Blinks Settings.pb_blink on the settings form for three ticks. Starting from Blinking = 0
	''' with the picture visible, tick 1 hides it, tick 2 shows it and tick 3 hides it, at which
	''' point the block below resets the counter and stops the timer.
	''' </summary>
	Private Sub Tm_settings_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Tm_settings.Tick
		Dim peonpb As PictureBox

		peonpb = Settings.pb_blink

		Blinking += 1

		peonpb.Visible = Not (peonpb.Visible)   'toggle

		If Blinking = 3 Then
			Blinking = 0

			'And make sure the pawn is visible !!! 
			Tm_settings.Stop()
			Tm_settings.Enabled = False
			' Needed because the third toggle leaves the picture hidden; without this line the
			' preview would end invisible.
			peonpb.Visible = True

		End If
	End Sub

#Region "helpside"
	''' <summary>
	''' Opens the about form modally.
	''' </summary>
	Private Sub AboutSnakesAndLaddersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutSnakesAndLaddersToolStripMenuItem.Click
		frmAbout.ShowDialog()
	End Sub

	''' <summary>
	''' Looks for the PDF in the application's own folder. Any exception thrown while it is being
	''' opened is caught and shown in a message box, so it does not reach the form.
	''' </summary>
	Private Sub ProfessorFinkelsSnakesAndLaddersToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ProfessorFinkelsSnakesAndLaddersToolStripMenuItem.Click

		Try
			If IO.File.Exists(IO.Path.Combine(My.Application.Info.DirectoryPath, "snakes-and-ladders.pdf")) Then
				' Process.Start opens the PDF with the program associated with PDF files. On Unix it is
				' handed to xdg-open by name: Mono's Process.Start(document) finds xdg-open but does not
				' start it. If that fails, the error is shown by the Catch below.
				If Environment.OSVersion.Platform = PlatformID.Unix Then
					' The path is wrapped in double quotes so that a folder name with spaces
					' reaches xdg-open as a single argument.
					System.Diagnostics.Process.Start("xdg-open", """" & IO.Path.Combine(My.Application.Info.DirectoryPath, "snakes-and-ladders.pdf") & """")
				Else
					' On other platforms the file name alone is passed, and the shell opens it
					' with the program associated with that file type.
					System.Diagnostics.Process.Start(IO.Path.Combine(My.Application.Info.DirectoryPath, "snakes-and-ladders.pdf"))
				End If
			Else
				' A missing file gives only an information message; no exception is raised.
				MsgBox("PDF file not found", MsgBoxStyle.Information, "Snakes and Ladders says:")
			End If
		Catch ex As Exception
			MsgBox("Error opening file: " & ex.Message, MsgBoxStyle.Exclamation, "Snakes and Ladders says:")
		End Try

	End Sub


	''' <summary>
	''' Opens the help file stored next to the program.
	''' </summary>
	Private Sub RulesAndIdeologyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RulesAndIdeologyToolStripMenuItem.Click
		Dim helpFile As String

		' Onput the fully qualified name of the chm/html 
		' file in the variable below 

		helpFile = System.IO.Path.GetDirectoryName(System.Environment.GetCommandLineArgs(0)) & "\Snakes and Ladders.chm"
		' The folder is the directory of the first command-line argument, which is the path of the
		' executable, and the file name is joined with a backslash. Help.ShowHelp opens the file
		' with this form as its parent.
		Help.ShowHelp(Me, helpFile)
	End Sub

#End Region

	''' <summary>
	''' Asks for confirmation only while GameStage is "Running"; in any other stage the form closes
	''' without a prompt.
	''' </summary>
	Private Sub MainFrm_Closing(ByVal sender As Object, ByVal e As ComponentModel.CancelEventArgs) Handles Me.Closing
		Dim answer As MsgBoxResult

		If GameStage = "Running" Then
			'back to start
			answer = MsgBox("Do you whish to abandon the current game?", vbQuestion _
										+ vbYesNoCancel _
										, "Game interrupted by User")

			' The button set is Yes/No/Cancel, the same as in pb_reset_game_Click. Yes lets the
			' form close.
			If answer = MsgBoxResult.Ok OrElse answer = MsgBoxResult.Yes Then
				' Yes lets the close go ahead. No, Cancel, or closing the dialog with its window
				' button all reach e.Cancel = True below, which keeps the form and the game open.
				e.Cancel = False
				Exit Sub
			End If

			e.Cancel = True
		End If
	End Sub
End Class
