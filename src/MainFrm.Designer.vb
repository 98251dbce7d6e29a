Partial Class MainFrm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFrm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitGameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutSnakesAndLaddersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfessorFinkelsSnakesAndLaddersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RulesAndIdeologyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lbl_status = New System.Windows.Forms.StatusStrip()
        Me.status = New System.Windows.Forms.ToolStripStatusLabel()
        Me.pb_speler3 = New System.Windows.Forms.PictureBox()
        Me.pb_speler4 = New System.Windows.Forms.PictureBox()
        Me.pb_speler2 = New System.Windows.Forms.PictureBox()
        Me.pb_speler1 = New System.Windows.Forms.PictureBox()
        Me.lbl_koptekst = New System.Windows.Forms.Label()
        Me.lst_log = New System.Windows.Forms.ListBox()
        Me.txt_info = New System.Windows.Forms.TextBox()
        Me.pb_cast = New System.Windows.Forms.PictureBox()
        Me.pb_crown = New System.Windows.Forms.PictureBox()
        Me.Die = New System.Windows.Forms.PictureBox()
        Me.c1 = New System.Windows.Forms.PictureBox()
        Me.c2 = New System.Windows.Forms.PictureBox()
        Me.c6 = New System.Windows.Forms.PictureBox()
        Me.c5 = New System.Windows.Forms.PictureBox()
        Me.c4 = New System.Windows.Forms.PictureBox()
        Me.c3 = New System.Windows.Forms.PictureBox()
        Me.c12 = New System.Windows.Forms.PictureBox()
        Me.c11 = New System.Windows.Forms.PictureBox()
        Me.c10 = New System.Windows.Forms.PictureBox()
        Me.c9 = New System.Windows.Forms.PictureBox()
        Me.c8 = New System.Windows.Forms.PictureBox()
        Me.c7 = New System.Windows.Forms.PictureBox()
        Me.c18 = New System.Windows.Forms.PictureBox()
        Me.c17 = New System.Windows.Forms.PictureBox()
        Me.c16 = New System.Windows.Forms.PictureBox()
        Me.c15 = New System.Windows.Forms.PictureBox()
        Me.c14 = New System.Windows.Forms.PictureBox()
        Me.c13 = New System.Windows.Forms.PictureBox()
        Me.c22 = New System.Windows.Forms.PictureBox()
        Me.c21 = New System.Windows.Forms.PictureBox()
        Me.c20 = New System.Windows.Forms.PictureBox()
        Me.c19 = New System.Windows.Forms.PictureBox()
        Me.c23 = New System.Windows.Forms.PictureBox()
        Me.c24 = New System.Windows.Forms.PictureBox()
        Me.c31 = New System.Windows.Forms.PictureBox()
        Me.c32 = New System.Windows.Forms.PictureBox()
        Me.c33 = New System.Windows.Forms.PictureBox()
        Me.c34 = New System.Windows.Forms.PictureBox()
        Me.c35 = New System.Windows.Forms.PictureBox()
        Me.c36 = New System.Windows.Forms.PictureBox()
        Me.c27 = New System.Windows.Forms.PictureBox()
        Me.c28 = New System.Windows.Forms.PictureBox()
        Me.c29 = New System.Windows.Forms.PictureBox()
        Me.c30 = New System.Windows.Forms.PictureBox()
        Me.c26 = New System.Windows.Forms.PictureBox()
        Me.c25 = New System.Windows.Forms.PictureBox()
        Me.c42 = New System.Windows.Forms.PictureBox()
        Me.c41 = New System.Windows.Forms.PictureBox()
        Me.c40 = New System.Windows.Forms.PictureBox()
        Me.c39 = New System.Windows.Forms.PictureBox()
        Me.c38 = New System.Windows.Forms.PictureBox()
        Me.c37 = New System.Windows.Forms.PictureBox()
        Me.c46 = New System.Windows.Forms.PictureBox()
        Me.c45 = New System.Windows.Forms.PictureBox()
        Me.c44 = New System.Windows.Forms.PictureBox()
        Me.c43 = New System.Windows.Forms.PictureBox()
        Me.c47 = New System.Windows.Forms.PictureBox()
        Me.c48 = New System.Windows.Forms.PictureBox()
        Me.c55 = New System.Windows.Forms.PictureBox()
        Me.c56 = New System.Windows.Forms.PictureBox()
        Me.c57 = New System.Windows.Forms.PictureBox()
        Me.c58 = New System.Windows.Forms.PictureBox()
        Me.c59 = New System.Windows.Forms.PictureBox()
        Me.c60 = New System.Windows.Forms.PictureBox()
        Me.c51 = New System.Windows.Forms.PictureBox()
        Me.c52 = New System.Windows.Forms.PictureBox()
        Me.c53 = New System.Windows.Forms.PictureBox()
        Me.c54 = New System.Windows.Forms.PictureBox()
        Me.c50 = New System.Windows.Forms.PictureBox()
        Me.c49 = New System.Windows.Forms.PictureBox()
        Me.c66 = New System.Windows.Forms.PictureBox()
        Me.c65 = New System.Windows.Forms.PictureBox()
        Me.c64 = New System.Windows.Forms.PictureBox()
        Me.c63 = New System.Windows.Forms.PictureBox()
        Me.c62 = New System.Windows.Forms.PictureBox()
        Me.c61 = New System.Windows.Forms.PictureBox()
        Me.c70 = New System.Windows.Forms.PictureBox()
        Me.c69 = New System.Windows.Forms.PictureBox()
        Me.c68 = New System.Windows.Forms.PictureBox()
        Me.c67 = New System.Windows.Forms.PictureBox()
        Me.c71 = New System.Windows.Forms.PictureBox()
        Me.c72 = New System.Windows.Forms.PictureBox()
        Me.c79 = New System.Windows.Forms.PictureBox()
        Me.c80 = New System.Windows.Forms.PictureBox()
        Me.c81 = New System.Windows.Forms.PictureBox()
        Me.c82 = New System.Windows.Forms.PictureBox()
        Me.c83 = New System.Windows.Forms.PictureBox()
        Me.c84 = New System.Windows.Forms.PictureBox()
        Me.c75 = New System.Windows.Forms.PictureBox()
        Me.c76 = New System.Windows.Forms.PictureBox()
        Me.c77 = New System.Windows.Forms.PictureBox()
        Me.c78 = New System.Windows.Forms.PictureBox()
        Me.c74 = New System.Windows.Forms.PictureBox()
        Me.c73 = New System.Windows.Forms.PictureBox()
        Me.c90 = New System.Windows.Forms.PictureBox()
        Me.c89 = New System.Windows.Forms.PictureBox()
        Me.c88 = New System.Windows.Forms.PictureBox()
        Me.c87 = New System.Windows.Forms.PictureBox()
        Me.c86 = New System.Windows.Forms.PictureBox()
        Me.c85 = New System.Windows.Forms.PictureBox()
        Me.c94 = New System.Windows.Forms.PictureBox()
        Me.c93 = New System.Windows.Forms.PictureBox()
        Me.c92 = New System.Windows.Forms.PictureBox()
        Me.c91 = New System.Windows.Forms.PictureBox()
        Me.c95 = New System.Windows.Forms.PictureBox()
        Me.c96 = New System.Windows.Forms.PictureBox()
        Me.pb_new_game = New System.Windows.Forms.PictureBox()
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_clear = New System.Windows.Forms.Button()
        Me.pb_pawn = New System.Windows.Forms.PictureBox()
        Me.pb_second = New System.Windows.Forms.PictureBox()
        Me.pb_third = New System.Windows.Forms.PictureBox()
        Me.pb_first = New System.Windows.Forms.PictureBox()
        Me.pb_temp = New System.Windows.Forms.PictureBox()
        Me.Parkeer = New System.Windows.Forms.PictureBox()
        Me.pb_biter = New System.Windows.Forms.PictureBox()
        Me.pb_bullet = New System.Windows.Forms.PictureBox()
        Me.pb_fourth = New System.Windows.Forms.PictureBox()
        Me.tm_blink = New System.Windows.Forms.Timer(Me.components)
        Me.Tm_settings = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.lbl_status.SuspendLayout()
        CType(Me.pb_speler3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_speler4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_speler2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_speler1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_cast, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_crown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Die, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_new_game, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_pawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_second, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_third, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_first, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_temp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Parkeer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_biter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_bullet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_fourth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(950, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewGameToolStripMenuItem, Me.ToolStripMenuItem1, Me.ExitGameToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewGameToolStripMenuItem
        '
        Me.NewGameToolStripMenuItem.Name = "NewGameToolStripMenuItem"
        Me.NewGameToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.NewGameToolStripMenuItem.Text = "NewGame ..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(138, 6)
        '
        'ExitGameToolStripMenuItem
        '
        Me.ExitGameToolStripMenuItem.Name = "ExitGameToolStripMenuItem"
        Me.ExitGameToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.ExitGameToolStripMenuItem.Text = "Exit Game"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutSnakesAndLaddersToolStripMenuItem, Me.ProfessorFinkelsSnakesAndLaddersToolStripMenuItem, Me.RulesAndIdeologyToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutSnakesAndLaddersToolStripMenuItem
        '
        Me.AboutSnakesAndLaddersToolStripMenuItem.Name = "AboutSnakesAndLaddersToolStripMenuItem"
        Me.AboutSnakesAndLaddersToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.AboutSnakesAndLaddersToolStripMenuItem.Text = "About Snakes and Ladders..."
        '
        'ProfessorFinkelsSnakesAndLaddersToolStripMenuItem
        '
        Me.ProfessorFinkelsSnakesAndLaddersToolStripMenuItem.Name = "ProfessorFinkelsSnakesAndLaddersToolStripMenuItem"
        Me.ProfessorFinkelsSnakesAndLaddersToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.ProfessorFinkelsSnakesAndLaddersToolStripMenuItem.Text = "Professor Finkel's Snakes and Ladders..."
        '
        'RulesAndIdeologyToolStripMenuItem
        '
        Me.RulesAndIdeologyToolStripMenuItem.Name = "RulesAndIdeologyToolStripMenuItem"
        Me.RulesAndIdeologyToolStripMenuItem.Size = New System.Drawing.Size(280, 22)
        Me.RulesAndIdeologyToolStripMenuItem.Text = "Rules and Ideology ..."
        '
        'lbl_status
        '
        Me.lbl_status.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.status})
        Me.lbl_status.Location = New System.Drawing.Point(0, 582)
        Me.lbl_status.Name = "lbl_status"
        Me.lbl_status.Size = New System.Drawing.Size(950, 22)
        Me.lbl_status.TabIndex = 85
        Me.lbl_status.Text = "StatusStrip1"
        '
        'status
        '
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(0, 17)
        '
        'pb_speler3
        '
        Me.pb_speler3.BackColor = System.Drawing.Color.Transparent
        Me.pb_speler3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_speler3.Image = CType(resources.GetObject("pb_speler3.Image"), System.Drawing.Image)
        Me.pb_speler3.Location = New System.Drawing.Point(178, 520)
        Me.pb_speler3.Name = "pb_speler3"
        Me.pb_speler3.Size = New System.Drawing.Size(54, 54)
        Me.pb_speler3.TabIndex = 94
        Me.pb_speler3.TabStop = False
        Me.pb_speler3.Visible = False
        '
        'pb_speler4
        '
        Me.pb_speler4.BackColor = System.Drawing.Color.Transparent
        Me.pb_speler4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_speler4.Image = CType(resources.GetObject("pb_speler4.Image"), System.Drawing.Image)
        Me.pb_speler4.Location = New System.Drawing.Point(252, 520)
        Me.pb_speler4.Name = "pb_speler4"
        Me.pb_speler4.Size = New System.Drawing.Size(54, 54)
        Me.pb_speler4.TabIndex = 93
        Me.pb_speler4.TabStop = False
        Me.pb_speler4.Visible = False
        '
        'pb_speler2
        '
        Me.pb_speler2.BackColor = System.Drawing.Color.Transparent
        Me.pb_speler2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_speler2.Image = CType(resources.GetObject("pb_speler2.Image"), System.Drawing.Image)
        Me.pb_speler2.Location = New System.Drawing.Point(107, 520)
        Me.pb_speler2.Name = "pb_speler2"
        Me.pb_speler2.Size = New System.Drawing.Size(54, 54)
        Me.pb_speler2.TabIndex = 92
        Me.pb_speler2.TabStop = False
        Me.pb_speler2.Visible = False
        '
        'pb_speler1
        '
        Me.pb_speler1.BackColor = System.Drawing.Color.Transparent
        Me.pb_speler1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_speler1.Image = CType(resources.GetObject("pb_speler1.Image"), System.Drawing.Image)
        Me.pb_speler1.Location = New System.Drawing.Point(36, 520)
        Me.pb_speler1.Name = "pb_speler1"
        Me.pb_speler1.Size = New System.Drawing.Size(54, 54)
        Me.pb_speler1.TabIndex = 91
        Me.pb_speler1.TabStop = False
        Me.pb_speler1.Visible = False
        '
        'lbl_koptekst
        '
        Me.lbl_koptekst.AutoSize = True
        Me.lbl_koptekst.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.lbl_koptekst.Location = New System.Drawing.Point(668, 169)
        Me.lbl_koptekst.Name = "lbl_koptekst"
        Me.lbl_koptekst.Size = New System.Drawing.Size(153, 13)
        Me.lbl_koptekst.TabIndex = 219
        Me.lbl_koptekst.Text = "Game Info, most recent on top:"
        '
        'lst_log
        '
        Me.lst_log.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.lst_log.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lst_log.FormattingEnabled = True
        Me.lst_log.ItemHeight = 12
        Me.lst_log.Location = New System.Drawing.Point(668, 182)
        Me.lst_log.Name = "lst_log"
        Me.lst_log.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.lst_log.Size = New System.Drawing.Size(276, 220)
        Me.lst_log.TabIndex = 218
        '
        'txt_info
        '
        Me.txt_info.BackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(194, Byte), Integer))
        Me.txt_info.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_info.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_info.Location = New System.Drawing.Point(679, 479)
        Me.txt_info.Multiline = True
        Me.txt_info.Name = "txt_info"
        Me.txt_info.ReadOnly = True
        Me.txt_info.Size = New System.Drawing.Size(252, 86)
        Me.txt_info.TabIndex = 221
        Me.txt_info.Text = "Game idle"
        '
        'pb_cast
        '
        Me.pb_cast.Image = CType(resources.GetObject("pb_cast.Image"), System.Drawing.Image)
        Me.pb_cast.Location = New System.Drawing.Point(748, 441)
        Me.pb_cast.Name = "pb_cast"
        Me.pb_cast.Size = New System.Drawing.Size(125, 26)
        Me.pb_cast.TabIndex = 551
        Me.pb_cast.TabStop = False
        '
        'pb_crown
        '
        Me.pb_crown.BackColor = System.Drawing.Color.Transparent
        Me.pb_crown.Image = CType(resources.GetObject("pb_crown.Image"), System.Drawing.Image)
        Me.pb_crown.Location = New System.Drawing.Point(593, 520)
        Me.pb_crown.Name = "pb_crown"
        Me.pb_crown.Size = New System.Drawing.Size(55, 32)
        Me.pb_crown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_crown.TabIndex = 550
        Me.pb_crown.TabStop = False
        Me.pb_crown.Visible = False
        '
        'Die
        '
        Me.Die.BackColor = System.Drawing.Color.Transparent
        Me.Die.Image = CType(resources.GetObject("Die.Image"), System.Drawing.Image)
        Me.Die.Location = New System.Drawing.Point(888, 433)
        Me.Die.Name = "Die"
        Me.Die.Size = New System.Drawing.Size(40, 40)
        Me.Die.TabIndex = 549
        Me.Die.TabStop = False
        '
        'c1
        '
        Me.c1.BackColor = System.Drawing.Color.Transparent
        Me.c1.Location = New System.Drawing.Point(13, 448)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(54, 54)
        Me.c1.TabIndex = 553
        Me.c1.TabStop = False
        '
        'c2
        '
        Me.c2.BackColor = System.Drawing.Color.Transparent
        Me.c2.Location = New System.Drawing.Point(67, 448)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(54, 54)
        Me.c2.TabIndex = 554
        Me.c2.TabStop = False
        '
        'c6
        '
        Me.c6.BackColor = System.Drawing.Color.Transparent
        Me.c6.Location = New System.Drawing.Point(283, 448)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(54, 54)
        Me.c6.TabIndex = 555
        Me.c6.TabStop = False
        '
        'c5
        '
        Me.c5.BackColor = System.Drawing.Color.Transparent
        Me.c5.Location = New System.Drawing.Point(229, 448)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(54, 54)
        Me.c5.TabIndex = 556
        Me.c5.TabStop = False
        '
        'c4
        '
        Me.c4.BackColor = System.Drawing.Color.Transparent
        Me.c4.Location = New System.Drawing.Point(175, 448)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(54, 54)
        Me.c4.TabIndex = 557
        Me.c4.TabStop = False
        '
        'c3
        '
        Me.c3.BackColor = System.Drawing.Color.Transparent
        Me.c3.Location = New System.Drawing.Point(121, 448)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(54, 54)
        Me.c3.TabIndex = 558
        Me.c3.TabStop = False
        '
        'c12
        '
        Me.c12.BackColor = System.Drawing.Color.Transparent
        Me.c12.Location = New System.Drawing.Point(607, 448)
        Me.c12.Name = "c12"
        Me.c12.Size = New System.Drawing.Size(54, 54)
        Me.c12.TabIndex = 559
        Me.c12.TabStop = False
        '
        'c11
        '
        Me.c11.BackColor = System.Drawing.Color.Transparent
        Me.c11.Location = New System.Drawing.Point(553, 448)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(54, 54)
        Me.c11.TabIndex = 560
        Me.c11.TabStop = False
        '
        'c10
        '
        Me.c10.BackColor = System.Drawing.Color.Transparent
        Me.c10.Location = New System.Drawing.Point(499, 448)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(54, 54)
        Me.c10.TabIndex = 561
        Me.c10.TabStop = False
        '
        'c9
        '
        Me.c9.BackColor = System.Drawing.Color.Transparent
        Me.c9.Location = New System.Drawing.Point(445, 448)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(54, 54)
        Me.c9.TabIndex = 562
        Me.c9.TabStop = False
        '
        'c8
        '
        Me.c8.BackColor = System.Drawing.Color.Transparent
        Me.c8.Location = New System.Drawing.Point(391, 448)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(54, 54)
        Me.c8.TabIndex = 563
        Me.c8.TabStop = False
        '
        'c7
        '
        Me.c7.BackColor = System.Drawing.Color.Transparent
        Me.c7.Location = New System.Drawing.Point(337, 448)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(54, 54)
        Me.c7.TabIndex = 564
        Me.c7.TabStop = False
        '
        'c18
        '
        Me.c18.BackColor = System.Drawing.Color.Transparent
        Me.c18.Location = New System.Drawing.Point(337, 394)
        Me.c18.Name = "c18"
        Me.c18.Size = New System.Drawing.Size(54, 54)
        Me.c18.TabIndex = 576
        Me.c18.TabStop = False
        '
        'c17
        '
        Me.c17.BackColor = System.Drawing.Color.Transparent
        Me.c17.Location = New System.Drawing.Point(391, 394)
        Me.c17.Name = "c17"
        Me.c17.Size = New System.Drawing.Size(54, 54)
        Me.c17.TabIndex = 575
        Me.c17.TabStop = False
        '
        'c16
        '
        Me.c16.BackColor = System.Drawing.Color.Transparent
        Me.c16.Location = New System.Drawing.Point(445, 394)
        Me.c16.Name = "c16"
        Me.c16.Size = New System.Drawing.Size(54, 54)
        Me.c16.TabIndex = 574
        Me.c16.TabStop = False
        '
        'c15
        '
        Me.c15.BackColor = System.Drawing.Color.Transparent
        Me.c15.Location = New System.Drawing.Point(499, 394)
        Me.c15.Name = "c15"
        Me.c15.Size = New System.Drawing.Size(54, 54)
        Me.c15.TabIndex = 573
        Me.c15.TabStop = False
        '
        'c14
        '
        Me.c14.BackColor = System.Drawing.Color.Transparent
        Me.c14.Location = New System.Drawing.Point(553, 394)
        Me.c14.Name = "c14"
        Me.c14.Size = New System.Drawing.Size(54, 54)
        Me.c14.TabIndex = 572
        Me.c14.TabStop = False
        '
        'c13
        '
        Me.c13.BackColor = System.Drawing.Color.Transparent
        Me.c13.Location = New System.Drawing.Point(607, 394)
        Me.c13.Name = "c13"
        Me.c13.Size = New System.Drawing.Size(54, 54)
        Me.c13.TabIndex = 571
        Me.c13.TabStop = False
        '
        'c22
        '
        Me.c22.BackColor = System.Drawing.Color.Transparent
        Me.c22.Location = New System.Drawing.Point(121, 394)
        Me.c22.Name = "c22"
        Me.c22.Size = New System.Drawing.Size(54, 54)
        Me.c22.TabIndex = 570
        Me.c22.TabStop = False
        '
        'c21
        '
        Me.c21.BackColor = System.Drawing.Color.Transparent
        Me.c21.Location = New System.Drawing.Point(175, 394)
        Me.c21.Name = "c21"
        Me.c21.Size = New System.Drawing.Size(54, 54)
        Me.c21.TabIndex = 569
        Me.c21.TabStop = False
        '
        'c20
        '
        Me.c20.BackColor = System.Drawing.Color.Transparent
        Me.c20.Location = New System.Drawing.Point(229, 394)
        Me.c20.Name = "c20"
        Me.c20.Size = New System.Drawing.Size(54, 54)
        Me.c20.TabIndex = 568
        Me.c20.TabStop = False
        '
        'c19
        '
        Me.c19.BackColor = System.Drawing.Color.Transparent
        Me.c19.Location = New System.Drawing.Point(283, 394)
        Me.c19.Name = "c19"
        Me.c19.Size = New System.Drawing.Size(54, 54)
        Me.c19.TabIndex = 567
        Me.c19.TabStop = False
        '
        'c23
        '
        Me.c23.BackColor = System.Drawing.Color.Transparent
        Me.c23.Location = New System.Drawing.Point(67, 394)
        Me.c23.Name = "c23"
        Me.c23.Size = New System.Drawing.Size(54, 54)
        Me.c23.TabIndex = 566
        Me.c23.TabStop = False
        '
        'c24
        '
        Me.c24.BackColor = System.Drawing.Color.Transparent
        Me.c24.Location = New System.Drawing.Point(13, 394)
        Me.c24.Name = "c24"
        Me.c24.Size = New System.Drawing.Size(54, 54)
        Me.c24.TabIndex = 565
        Me.c24.TabStop = False
        '
        'c31
        '
        Me.c31.BackColor = System.Drawing.Color.Transparent
        Me.c31.Location = New System.Drawing.Point(337, 340)
        Me.c31.Name = "c31"
        Me.c31.Size = New System.Drawing.Size(54, 54)
        Me.c31.TabIndex = 588
        Me.c31.TabStop = False
        '
        'c32
        '
        Me.c32.BackColor = System.Drawing.Color.Transparent
        Me.c32.Location = New System.Drawing.Point(391, 340)
        Me.c32.Name = "c32"
        Me.c32.Size = New System.Drawing.Size(54, 54)
        Me.c32.TabIndex = 587
        Me.c32.TabStop = False
        '
        'c33
        '
        Me.c33.BackColor = System.Drawing.Color.Transparent
        Me.c33.Location = New System.Drawing.Point(445, 340)
        Me.c33.Name = "c33"
        Me.c33.Size = New System.Drawing.Size(54, 54)
        Me.c33.TabIndex = 586
        Me.c33.TabStop = False
        '
        'c34
        '
        Me.c34.BackColor = System.Drawing.Color.Transparent
        Me.c34.Location = New System.Drawing.Point(499, 340)
        Me.c34.Name = "c34"
        Me.c34.Size = New System.Drawing.Size(54, 54)
        Me.c34.TabIndex = 585
        Me.c34.TabStop = False
        '
        'c35
        '
        Me.c35.BackColor = System.Drawing.Color.Transparent
        Me.c35.Location = New System.Drawing.Point(553, 340)
        Me.c35.Name = "c35"
        Me.c35.Size = New System.Drawing.Size(54, 54)
        Me.c35.TabIndex = 584
        Me.c35.TabStop = False
        '
        'c36
        '
        Me.c36.BackColor = System.Drawing.Color.Transparent
        Me.c36.Location = New System.Drawing.Point(607, 340)
        Me.c36.Name = "c36"
        Me.c36.Size = New System.Drawing.Size(54, 54)
        Me.c36.TabIndex = 583
        Me.c36.TabStop = False
        '
        'c27
        '
        Me.c27.BackColor = System.Drawing.Color.Transparent
        Me.c27.Location = New System.Drawing.Point(121, 340)
        Me.c27.Name = "c27"
        Me.c27.Size = New System.Drawing.Size(54, 54)
        Me.c27.TabIndex = 582
        Me.c27.TabStop = False
        '
        'c28
        '
        Me.c28.BackColor = System.Drawing.Color.Transparent
        Me.c28.Location = New System.Drawing.Point(175, 340)
        Me.c28.Name = "c28"
        Me.c28.Size = New System.Drawing.Size(54, 54)
        Me.c28.TabIndex = 581
        Me.c28.TabStop = False
        '
        'c29
        '
        Me.c29.BackColor = System.Drawing.Color.Transparent
        Me.c29.Location = New System.Drawing.Point(229, 340)
        Me.c29.Name = "c29"
        Me.c29.Size = New System.Drawing.Size(54, 54)
        Me.c29.TabIndex = 580
        Me.c29.TabStop = False
        '
        'c30
        '
        Me.c30.BackColor = System.Drawing.Color.Transparent
        Me.c30.Location = New System.Drawing.Point(283, 340)
        Me.c30.Name = "c30"
        Me.c30.Size = New System.Drawing.Size(54, 54)
        Me.c30.TabIndex = 579
        Me.c30.TabStop = False
        '
        'c26
        '
        Me.c26.BackColor = System.Drawing.Color.Transparent
        Me.c26.Location = New System.Drawing.Point(67, 340)
        Me.c26.Name = "c26"
        Me.c26.Size = New System.Drawing.Size(54, 54)
        Me.c26.TabIndex = 578
        Me.c26.TabStop = False
        '
        'c25
        '
        Me.c25.BackColor = System.Drawing.Color.Transparent
        Me.c25.Location = New System.Drawing.Point(13, 340)
        Me.c25.Name = "c25"
        Me.c25.Size = New System.Drawing.Size(54, 54)
        Me.c25.TabIndex = 577
        Me.c25.TabStop = False
        '
        'c42
        '
        Me.c42.BackColor = System.Drawing.Color.Transparent
        Me.c42.Location = New System.Drawing.Point(337, 286)
        Me.c42.Name = "c42"
        Me.c42.Size = New System.Drawing.Size(54, 54)
        Me.c42.TabIndex = 600
        Me.c42.TabStop = False
        '
        'c41
        '
        Me.c41.BackColor = System.Drawing.Color.Transparent
        Me.c41.Location = New System.Drawing.Point(391, 286)
        Me.c41.Name = "c41"
        Me.c41.Size = New System.Drawing.Size(54, 54)
        Me.c41.TabIndex = 599
        Me.c41.TabStop = False
        '
        'c40
        '
        Me.c40.BackColor = System.Drawing.Color.Transparent
        Me.c40.Location = New System.Drawing.Point(445, 286)
        Me.c40.Name = "c40"
        Me.c40.Size = New System.Drawing.Size(54, 54)
        Me.c40.TabIndex = 598
        Me.c40.TabStop = False
        '
        'c39
        '
        Me.c39.BackColor = System.Drawing.Color.Transparent
        Me.c39.Location = New System.Drawing.Point(499, 286)
        Me.c39.Name = "c39"
        Me.c39.Size = New System.Drawing.Size(54, 54)
        Me.c39.TabIndex = 597
        Me.c39.TabStop = False
        '
        'c38
        '
        Me.c38.BackColor = System.Drawing.Color.Transparent
        Me.c38.Location = New System.Drawing.Point(553, 286)
        Me.c38.Name = "c38"
        Me.c38.Size = New System.Drawing.Size(54, 54)
        Me.c38.TabIndex = 596
        Me.c38.TabStop = False
        '
        'c37
        '
        Me.c37.BackColor = System.Drawing.Color.Transparent
        Me.c37.Location = New System.Drawing.Point(607, 286)
        Me.c37.Name = "c37"
        Me.c37.Size = New System.Drawing.Size(54, 54)
        Me.c37.TabIndex = 595
        Me.c37.TabStop = False
        '
        'c46
        '
        Me.c46.BackColor = System.Drawing.Color.Transparent
        Me.c46.Location = New System.Drawing.Point(121, 286)
        Me.c46.Name = "c46"
        Me.c46.Size = New System.Drawing.Size(54, 54)
        Me.c46.TabIndex = 594
        Me.c46.TabStop = False
        '
        'c45
        '
        Me.c45.BackColor = System.Drawing.Color.Transparent
        Me.c45.Location = New System.Drawing.Point(175, 286)
        Me.c45.Name = "c45"
        Me.c45.Size = New System.Drawing.Size(54, 54)
        Me.c45.TabIndex = 593
        Me.c45.TabStop = False
        '
        'c44
        '
        Me.c44.BackColor = System.Drawing.Color.Transparent
        Me.c44.Location = New System.Drawing.Point(229, 286)
        Me.c44.Name = "c44"
        Me.c44.Size = New System.Drawing.Size(54, 54)
        Me.c44.TabIndex = 592
        Me.c44.TabStop = False
        '
        'c43
        '
        Me.c43.BackColor = System.Drawing.Color.Transparent
        Me.c43.Location = New System.Drawing.Point(283, 286)
        Me.c43.Name = "c43"
        Me.c43.Size = New System.Drawing.Size(54, 54)
        Me.c43.TabIndex = 591
        Me.c43.TabStop = False
        '
        'c47
        '
        Me.c47.BackColor = System.Drawing.Color.Transparent
        Me.c47.Location = New System.Drawing.Point(67, 286)
        Me.c47.Name = "c47"
        Me.c47.Size = New System.Drawing.Size(54, 54)
        Me.c47.TabIndex = 590
        Me.c47.TabStop = False
        '
        'c48
        '
        Me.c48.BackColor = System.Drawing.Color.Transparent
        Me.c48.Location = New System.Drawing.Point(13, 286)
        Me.c48.Name = "c48"
        Me.c48.Size = New System.Drawing.Size(54, 54)
        Me.c48.TabIndex = 589
        Me.c48.TabStop = False
        '
        'c55
        '
        Me.c55.BackColor = System.Drawing.Color.Transparent
        Me.c55.Location = New System.Drawing.Point(337, 232)
        Me.c55.Name = "c55"
        Me.c55.Size = New System.Drawing.Size(54, 54)
        Me.c55.TabIndex = 612
        Me.c55.TabStop = False
        '
        'c56
        '
        Me.c56.BackColor = System.Drawing.Color.Transparent
        Me.c56.Location = New System.Drawing.Point(391, 232)
        Me.c56.Name = "c56"
        Me.c56.Size = New System.Drawing.Size(54, 54)
        Me.c56.TabIndex = 611
        Me.c56.TabStop = False
        '
        'c57
        '
        Me.c57.BackColor = System.Drawing.Color.Transparent
        Me.c57.Location = New System.Drawing.Point(445, 232)
        Me.c57.Name = "c57"
        Me.c57.Size = New System.Drawing.Size(54, 54)
        Me.c57.TabIndex = 610
        Me.c57.TabStop = False
        '
        'c58
        '
        Me.c58.BackColor = System.Drawing.Color.Transparent
        Me.c58.Location = New System.Drawing.Point(499, 232)
        Me.c58.Name = "c58"
        Me.c58.Size = New System.Drawing.Size(54, 54)
        Me.c58.TabIndex = 609
        Me.c58.TabStop = False
        '
        'c59
        '
        Me.c59.BackColor = System.Drawing.Color.Transparent
        Me.c59.Location = New System.Drawing.Point(553, 232)
        Me.c59.Name = "c59"
        Me.c59.Size = New System.Drawing.Size(54, 54)
        Me.c59.TabIndex = 608
        Me.c59.TabStop = False
        '
        'c60
        '
        Me.c60.BackColor = System.Drawing.Color.Transparent
        Me.c60.Location = New System.Drawing.Point(607, 232)
        Me.c60.Name = "c60"
        Me.c60.Size = New System.Drawing.Size(54, 54)
        Me.c60.TabIndex = 607
        Me.c60.TabStop = False
        '
        'c51
        '
        Me.c51.BackColor = System.Drawing.Color.Transparent
        Me.c51.Location = New System.Drawing.Point(121, 232)
        Me.c51.Name = "c51"
        Me.c51.Size = New System.Drawing.Size(54, 54)
        Me.c51.TabIndex = 606
        Me.c51.TabStop = False
        '
        'c52
        '
        Me.c52.BackColor = System.Drawing.Color.Transparent
        Me.c52.Location = New System.Drawing.Point(175, 232)
        Me.c52.Name = "c52"
        Me.c52.Size = New System.Drawing.Size(54, 54)
        Me.c52.TabIndex = 605
        Me.c52.TabStop = False
        '
        'c53
        '
        Me.c53.BackColor = System.Drawing.Color.Transparent
        Me.c53.Location = New System.Drawing.Point(229, 232)
        Me.c53.Name = "c53"
        Me.c53.Size = New System.Drawing.Size(54, 54)
        Me.c53.TabIndex = 604
        Me.c53.TabStop = False
        '
        'c54
        '
        Me.c54.BackColor = System.Drawing.Color.Transparent
        Me.c54.Location = New System.Drawing.Point(283, 232)
        Me.c54.Name = "c54"
        Me.c54.Size = New System.Drawing.Size(54, 54)
        Me.c54.TabIndex = 603
        Me.c54.TabStop = False
        '
        'c50
        '
        Me.c50.BackColor = System.Drawing.Color.Transparent
        Me.c50.Location = New System.Drawing.Point(67, 232)
        Me.c50.Name = "c50"
        Me.c50.Size = New System.Drawing.Size(54, 54)
        Me.c50.TabIndex = 602
        Me.c50.TabStop = False
        '
        'c49
        '
        Me.c49.BackColor = System.Drawing.Color.Transparent
        Me.c49.Location = New System.Drawing.Point(13, 232)
        Me.c49.Name = "c49"
        Me.c49.Size = New System.Drawing.Size(54, 54)
        Me.c49.TabIndex = 601
        Me.c49.TabStop = False
        '
        'c66
        '
        Me.c66.BackColor = System.Drawing.Color.Transparent
        Me.c66.Location = New System.Drawing.Point(337, 178)
        Me.c66.Name = "c66"
        Me.c66.Size = New System.Drawing.Size(54, 54)
        Me.c66.TabIndex = 624
        Me.c66.TabStop = False
        '
        'c65
        '
        Me.c65.BackColor = System.Drawing.Color.Transparent
        Me.c65.Location = New System.Drawing.Point(391, 178)
        Me.c65.Name = "c65"
        Me.c65.Size = New System.Drawing.Size(54, 54)
        Me.c65.TabIndex = 623
        Me.c65.TabStop = False
        '
        'c64
        '
        Me.c64.BackColor = System.Drawing.Color.Transparent
        Me.c64.Location = New System.Drawing.Point(445, 178)
        Me.c64.Name = "c64"
        Me.c64.Size = New System.Drawing.Size(54, 54)
        Me.c64.TabIndex = 622
        Me.c64.TabStop = False
        '
        'c63
        '
        Me.c63.BackColor = System.Drawing.Color.Transparent
        Me.c63.Location = New System.Drawing.Point(499, 178)
        Me.c63.Name = "c63"
        Me.c63.Size = New System.Drawing.Size(54, 54)
        Me.c63.TabIndex = 621
        Me.c63.TabStop = False
        '
        'c62
        '
        Me.c62.BackColor = System.Drawing.Color.Transparent
        Me.c62.Location = New System.Drawing.Point(553, 178)
        Me.c62.Name = "c62"
        Me.c62.Size = New System.Drawing.Size(54, 54)
        Me.c62.TabIndex = 620
        Me.c62.TabStop = False
        '
        'c61
        '
        Me.c61.BackColor = System.Drawing.Color.Transparent
        Me.c61.Location = New System.Drawing.Point(607, 178)
        Me.c61.Name = "c61"
        Me.c61.Size = New System.Drawing.Size(54, 54)
        Me.c61.TabIndex = 619
        Me.c61.TabStop = False
        '
        'c70
        '
        Me.c70.BackColor = System.Drawing.Color.Transparent
        Me.c70.Location = New System.Drawing.Point(121, 178)
        Me.c70.Name = "c70"
        Me.c70.Size = New System.Drawing.Size(54, 54)
        Me.c70.TabIndex = 618
        Me.c70.TabStop = False
        '
        'c69
        '
        Me.c69.BackColor = System.Drawing.Color.Transparent
        Me.c69.Location = New System.Drawing.Point(175, 178)
        Me.c69.Name = "c69"
        Me.c69.Size = New System.Drawing.Size(54, 54)
        Me.c69.TabIndex = 617
        Me.c69.TabStop = False
        '
        'c68
        '
        Me.c68.BackColor = System.Drawing.Color.Transparent
        Me.c68.Location = New System.Drawing.Point(229, 178)
        Me.c68.Name = "c68"
        Me.c68.Size = New System.Drawing.Size(54, 54)
        Me.c68.TabIndex = 616
        Me.c68.TabStop = False
        '
        'c67
        '
        Me.c67.BackColor = System.Drawing.Color.Transparent
        Me.c67.Location = New System.Drawing.Point(283, 178)
        Me.c67.Name = "c67"
        Me.c67.Size = New System.Drawing.Size(54, 54)
        Me.c67.TabIndex = 615
        Me.c67.TabStop = False
        '
        'c71
        '
        Me.c71.BackColor = System.Drawing.Color.Transparent
        Me.c71.Location = New System.Drawing.Point(67, 178)
        Me.c71.Name = "c71"
        Me.c71.Size = New System.Drawing.Size(54, 54)
        Me.c71.TabIndex = 614
        Me.c71.TabStop = False
        '
        'c72
        '
        Me.c72.BackColor = System.Drawing.Color.Transparent
        Me.c72.Location = New System.Drawing.Point(13, 178)
        Me.c72.Name = "c72"
        Me.c72.Size = New System.Drawing.Size(54, 54)
        Me.c72.TabIndex = 613
        Me.c72.TabStop = False
        '
        'c79
        '
        Me.c79.BackColor = System.Drawing.Color.Transparent
        Me.c79.Location = New System.Drawing.Point(337, 124)
        Me.c79.Name = "c79"
        Me.c79.Size = New System.Drawing.Size(54, 54)
        Me.c79.TabIndex = 636
        Me.c79.TabStop = False
        '
        'c80
        '
        Me.c80.BackColor = System.Drawing.Color.Transparent
        Me.c80.Location = New System.Drawing.Point(391, 124)
        Me.c80.Name = "c80"
        Me.c80.Size = New System.Drawing.Size(54, 54)
        Me.c80.TabIndex = 635
        Me.c80.TabStop = False
        '
        'c81
        '
        Me.c81.BackColor = System.Drawing.Color.Transparent
        Me.c81.Location = New System.Drawing.Point(445, 124)
        Me.c81.Name = "c81"
        Me.c81.Size = New System.Drawing.Size(54, 54)
        Me.c81.TabIndex = 634
        Me.c81.TabStop = False
        '
        'c82
        '
        Me.c82.BackColor = System.Drawing.Color.Transparent
        Me.c82.Location = New System.Drawing.Point(499, 124)
        Me.c82.Name = "c82"
        Me.c82.Size = New System.Drawing.Size(54, 54)
        Me.c82.TabIndex = 633
        Me.c82.TabStop = False
        '
        'c83
        '
        Me.c83.BackColor = System.Drawing.Color.Transparent
        Me.c83.Location = New System.Drawing.Point(553, 124)
        Me.c83.Name = "c83"
        Me.c83.Size = New System.Drawing.Size(54, 54)
        Me.c83.TabIndex = 632
        Me.c83.TabStop = False
        '
        'c84
        '
        Me.c84.BackColor = System.Drawing.Color.Transparent
        Me.c84.Location = New System.Drawing.Point(607, 124)
        Me.c84.Name = "c84"
        Me.c84.Size = New System.Drawing.Size(54, 54)
        Me.c84.TabIndex = 631
        Me.c84.TabStop = False
        '
        'c75
        '
        Me.c75.BackColor = System.Drawing.Color.Transparent
        Me.c75.Location = New System.Drawing.Point(121, 124)
        Me.c75.Name = "c75"
        Me.c75.Size = New System.Drawing.Size(54, 54)
        Me.c75.TabIndex = 630
        Me.c75.TabStop = False
        '
        'c76
        '
        Me.c76.BackColor = System.Drawing.Color.Transparent
        Me.c76.Location = New System.Drawing.Point(175, 124)
        Me.c76.Name = "c76"
        Me.c76.Size = New System.Drawing.Size(54, 54)
        Me.c76.TabIndex = 629
        Me.c76.TabStop = False
        '
        'c77
        '
        Me.c77.BackColor = System.Drawing.Color.Transparent
        Me.c77.Location = New System.Drawing.Point(229, 124)
        Me.c77.Name = "c77"
        Me.c77.Size = New System.Drawing.Size(54, 54)
        Me.c77.TabIndex = 628
        Me.c77.TabStop = False
        '
        'c78
        '
        Me.c78.BackColor = System.Drawing.Color.Transparent
        Me.c78.Location = New System.Drawing.Point(283, 124)
        Me.c78.Name = "c78"
        Me.c78.Size = New System.Drawing.Size(54, 54)
        Me.c78.TabIndex = 627
        Me.c78.TabStop = False
        '
        'c74
        '
        Me.c74.BackColor = System.Drawing.Color.Transparent
        Me.c74.Location = New System.Drawing.Point(67, 124)
        Me.c74.Name = "c74"
        Me.c74.Size = New System.Drawing.Size(54, 54)
        Me.c74.TabIndex = 626
        Me.c74.TabStop = False
        '
        'c73
        '
        Me.c73.BackColor = System.Drawing.Color.Transparent
        Me.c73.Location = New System.Drawing.Point(13, 124)
        Me.c73.Name = "c73"
        Me.c73.Size = New System.Drawing.Size(54, 54)
        Me.c73.TabIndex = 625
        Me.c73.TabStop = False
        '
        'c90
        '
        Me.c90.BackColor = System.Drawing.Color.Transparent
        Me.c90.Location = New System.Drawing.Point(337, 70)
        Me.c90.Name = "c90"
        Me.c90.Size = New System.Drawing.Size(54, 54)
        Me.c90.TabIndex = 648
        Me.c90.TabStop = False
        '
        'c89
        '
        Me.c89.BackColor = System.Drawing.Color.Transparent
        Me.c89.Location = New System.Drawing.Point(391, 70)
        Me.c89.Name = "c89"
        Me.c89.Size = New System.Drawing.Size(54, 54)
        Me.c89.TabIndex = 647
        Me.c89.TabStop = False
        '
        'c88
        '
        Me.c88.BackColor = System.Drawing.Color.Transparent
        Me.c88.Location = New System.Drawing.Point(445, 70)
        Me.c88.Name = "c88"
        Me.c88.Size = New System.Drawing.Size(54, 54)
        Me.c88.TabIndex = 646
        Me.c88.TabStop = False
        '
        'c87
        '
        Me.c87.BackColor = System.Drawing.Color.Transparent
        Me.c87.Location = New System.Drawing.Point(499, 70)
        Me.c87.Name = "c87"
        Me.c87.Size = New System.Drawing.Size(54, 54)
        Me.c87.TabIndex = 645
        Me.c87.TabStop = False
        '
        'c86
        '
        Me.c86.BackColor = System.Drawing.Color.Transparent
        Me.c86.Location = New System.Drawing.Point(553, 70)
        Me.c86.Name = "c86"
        Me.c86.Size = New System.Drawing.Size(54, 54)
        Me.c86.TabIndex = 644
        Me.c86.TabStop = False
        '
        'c85
        '
        Me.c85.BackColor = System.Drawing.Color.Transparent
        Me.c85.Location = New System.Drawing.Point(607, 70)
        Me.c85.Name = "c85"
        Me.c85.Size = New System.Drawing.Size(54, 54)
        Me.c85.TabIndex = 643
        Me.c85.TabStop = False
        '
        'c94
        '
        Me.c94.BackColor = System.Drawing.Color.Transparent
        Me.c94.Location = New System.Drawing.Point(121, 70)
        Me.c94.Name = "c94"
        Me.c94.Size = New System.Drawing.Size(54, 54)
        Me.c94.TabIndex = 642
        Me.c94.TabStop = False
        '
        'c93
        '
        Me.c93.BackColor = System.Drawing.Color.Transparent
        Me.c93.Location = New System.Drawing.Point(175, 70)
        Me.c93.Name = "c93"
        Me.c93.Size = New System.Drawing.Size(54, 54)
        Me.c93.TabIndex = 641
        Me.c93.TabStop = False
        '
        'c92
        '
        Me.c92.BackColor = System.Drawing.Color.Transparent
        Me.c92.Location = New System.Drawing.Point(229, 70)
        Me.c92.Name = "c92"
        Me.c92.Size = New System.Drawing.Size(54, 54)
        Me.c92.TabIndex = 640
        Me.c92.TabStop = False
        '
        'c91
        '
        Me.c91.BackColor = System.Drawing.Color.Transparent
        Me.c91.Location = New System.Drawing.Point(283, 70)
        Me.c91.Name = "c91"
        Me.c91.Size = New System.Drawing.Size(54, 54)
        Me.c91.TabIndex = 639
        Me.c91.TabStop = False
        '
        'c95
        '
        Me.c95.BackColor = System.Drawing.Color.Transparent
        Me.c95.Location = New System.Drawing.Point(67, 70)
        Me.c95.Name = "c95"
        Me.c95.Size = New System.Drawing.Size(54, 54)
        Me.c95.TabIndex = 638
        Me.c95.TabStop = False
        '
        'c96
        '
        Me.c96.BackColor = System.Drawing.Color.Transparent
        Me.c96.Location = New System.Drawing.Point(13, 70)
        Me.c96.Name = "c96"
        Me.c96.Size = New System.Drawing.Size(54, 54)
        Me.c96.TabIndex = 637
        Me.c96.TabStop = False
        '
        'pb_new_game
        '
        Me.pb_new_game.Image = CType(resources.GetObject("pb_new_game.Image"), System.Drawing.Image)
        Me.pb_new_game.Location = New System.Drawing.Point(283, 31)
        Me.pb_new_game.Name = "pb_new_game"
        Me.pb_new_game.Size = New System.Drawing.Size(107, 26)
        Me.pb_new_game.TabIndex = 649
        Me.pb_new_game.TabStop = False
        '
        'btn_clear
        '
        Me.btn_clear.Location = New System.Drawing.Point(920, 173)
        Me.btn_clear.Name = "btn_clear"
        Me.btn_clear.Size = New System.Drawing.Size(24, 9)
        Me.btn_clear.TabIndex = 655
        Me.ToolTip1.SetToolTip(Me.btn_clear, "Clear Game Info")
        Me.btn_clear.UseVisualStyleBackColor = True
        '
        'pb_pawn
        '
        Me.pb_pawn.BackColor = System.Drawing.Color.Transparent
        Me.pb_pawn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pb_pawn.Image = CType(resources.GetObject("pb_pawn.Image"), System.Drawing.Image)
        Me.pb_pawn.Location = New System.Drawing.Point(679, 417)
        Me.pb_pawn.Name = "pb_pawn"
        Me.pb_pawn.Size = New System.Drawing.Size(54, 54)
        Me.pb_pawn.TabIndex = 662
        Me.pb_pawn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pb_pawn, "Click to locate pawn on board")
        '
        'pb_second
        '
        Me.pb_second.BackColor = System.Drawing.Color.Transparent
        Me.pb_second.Image = CType(resources.GetObject("pb_second.Image"), System.Drawing.Image)
        Me.pb_second.Location = New System.Drawing.Point(706, 50)
        Me.pb_second.Name = "pb_second"
        Me.pb_second.Size = New System.Drawing.Size(54, 54)
        Me.pb_second.TabIndex = 652
        Me.pb_second.TabStop = False
        Me.pb_second.Visible = False
        '
        'pb_third
        '
        Me.pb_third.BackColor = System.Drawing.Color.Transparent
        Me.pb_third.Image = CType(resources.GetObject("pb_third.Image"), System.Drawing.Image)
        Me.pb_third.Location = New System.Drawing.Point(824, 68)
        Me.pb_third.Name = "pb_third"
        Me.pb_third.Size = New System.Drawing.Size(54, 54)
        Me.pb_third.TabIndex = 653
        Me.pb_third.TabStop = False
        Me.pb_third.Visible = False
        '
        'pb_first
        '
        Me.pb_first.BackColor = System.Drawing.Color.Transparent
        Me.pb_first.Image = CType(resources.GetObject("pb_first.Image"), System.Drawing.Image)
        Me.pb_first.Location = New System.Drawing.Point(764, 30)
        Me.pb_first.Name = "pb_first"
        Me.pb_first.Size = New System.Drawing.Size(54, 54)
        Me.pb_first.TabIndex = 654
        Me.pb_first.TabStop = False
        Me.pb_first.Visible = False
        '
        'pb_temp
        '
        Me.pb_temp.BackColor = System.Drawing.Color.Transparent
        Me.pb_temp.Location = New System.Drawing.Point(391, 526)
        Me.pb_temp.Name = "pb_temp"
        Me.pb_temp.Size = New System.Drawing.Size(45, 45)
        Me.pb_temp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pb_temp.TabIndex = 656
        Me.pb_temp.TabStop = False
        Me.pb_temp.Visible = False
        '
        'Parkeer
        '
        Me.Parkeer.BackColor = System.Drawing.Color.Transparent
        Me.Parkeer.Location = New System.Drawing.Point(454, 526)
        Me.Parkeer.Name = "Parkeer"
        Me.Parkeer.Size = New System.Drawing.Size(45, 45)
        Me.Parkeer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Parkeer.TabIndex = 657
        Me.Parkeer.TabStop = False
        Me.Parkeer.Visible = False
        '
        'pb_biter
        '
        Me.pb_biter.BackColor = System.Drawing.Color.Transparent
        Me.pb_biter.Image = CType(resources.GetObject("pb_biter.Image"), System.Drawing.Image)
        Me.pb_biter.Location = New System.Drawing.Point(523, 526)
        Me.pb_biter.Name = "pb_biter"
        Me.pb_biter.Size = New System.Drawing.Size(30, 32)
        Me.pb_biter.TabIndex = 659
        Me.pb_biter.TabStop = False
        Me.pb_biter.Visible = False
        '
        'pb_bullet
        '
        Me.pb_bullet.BackColor = System.Drawing.Color.Transparent
        Me.pb_bullet.Image = CType(resources.GetObject("pb_bullet.Image"), System.Drawing.Image)
        Me.pb_bullet.Location = New System.Drawing.Point(567, 551)
        Me.pb_bullet.Name = "pb_bullet"
        Me.pb_bullet.Size = New System.Drawing.Size(20, 20)
        Me.pb_bullet.TabIndex = 658
        Me.pb_bullet.TabStop = False
        Me.pb_bullet.Visible = False
        '
        'pb_fourth
        '
        Me.pb_fourth.BackColor = System.Drawing.Color.Transparent
        Me.pb_fourth.Image = CType(resources.GetObject("pb_fourth.Image"), System.Drawing.Image)
        Me.pb_fourth.Location = New System.Drawing.Point(884, 97)
        Me.pb_fourth.Name = "pb_fourth"
        Me.pb_fourth.Size = New System.Drawing.Size(54, 54)
        Me.pb_fourth.TabIndex = 661
        Me.pb_fourth.TabStop = False
        Me.pb_fourth.Visible = False
        '
        'tm_blink
        '
        Me.tm_blink.Interval = 500
        '
        'Tm_settings
        '
        Me.Tm_settings.Interval = 500
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(950, 604)
        Me.Controls.Add(Me.pb_pawn)
        Me.Controls.Add(Me.pb_fourth)
        Me.Controls.Add(Me.pb_biter)
        Me.Controls.Add(Me.pb_bullet)
        Me.Controls.Add(Me.Parkeer)
        Me.Controls.Add(Me.pb_temp)
        Me.Controls.Add(Me.btn_clear)
        Me.Controls.Add(Me.pb_first)
        Me.Controls.Add(Me.pb_third)
        Me.Controls.Add(Me.pb_second)
        Me.Controls.Add(Me.pb_new_game)
        Me.Controls.Add(Me.c90)
        Me.Controls.Add(Me.c89)
        Me.Controls.Add(Me.c88)
        Me.Controls.Add(Me.c87)
        Me.Controls.Add(Me.c86)
        Me.Controls.Add(Me.c85)
        Me.Controls.Add(Me.c94)
        Me.Controls.Add(Me.c93)
        Me.Controls.Add(Me.c92)
        Me.Controls.Add(Me.c91)
        Me.Controls.Add(Me.c95)
        Me.Controls.Add(Me.c96)
        Me.Controls.Add(Me.c79)
        Me.Controls.Add(Me.c80)
        Me.Controls.Add(Me.c81)
        Me.Controls.Add(Me.c82)
        Me.Controls.Add(Me.c83)
        Me.Controls.Add(Me.c84)
        Me.Controls.Add(Me.c75)
        Me.Controls.Add(Me.c76)
        Me.Controls.Add(Me.c77)
        Me.Controls.Add(Me.c78)
        Me.Controls.Add(Me.c74)
        Me.Controls.Add(Me.c73)
        Me.Controls.Add(Me.c66)
        Me.Controls.Add(Me.c65)
        Me.Controls.Add(Me.c64)
        Me.Controls.Add(Me.c63)
        Me.Controls.Add(Me.c62)
        Me.Controls.Add(Me.c61)
        Me.Controls.Add(Me.c70)
        Me.Controls.Add(Me.c69)
        Me.Controls.Add(Me.c68)
        Me.Controls.Add(Me.c67)
        Me.Controls.Add(Me.c71)
        Me.Controls.Add(Me.c72)
        Me.Controls.Add(Me.c55)
        Me.Controls.Add(Me.c56)
        Me.Controls.Add(Me.c57)
        Me.Controls.Add(Me.c58)
        Me.Controls.Add(Me.c59)
        Me.Controls.Add(Me.c60)
        Me.Controls.Add(Me.c51)
        Me.Controls.Add(Me.c52)
        Me.Controls.Add(Me.c53)
        Me.Controls.Add(Me.c54)
        Me.Controls.Add(Me.c50)
        Me.Controls.Add(Me.c49)
        Me.Controls.Add(Me.c42)
        Me.Controls.Add(Me.c41)
        Me.Controls.Add(Me.c40)
        Me.Controls.Add(Me.c39)
        Me.Controls.Add(Me.c38)
        Me.Controls.Add(Me.c37)
        Me.Controls.Add(Me.c46)
        Me.Controls.Add(Me.c45)
        Me.Controls.Add(Me.c44)
        Me.Controls.Add(Me.c43)
        Me.Controls.Add(Me.c47)
        Me.Controls.Add(Me.c48)
        Me.Controls.Add(Me.c31)
        Me.Controls.Add(Me.c32)
        Me.Controls.Add(Me.c33)
        Me.Controls.Add(Me.c34)
        Me.Controls.Add(Me.c35)
        Me.Controls.Add(Me.c36)
        Me.Controls.Add(Me.c27)
        Me.Controls.Add(Me.c28)
        Me.Controls.Add(Me.c29)
        Me.Controls.Add(Me.c30)
        Me.Controls.Add(Me.c26)
        Me.Controls.Add(Me.c25)
        Me.Controls.Add(Me.c18)
        Me.Controls.Add(Me.c17)
        Me.Controls.Add(Me.c16)
        Me.Controls.Add(Me.c15)
        Me.Controls.Add(Me.c14)
        Me.Controls.Add(Me.c13)
        Me.Controls.Add(Me.c22)
        Me.Controls.Add(Me.c21)
        Me.Controls.Add(Me.c20)
        Me.Controls.Add(Me.c19)
        Me.Controls.Add(Me.c23)
        Me.Controls.Add(Me.c24)
        Me.Controls.Add(Me.c7)
        Me.Controls.Add(Me.c8)
        Me.Controls.Add(Me.c9)
        Me.Controls.Add(Me.c10)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.c12)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c6)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.pb_cast)
        Me.Controls.Add(Me.pb_crown)
        Me.Controls.Add(Me.Die)
        Me.Controls.Add(Me.txt_info)
        Me.Controls.Add(Me.lbl_koptekst)
        Me.Controls.Add(Me.lst_log)
        Me.Controls.Add(Me.pb_speler3)
        Me.Controls.Add(Me.pb_speler4)
        Me.Controls.Add(Me.pb_speler2)
        Me.Controls.Add(Me.pb_speler1)
        Me.Controls.Add(Me.lbl_status)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "MainFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Snakes and Ladders"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.lbl_status.ResumeLayout(False)
        Me.lbl_status.PerformLayout()
        CType(Me.pb_speler3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_speler4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_speler2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_speler1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_cast, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_crown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Die, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_new_game, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_pawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_second, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_third, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_first, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_temp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Parkeer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_biter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_bullet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_fourth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
