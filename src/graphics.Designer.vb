<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class graphics
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(graphics))
        Me.blue_pawn = New System.Windows.Forms.PictureBox()
        Me.green_pawn = New System.Windows.Forms.PictureBox()
        Me.yellow_pawn = New System.Windows.Forms.PictureBox()
        Me.red_pawn = New System.Windows.Forms.PictureBox()
        Me.gray_63 = New System.Windows.Forms.PictureBox()
        Me.yellow_63 = New System.Windows.Forms.PictureBox()
        Me.red_63 = New System.Windows.Forms.PictureBox()
        Me.green_63 = New System.Windows.Forms.PictureBox()
        Me.blue_63 = New System.Windows.Forms.PictureBox()
        Me.pb_reset_game_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_reset_game_inactive = New System.Windows.Forms.PictureBox()
        Me.pb_reset_game_active = New System.Windows.Forms.PictureBox()
        Me.pb_new_game_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_new_game_active = New System.Windows.Forms.PictureBox()
        Me.pb_cast_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_cast_inactive = New System.Windows.Forms.PictureBox()
        Me.pb_cast_active = New System.Windows.Forms.PictureBox()
        Me.Blank = New System.Windows.Forms.PictureBox()
        Me.Een = New System.Windows.Forms.PictureBox()
        Me.Twee = New System.Windows.Forms.PictureBox()
        Me.Drie = New System.Windows.Forms.PictureBox()
        Me.Vier = New System.Windows.Forms.PictureBox()
        Me.Vijf = New System.Windows.Forms.PictureBox()
        Me.Zes = New System.Windows.Forms.PictureBox()
        Me.Die = New System.Windows.Forms.PictureBox()
        Me.pb_help_gotfocus = New System.Windows.Forms.PictureBox()
        Me.pb_help = New System.Windows.Forms.PictureBox()
        Me.red_54 = New System.Windows.Forms.PictureBox()
        Me.yellow_54 = New System.Windows.Forms.PictureBox()
        Me.green_54 = New System.Windows.Forms.PictureBox()
        Me.blue_54 = New System.Windows.Forms.PictureBox()
        CType(Me.blue_pawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.green_pawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yellow_pawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_pawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gray_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yellow_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.green_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_reset_game_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_reset_game_inactive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_reset_game_active, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new_game_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new_game_active, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_cast_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_cast_inactive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_cast_active, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Blank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Een, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Twee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Drie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Vijf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Die, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_help_gotfocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_help, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.red_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yellow_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.green_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.blue_54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'blue_pawn
        '
        Me.blue_pawn.BackColor = System.Drawing.Color.Transparent
        Me.blue_pawn.Image = CType(resources.GetObject("blue_pawn.Image"), System.Drawing.Image)
        Me.blue_pawn.Location = New System.Drawing.Point(37, 44)
        Me.blue_pawn.Name = "blue_pawn"
        Me.blue_pawn.Size = New System.Drawing.Size(81, 81)
        Me.blue_pawn.TabIndex = 87
        Me.blue_pawn.TabStop = False
        '
        'green_pawn
        '
        Me.green_pawn.BackColor = System.Drawing.Color.Transparent
        Me.green_pawn.Image = CType(resources.GetObject("green_pawn.Image"), System.Drawing.Image)
        Me.green_pawn.Location = New System.Drawing.Point(127, 44)
        Me.green_pawn.Name = "green_pawn"
        Me.green_pawn.Size = New System.Drawing.Size(81, 81)
        Me.green_pawn.TabIndex = 88
        Me.green_pawn.TabStop = False
        '
        'yellow_pawn
        '
        Me.yellow_pawn.BackColor = System.Drawing.Color.Transparent
        Me.yellow_pawn.Image = CType(resources.GetObject("yellow_pawn.Image"), System.Drawing.Image)
        Me.yellow_pawn.Location = New System.Drawing.Point(284, 44)
        Me.yellow_pawn.Name = "yellow_pawn"
        Me.yellow_pawn.Size = New System.Drawing.Size(81, 81)
        Me.yellow_pawn.TabIndex = 89
        Me.yellow_pawn.TabStop = False
        '
        'red_pawn
        '
        Me.red_pawn.BackColor = System.Drawing.Color.Transparent
        Me.red_pawn.Image = CType(resources.GetObject("red_pawn.Image"), System.Drawing.Image)
        Me.red_pawn.Location = New System.Drawing.Point(205, 44)
        Me.red_pawn.Name = "red_pawn"
        Me.red_pawn.Size = New System.Drawing.Size(81, 81)
        Me.red_pawn.TabIndex = 90
        Me.red_pawn.TabStop = False
        '
        'gray_63
        '
        Me.gray_63.BackColor = System.Drawing.Color.Transparent
        Me.gray_63.Image = CType(resources.GetObject("gray_63.Image"), System.Drawing.Image)
        Me.gray_63.Location = New System.Drawing.Point(37, 165)
        Me.gray_63.Name = "gray_63"
        Me.gray_63.Size = New System.Drawing.Size(63, 63)
        Me.gray_63.TabIndex = 91
        Me.gray_63.TabStop = False
        '
        'yellow_63
        '
        Me.yellow_63.BackColor = System.Drawing.Color.Transparent
        Me.yellow_63.Image = CType(resources.GetObject("yellow_63.Image"), System.Drawing.Image)
        Me.yellow_63.Location = New System.Drawing.Point(342, 165)
        Me.yellow_63.Name = "yellow_63"
        Me.yellow_63.Size = New System.Drawing.Size(63, 63)
        Me.yellow_63.TabIndex = 92
        Me.yellow_63.TabStop = False
        '
        'red_63
        '
        Me.red_63.BackColor = System.Drawing.Color.Transparent
        Me.red_63.Image = CType(resources.GetObject("red_63.Image"), System.Drawing.Image)
        Me.red_63.Location = New System.Drawing.Point(273, 165)
        Me.red_63.Name = "red_63"
        Me.red_63.Size = New System.Drawing.Size(63, 63)
        Me.red_63.TabIndex = 93
        Me.red_63.TabStop = False
        '
        'green_63
        '
        Me.green_63.BackColor = System.Drawing.Color.Transparent
        Me.green_63.Image = CType(resources.GetObject("green_63.Image"), System.Drawing.Image)
        Me.green_63.Location = New System.Drawing.Point(194, 165)
        Me.green_63.Name = "green_63"
        Me.green_63.Size = New System.Drawing.Size(63, 63)
        Me.green_63.TabIndex = 94
        Me.green_63.TabStop = False
        '
        'blue_63
        '
        Me.blue_63.BackColor = System.Drawing.Color.Transparent
        Me.blue_63.Image = CType(resources.GetObject("blue_63.Image"), System.Drawing.Image)
        Me.blue_63.Location = New System.Drawing.Point(115, 165)
        Me.blue_63.Name = "blue_63"
        Me.blue_63.Size = New System.Drawing.Size(63, 63)
        Me.blue_63.TabIndex = 95
        Me.blue_63.TabStop = False
        '
        'pb_reset_game_gotfocus
        '
        Me.pb_reset_game_gotfocus.Image = CType(resources.GetObject("pb_reset_game_gotfocus.Image"), System.Drawing.Image)
        Me.pb_reset_game_gotfocus.Location = New System.Drawing.Point(423, 130)
        Me.pb_reset_game_gotfocus.Name = "pb_reset_game_gotfocus"
        Me.pb_reset_game_gotfocus.Size = New System.Drawing.Size(107, 26)
        Me.pb_reset_game_gotfocus.TabIndex = 453
        Me.pb_reset_game_gotfocus.TabStop = False
        '
        'pb_reset_game_inactive
        '
        Me.pb_reset_game_inactive.Image = CType(resources.GetObject("pb_reset_game_inactive.Image"), System.Drawing.Image)
        Me.pb_reset_game_inactive.Location = New System.Drawing.Point(423, 66)
        Me.pb_reset_game_inactive.Name = "pb_reset_game_inactive"
        Me.pb_reset_game_inactive.Size = New System.Drawing.Size(107, 26)
        Me.pb_reset_game_inactive.TabIndex = 452
        Me.pb_reset_game_inactive.TabStop = False
        '
        'pb_reset_game_active
        '
        Me.pb_reset_game_active.Image = CType(resources.GetObject("pb_reset_game_active.Image"), System.Drawing.Image)
        Me.pb_reset_game_active.Location = New System.Drawing.Point(423, 98)
        Me.pb_reset_game_active.Name = "pb_reset_game_active"
        Me.pb_reset_game_active.Size = New System.Drawing.Size(107, 26)
        Me.pb_reset_game_active.TabIndex = 451
        Me.pb_reset_game_active.TabStop = False
        '
        'pb_new_game_gotfocus
        '
        Me.pb_new_game_gotfocus.Image = CType(resources.GetObject("pb_new_game_gotfocus.Image"), System.Drawing.Image)
        Me.pb_new_game_gotfocus.Location = New System.Drawing.Point(559, 66)
        Me.pb_new_game_gotfocus.Name = "pb_new_game_gotfocus"
        Me.pb_new_game_gotfocus.Size = New System.Drawing.Size(107, 26)
        Me.pb_new_game_gotfocus.TabIndex = 450
        Me.pb_new_game_gotfocus.TabStop = False
        '
        'pb_new_game_active
        '
        Me.pb_new_game_active.Image = CType(resources.GetObject("pb_new_game_active.Image"), System.Drawing.Image)
        Me.pb_new_game_active.Location = New System.Drawing.Point(559, 98)
        Me.pb_new_game_active.Name = "pb_new_game_active"
        Me.pb_new_game_active.Size = New System.Drawing.Size(107, 26)
        Me.pb_new_game_active.TabIndex = 449
        Me.pb_new_game_active.TabStop = False
        '
        'pb_cast_gotfocus
        '
        Me.pb_cast_gotfocus.Image = CType(resources.GetObject("pb_cast_gotfocus.Image"), System.Drawing.Image)
        Me.pb_cast_gotfocus.Location = New System.Drawing.Point(576, 12)
        Me.pb_cast_gotfocus.Name = "pb_cast_gotfocus"
        Me.pb_cast_gotfocus.Size = New System.Drawing.Size(125, 26)
        Me.pb_cast_gotfocus.TabIndex = 448
        Me.pb_cast_gotfocus.TabStop = False
        '
        'pb_cast_inactive
        '
        Me.pb_cast_inactive.Image = CType(resources.GetObject("pb_cast_inactive.Image"), System.Drawing.Image)
        Me.pb_cast_inactive.Location = New System.Drawing.Point(707, 12)
        Me.pb_cast_inactive.Name = "pb_cast_inactive"
        Me.pb_cast_inactive.Size = New System.Drawing.Size(125, 26)
        Me.pb_cast_inactive.TabIndex = 447
        Me.pb_cast_inactive.TabStop = False
        '
        'pb_cast_active
        '
        Me.pb_cast_active.Image = CType(resources.GetObject("pb_cast_active.Image"), System.Drawing.Image)
        Me.pb_cast_active.Location = New System.Drawing.Point(445, 12)
        Me.pb_cast_active.Name = "pb_cast_active"
        Me.pb_cast_active.Size = New System.Drawing.Size(125, 26)
        Me.pb_cast_active.TabIndex = 446
        Me.pb_cast_active.TabStop = False
        '
        'Blank
        '
        Me.Blank.BackColor = System.Drawing.Color.Transparent
        Me.Blank.Image = CType(resources.GetObject("Blank.Image"), System.Drawing.Image)
        Me.Blank.Location = New System.Drawing.Point(440, 187)
        Me.Blank.Name = "Blank"
        Me.Blank.Size = New System.Drawing.Size(40, 40)
        Me.Blank.TabIndex = 468
        Me.Blank.TabStop = False
        '
        'Een
        '
        Me.Een.BackColor = System.Drawing.Color.Transparent
        Me.Een.Image = CType(resources.GetObject("Een.Image"), System.Drawing.Image)
        Me.Een.Location = New System.Drawing.Point(545, 188)
        Me.Een.Name = "Een"
        Me.Een.Size = New System.Drawing.Size(40, 40)
        Me.Een.TabIndex = 467
        Me.Een.TabStop = False
        '
        'Twee
        '
        Me.Twee.BackColor = System.Drawing.Color.Transparent
        Me.Twee.Image = CType(resources.GetObject("Twee.Image"), System.Drawing.Image)
        Me.Twee.Location = New System.Drawing.Point(603, 188)
        Me.Twee.Name = "Twee"
        Me.Twee.Size = New System.Drawing.Size(40, 40)
        Me.Twee.TabIndex = 466
        Me.Twee.TabStop = False
        '
        'Drie
        '
        Me.Drie.BackColor = System.Drawing.Color.Transparent
        Me.Drie.Image = CType(resources.GetObject("Drie.Image"), System.Drawing.Image)
        Me.Drie.Location = New System.Drawing.Point(661, 188)
        Me.Drie.Name = "Drie"
        Me.Drie.Size = New System.Drawing.Size(40, 40)
        Me.Drie.TabIndex = 465
        Me.Drie.TabStop = False
        '
        'Vier
        '
        Me.Vier.BackColor = System.Drawing.Color.Transparent
        Me.Vier.Image = CType(resources.GetObject("Vier.Image"), System.Drawing.Image)
        Me.Vier.Location = New System.Drawing.Point(721, 188)
        Me.Vier.Name = "Vier"
        Me.Vier.Size = New System.Drawing.Size(40, 40)
        Me.Vier.TabIndex = 464
        Me.Vier.TabStop = False
        '
        'Vijf
        '
        Me.Vijf.BackColor = System.Drawing.Color.Transparent
        Me.Vijf.Image = CType(resources.GetObject("Vijf.Image"), System.Drawing.Image)
        Me.Vijf.Location = New System.Drawing.Point(774, 188)
        Me.Vijf.Name = "Vijf"
        Me.Vijf.Size = New System.Drawing.Size(40, 40)
        Me.Vijf.TabIndex = 463
        Me.Vijf.TabStop = False
        '
        'Zes
        '
        Me.Zes.BackColor = System.Drawing.Color.Transparent
        Me.Zes.Image = CType(resources.GetObject("Zes.Image"), System.Drawing.Image)
        Me.Zes.Location = New System.Drawing.Point(831, 188)
        Me.Zes.Name = "Zes"
        Me.Zes.Size = New System.Drawing.Size(40, 40)
        Me.Zes.TabIndex = 462
        Me.Zes.TabStop = False
        '
        'Die
        '
        Me.Die.BackColor = System.Drawing.Color.Transparent
        Me.Die.Image = CType(resources.GetObject("Die.Image"), System.Drawing.Image)
        Me.Die.Location = New System.Drawing.Point(488, 188)
        Me.Die.Name = "Die"
        Me.Die.Size = New System.Drawing.Size(40, 40)
        Me.Die.TabIndex = 461
        Me.Die.TabStop = False
        '
        'pb_help_gotfocus
        '
        Me.pb_help_gotfocus.BackColor = System.Drawing.Color.Transparent
        Me.pb_help_gotfocus.Image = CType(resources.GetObject("pb_help_gotfocus.Image"), System.Drawing.Image)
        Me.pb_help_gotfocus.Location = New System.Drawing.Point(774, 90)
        Me.pb_help_gotfocus.Name = "pb_help_gotfocus"
        Me.pb_help_gotfocus.Size = New System.Drawing.Size(32, 18)
        Me.pb_help_gotfocus.TabIndex = 470
        Me.pb_help_gotfocus.TabStop = False
        '
        'pb_help
        '
        Me.pb_help.BackColor = System.Drawing.Color.Transparent
        Me.pb_help.Image = CType(resources.GetObject("pb_help.Image"), System.Drawing.Image)
        Me.pb_help.Location = New System.Drawing.Point(774, 66)
        Me.pb_help.Name = "pb_help"
        Me.pb_help.Size = New System.Drawing.Size(32, 18)
        Me.pb_help.TabIndex = 469
        Me.pb_help.TabStop = False
        '
        'red_54
        '
        Me.red_54.BackColor = System.Drawing.Color.Transparent
        Me.red_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.red_54.Image = CType(resources.GetObject("red_54.Image"), System.Drawing.Image)
        Me.red_54.Location = New System.Drawing.Point(214, 275)
        Me.red_54.Name = "red_54"
        Me.red_54.Size = New System.Drawing.Size(54, 54)
        Me.red_54.TabIndex = 474
        Me.red_54.TabStop = False
        '
        'yellow_54
        '
        Me.yellow_54.BackColor = System.Drawing.Color.Transparent
        Me.yellow_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.yellow_54.Image = CType(resources.GetObject("yellow_54.Image"), System.Drawing.Image)
        Me.yellow_54.Location = New System.Drawing.Point(310, 275)
        Me.yellow_54.Name = "yellow_54"
        Me.yellow_54.Size = New System.Drawing.Size(54, 54)
        Me.yellow_54.TabIndex = 473
        Me.yellow_54.TabStop = False
        '
        'green_54
        '
        Me.green_54.BackColor = System.Drawing.Color.Transparent
        Me.green_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.green_54.Image = CType(resources.GetObject("green_54.Image"), System.Drawing.Image)
        Me.green_54.Location = New System.Drawing.Point(127, 275)
        Me.green_54.Name = "green_54"
        Me.green_54.Size = New System.Drawing.Size(54, 54)
        Me.green_54.TabIndex = 472
        Me.green_54.TabStop = False
        '
        'blue_54
        '
        Me.blue_54.BackColor = System.Drawing.Color.Transparent
        Me.blue_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.blue_54.Image = CType(resources.GetObject("blue_54.Image"), System.Drawing.Image)
        Me.blue_54.Location = New System.Drawing.Point(40, 275)
        Me.blue_54.Name = "blue_54"
        Me.blue_54.Size = New System.Drawing.Size(54, 54)
        Me.blue_54.TabIndex = 471
        Me.blue_54.TabStop = False
        '
        'graphics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 354)
        Me.Controls.Add(Me.red_54)
        Me.Controls.Add(Me.yellow_54)
        Me.Controls.Add(Me.green_54)
        Me.Controls.Add(Me.blue_54)
        Me.Controls.Add(Me.pb_help_gotfocus)
        Me.Controls.Add(Me.pb_help)
        Me.Controls.Add(Me.Blank)
        Me.Controls.Add(Me.Een)
        Me.Controls.Add(Me.Twee)
        Me.Controls.Add(Me.Drie)
        Me.Controls.Add(Me.Vier)
        Me.Controls.Add(Me.Vijf)
        Me.Controls.Add(Me.Zes)
        Me.Controls.Add(Me.Die)
        Me.Controls.Add(Me.pb_reset_game_gotfocus)
        Me.Controls.Add(Me.pb_reset_game_inactive)
        Me.Controls.Add(Me.pb_reset_game_active)
        Me.Controls.Add(Me.pb_new_game_gotfocus)
        Me.Controls.Add(Me.pb_new_game_active)
        Me.Controls.Add(Me.pb_cast_gotfocus)
        Me.Controls.Add(Me.pb_cast_inactive)
        Me.Controls.Add(Me.pb_cast_active)
        Me.Controls.Add(Me.blue_63)
        Me.Controls.Add(Me.green_63)
        Me.Controls.Add(Me.red_63)
        Me.Controls.Add(Me.yellow_63)
        Me.Controls.Add(Me.gray_63)
        Me.Controls.Add(Me.red_pawn)
        Me.Controls.Add(Me.yellow_pawn)
        Me.Controls.Add(Me.green_pawn)
        Me.Controls.Add(Me.blue_pawn)
        Me.Name = "graphics"
        Me.Text = "graphics"
        CType(Me.blue_pawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.green_pawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yellow_pawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_pawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gray_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yellow_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.green_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_reset_game_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_reset_game_inactive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_reset_game_active, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new_game_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new_game_active, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_cast_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_cast_inactive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_cast_active, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Blank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Een, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Twee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Drie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Vijf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Die, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_help_gotfocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_help, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.red_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yellow_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.green_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blue_54, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents blue_pawn As System.Windows.Forms.PictureBox
    Friend WithEvents green_pawn As System.Windows.Forms.PictureBox
    Friend WithEvents yellow_pawn As System.Windows.Forms.PictureBox
    Friend WithEvents red_pawn As System.Windows.Forms.PictureBox
    Friend WithEvents gray_63 As System.Windows.Forms.PictureBox
    Friend WithEvents yellow_63 As System.Windows.Forms.PictureBox
    Friend WithEvents red_63 As System.Windows.Forms.PictureBox
    Friend WithEvents green_63 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_63 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_reset_game_gotfocus As System.Windows.Forms.PictureBox
    Friend WithEvents pb_reset_game_inactive As System.Windows.Forms.PictureBox
    Friend WithEvents pb_reset_game_active As System.Windows.Forms.PictureBox
    Friend WithEvents pb_new_game_gotfocus As System.Windows.Forms.PictureBox
    Friend WithEvents pb_new_game_active As System.Windows.Forms.PictureBox
    Friend WithEvents pb_cast_gotfocus As System.Windows.Forms.PictureBox
    Friend WithEvents pb_cast_inactive As System.Windows.Forms.PictureBox
    Friend WithEvents pb_cast_active As System.Windows.Forms.PictureBox
    Friend WithEvents Blank As System.Windows.Forms.PictureBox
    Friend WithEvents Een As System.Windows.Forms.PictureBox
    Friend WithEvents Twee As System.Windows.Forms.PictureBox
    Friend WithEvents Drie As System.Windows.Forms.PictureBox
    Friend WithEvents Vier As System.Windows.Forms.PictureBox
    Friend WithEvents Vijf As System.Windows.Forms.PictureBox
    Friend WithEvents Zes As System.Windows.Forms.PictureBox
    Friend WithEvents Die As System.Windows.Forms.PictureBox
    Friend WithEvents pb_help_gotfocus As System.Windows.Forms.PictureBox
    Friend WithEvents pb_help As System.Windows.Forms.PictureBox
    Friend WithEvents red_54 As System.Windows.Forms.PictureBox
    Friend WithEvents yellow_54 As System.Windows.Forms.PictureBox
    Friend WithEvents green_54 As System.Windows.Forms.PictureBox
    Friend WithEvents blue_54 As System.Windows.Forms.PictureBox
End Class
