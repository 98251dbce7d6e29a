' Declares the designer half of the main window: one field per control, a constructor, and a
' Dispose override. Fields declared here hold no objects until they are assigned, so the
' constructor runs InitializeComponent before anything else. Dispose releases the components
' container only on an explicit dispose, and then always hands off to the base Form so the window
' and its child controls are torn down. The form also carries a loading flag that starts False for
' each new instance.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared with Dim at class level, so it is Private to this form; every new instance starts
    ''' with False.
    ''' </summary>
    Dim FormisLoading As Boolean = False

    ''' <summary>
    ''' Any setup that reads the control fields belongs after the InitializeComponent call, because
    ''' until then those fields are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base class cleanup run even if disposing the container throws.
        Try
            ' disposing is False when this runs from the finalizer, where other managed objects
            ' may already be finalized, so the container is touched only on an explicit Dispose;
            ' the Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in every case and last, after this form's own resources are released, so the
            ' base Form can free the window and its controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles attach to these controls; assigning a new
    ''' object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Despite its lbl_ prefix this is a StatusStrip; the visible text belongs to the status label
    ''' item declared next.
    ''' </summary>
    Friend WithEvents lbl_status As System.Windows.Forms.StatusStrip
    Friend WithEvents status As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents pb_speler3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_speler4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_speler2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_speler1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_koptekst As System.Windows.Forms.Label
    Friend WithEvents lst_log As System.Windows.Forms.ListBox
    Friend WithEvents txt_info As System.Windows.Forms.TextBox
    Friend WithEvents pb_cast As System.Windows.Forms.PictureBox
    Friend WithEvents pb_crown As System.Windows.Forms.PictureBox
    Friend WithEvents Die As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The c-numbered picture boxes do not form a continuous range: c1 to c24, c27 to c36, c73 to
    ''' c78 and c85 to c96 are declared, 52 in all, so code that builds names such as "c" &amp; n
    ''' must skip the numbers in between.
    ''' </summary>
    Friend WithEvents c1 As System.Windows.Forms.PictureBox
    Friend WithEvents c2 As System.Windows.Forms.PictureBox
    Friend WithEvents c6 As System.Windows.Forms.PictureBox
    Friend WithEvents c5 As System.Windows.Forms.PictureBox
    Friend WithEvents c4 As System.Windows.Forms.PictureBox
    Friend WithEvents c3 As System.Windows.Forms.PictureBox
    Friend WithEvents c12 As System.Windows.Forms.PictureBox
    Friend WithEvents c11 As System.Windows.Forms.PictureBox
    Friend WithEvents c10 As System.Windows.Forms.PictureBox
    Friend WithEvents c9 As System.Windows.Forms.PictureBox
    Friend WithEvents c8 As System.Windows.Forms.PictureBox
    Friend WithEvents c7 As System.Windows.Forms.PictureBox
    Friend WithEvents c18 As System.Windows.Forms.PictureBox
    Friend WithEvents c17 As System.Windows.Forms.PictureBox
    Friend WithEvents c16 As System.Windows.Forms.PictureBox
    Friend WithEvents c15 As System.Windows.Forms.PictureBox
    Friend WithEvents c14 As System.Windows.Forms.PictureBox
    Friend WithEvents c13 As System.Windows.Forms.PictureBox
    Friend WithEvents c22 As System.Windows.Forms.PictureBox
    Friend WithEvents c21 As System.Windows.Forms.PictureBox
    Friend WithEvents c20 As System.Windows.Forms.PictureBox
    Friend WithEvents c19 As System.Windows.Forms.PictureBox
    Friend WithEvents c23 As System.Windows.Forms.PictureBox
    Friend WithEvents c24 As System.Windows.Forms.PictureBox
    Friend WithEvents c31 As System.Windows.Forms.PictureBox
    Friend WithEvents c32 As System.Windows.Forms.PictureBox
    Friend WithEvents c33 As System.Windows.Forms.PictureBox
    Friend WithEvents c34 As System.Windows.Forms.PictureBox
    Friend WithEvents c35 As System.Windows.Forms.PictureBox
    Friend WithEvents c36 As System.Windows.Forms.PictureBox
    Friend WithEvents c27 As System.Windows.Forms.PictureBox
    Friend WithEvents c28 As System.Windows.Forms.PictureBox
    Friend WithEvents c29 As System.Windows.Forms.PictureBox
    Friend WithEvents c30 As System.Windows.Forms.PictureBox
    Friend WithEvents c75 As System.Windows.Forms.PictureBox
    Friend WithEvents c76 As System.Windows.Forms.PictureBox
    Friend WithEvents c77 As System.Windows.Forms.PictureBox
    Friend WithEvents c78 As System.Windows.Forms.PictureBox
    Friend WithEvents c74 As System.Windows.Forms.PictureBox
    Friend WithEvents c73 As System.Windows.Forms.PictureBox
    Friend WithEvents c90 As System.Windows.Forms.PictureBox
    Friend WithEvents c89 As System.Windows.Forms.PictureBox
    Friend WithEvents c88 As System.Windows.Forms.PictureBox
    Friend WithEvents c87 As System.Windows.Forms.PictureBox
    Friend WithEvents c86 As System.Windows.Forms.PictureBox
    Friend WithEvents c85 As System.Windows.Forms.PictureBox
    Friend WithEvents c94 As System.Windows.Forms.PictureBox
    Friend WithEvents c93 As System.Windows.Forms.PictureBox
    Friend WithEvents c92 As System.Windows.Forms.PictureBox
    Friend WithEvents c91 As System.Windows.Forms.PictureBox
    Friend WithEvents c95 As System.Windows.Forms.PictureBox
    Friend WithEvents c96 As System.Windows.Forms.PictureBox
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separator line in the File menu between the new game and exit items; it raises no click of
    ''' its own.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitGameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pb_new_game As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is one of three Windows Forms timers here, with tm_blink and Tm_settings; each raises
    ''' Tick on the UI thread, so handlers may touch controls directly but the form cannot respond
    ''' while a handler runs.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pb_second As System.Windows.Forms.PictureBox
    Friend WithEvents pb_third As System.Windows.Forms.PictureBox
    Friend WithEvents pb_first As System.Windows.Forms.PictureBox
    Friend WithEvents btn_clear As System.Windows.Forms.Button
    Friend WithEvents pb_temp As System.Windows.Forms.PictureBox
    Friend WithEvents Parkeer As System.Windows.Forms.PictureBox
    Friend WithEvents pb_biter As System.Windows.Forms.PictureBox
    Friend WithEvents pb_bullet As System.Windows.Forms.PictureBox
    Friend WithEvents pb_fourth As System.Windows.Forms.PictureBox
    Friend WithEvents pb_pawn As System.Windows.Forms.PictureBox
    Friend WithEvents tm_blink As System.Windows.Forms.Timer
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tm_settings As System.Windows.Forms.Timer
    Friend WithEvents AboutSnakesAndLaddersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfessorFinkelsSnakesAndLaddersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RulesAndIdeologyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
