''' <summary>
''' Lets the user pick a strike action and a blink option, keeping runtime values in Init and saved
''' strings in My.Settings in step. The radio buttons are filled from Init on load. Saving writes
''' both stores, while cancelling restores the strike action from My.Settings.
''' </summary>
Public Class Settings

    ''' <summary>
    ''' Stays True until VulWaardenIn has set the radio buttons, so those programmatic checks are
    ''' not treated as user changes.
    ''' </summary>
    Dim Isloading As Boolean = True
    Private Sub Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        VulWaardenIn()
        Isloading = False

    End Sub

    Private Sub btn_cancel_Click(sender As Object, e As EventArgs) Handles btn_cancel.Click

        ' Discards an unsaved strike choice by reloading it from the saved setting.
        Init.StrikeAction = My.Settings.StrikeAction
        If Init.Blink Then
            My.Settings.Blink = "1"
        Else
            My.Settings.Blink = "0"
        End If

        My.Settings.Save()
        Me.Close()

    End Sub

    Private Sub VulWaardenIn()

        Select Case Init.StrikeAction
            Case StrikeTypes.Normal
                rb_loose_turn.Checked = True
            Case Else
                rb_hit_opponent.Checked = True
        End Select
        Select Case Init.Blink
            Case True
                rb_blink_once.Checked = True
            Case Else
                rb_no_blink.Checked = True
        End Select
        ' Placing pb_blink inside pb_voorbeeld puts it at (0,2) within the preview, drawn on top.
        Me.pb_blink.Parent = Me.pb_voorbeeld
        Me.pb_blink.Location = New Point(0, 2)
        Me.pb_blink.BringToFront()

    End Sub

    Private Sub btn_save_Click(sender As Object, e As EventArgs) Handles btn_save.Click

        If rb_loose_turn.Checked = True Then
            ' Saved as "0" for Normal and "1" for Aggressive.
            My.Settings.StrikeAction = "0"
            Init.StrikeAction = StrikeTypes.Normal
        Else
            My.Settings.StrikeAction = "1"
            Init.StrikeAction = StrikeTypes.Aggressive
        End If
        If rb_blink_once.Checked = True Then
            Init.Blink = True
            My.Settings.Blink = "1"
        Else
            Init.Blink = False
            My.Settings.Blink = "0"
        End If
        My.Settings.Save()
        Me.Close()

    End Sub

    Private Sub rb_blink_once_CheckedChanged(sender As Object, e As EventArgs) Handles rb_blink_once.CheckedChanged

        If Not Isloading Then
            If rb_blink_once.Checked = True Then
                ' Only a user selecting blink after load enables the main form's timer.
                MainFrm.Tm_settings.Enabled = True
            End If
        End If

    End Sub

End Class
